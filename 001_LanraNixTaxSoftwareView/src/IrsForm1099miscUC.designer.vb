Partial Class IrsForm1099miscUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        chkIsCorrected = New System.Windows.Forms.CheckBox()
        chkIsVoid = New System.Windows.Forms.CheckBox()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Panel2 = New System.Windows.Forms.Panel()
        txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        txtFilerPhone = New System.Windows.Forms.TextBox()
        Label37 = New System.Windows.Forms.Label()
        Panel1 = New System.Windows.Forms.Panel()
        txtRents = New System.Windows.Forms.TextBox()
        Label9 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label24_0 = New System.Windows.Forms.Label()
        Panel24 = New System.Windows.Forms.Panel()
        Label25 = New System.Windows.Forms.Label()
        lblFormYear = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Panel7 = New System.Windows.Forms.Panel()
        txtRoyalties = New System.Windows.Forms.TextBox()
        Label14 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label24_1 = New System.Windows.Forms.Label()
        Panel8 = New System.Windows.Forms.Panel()
        txtOtherIncome = New System.Windows.Forms.TextBox()
        Label11 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label24_2 = New System.Windows.Forms.Label()
        Panel11 = New System.Windows.Forms.Panel()
        txtFederalTaxWithheld = New System.Windows.Forms.TextBox()
        Label17 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label24_3 = New System.Windows.Forms.Label()
        Panel9 = New System.Windows.Forms.Panel()
        txtFilerFederalTaxId = New System.Windows.Forms.TextBox()
        Label26 = New System.Windows.Forms.Label()
        Panel10 = New System.Windows.Forms.Panel()
        txtRecipientTaxId = New System.Windows.Forms.TextBox()
        chkIsSsnRecipient = New System.Windows.Forms.CheckBox()
        Label33 = New System.Windows.Forms.Label()
        Panel12 = New System.Windows.Forms.Panel()
        txtFishingBoatProceeds = New System.Windows.Forms.TextBox()
        Label18 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label24_4 = New System.Windows.Forms.Label()
        Panel13 = New System.Windows.Forms.Panel()
        txtPmtMedicalAndHealthCare = New System.Windows.Forms.TextBox()
        Label20 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label24_5 = New System.Windows.Forms.Label()
        Panel5 = New System.Windows.Forms.Panel()
        txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        txtRecipientNameLast = New System.Windows.Forms.TextBox()
        txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        txtCompanyName = New System.Windows.Forms.TextBox()
        Label43 = New System.Windows.Forms.Label()
        lbId = New System.Windows.Forms.Label()
        lblClientId = New System.Windows.Forms.Label()
        Panel14 = New System.Windows.Forms.Panel()
        txtNonEmployeeCompensation = New System.Windows.Forms.TextBox()
        Label23 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label24_6 = New System.Windows.Forms.Label()
        Panel15 = New System.Windows.Forms.Panel()
        txtPmtSubstituteInLieuOfDivOrInt = New System.Windows.Forms.TextBox()
        Label48 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label24_7 = New System.Windows.Forms.Label()
        Panel16 = New System.Windows.Forms.Panel()
        txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Label42 = New System.Windows.Forms.Label()
        Panel18 = New System.Windows.Forms.Panel()
        chkHasPayerMadeDirectSalesGt5000 = New System.Windows.Forms.CheckBox()
        Label31 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label24_17 = New System.Windows.Forms.Label()
        Panel19 = New System.Windows.Forms.Panel()
        txtCropInsuranceProceeds = New System.Windows.Forms.TextBox()
        Label35 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label24_8 = New System.Windows.Forms.Label()
        Panel17 = New System.Windows.Forms.Panel()
        txtRecipientAddressCityStateCountryPostalCode = New System.Windows.Forms.TextBox()
        Label41 = New System.Windows.Forms.Label()
        Panel20 = New System.Windows.Forms.Panel()
        Label44 = New System.Windows.Forms.Label()
        Panel21 = New System.Windows.Forms.Panel()
        Label46 = New System.Windows.Forms.Label()
        Panel6 = New System.Windows.Forms.Panel()
        txtAccountNumber = New System.Windows.Forms.TextBox()
        chkIsFatcaFilingRequirement = New System.Windows.Forms.CheckBox()
        chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Panel22 = New System.Windows.Forms.Panel()
        txtPmtExcessGoldenParachute = New System.Windows.Forms.TextBox()
        Label47 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label24_9 = New System.Windows.Forms.Label()
        Panel23 = New System.Windows.Forms.Panel()
        txtPmtGrossProceedsToAttorney = New System.Windows.Forms.TextBox()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label24_10 = New System.Windows.Forms.Label()
        Panel3 = New System.Windows.Forms.Panel()
        txtSection409ADeferrals = New System.Windows.Forms.TextBox()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label24_11 = New System.Windows.Forms.Label()
        Panel4 = New System.Windows.Forms.Panel()
        txtSection409AIncome = New System.Windows.Forms.TextBox()
        Label54 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label24_12 = New System.Windows.Forms.Label()
        PnlVertical1 = New System.Windows.Forms.Panel()
        txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Label10 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label24_13 = New System.Windows.Forms.Label()
        Label24_14 = New System.Windows.Forms.Label()
        PnlVertical2 = New System.Windows.Forms.Panel()
        txtStateCode1 = New System.Windows.Forms.TextBox()
        txtStateId1 = New System.Windows.Forms.TextBox()
        txtStateCode2 = New System.Windows.Forms.TextBox()
        txtStateId2 = New System.Windows.Forms.TextBox()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        PnlVertical3 = New System.Windows.Forms.Panel()
        txtStateIncome1 = New System.Windows.Forms.TextBox()
        txtStateIncome2 = New System.Windows.Forms.TextBox()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label24_15 = New System.Windows.Forms.Label()
        Label24_16 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        lblInstruction = New System.Windows.Forms.Label()
        lblTaxCount = New System.Windows.Forms.Label()
        lblSSNMessage = New System.Windows.Forms.Label()
        lblRecordUpdated = New System.Windows.Forms.Label()
        lblSelect = New System.Windows.Forms.Label()
        lblEfileMsg = New System.Windows.Forms.Label()
        cboAmount = New System.Windows.Forms.ComboBox()
        txtForeign = New System.Windows.Forms.TextBox()
        txtPossession = New System.Windows.Forms.TextBox()
        Timer1 = New System.Windows.Forms.Timer(components)
        Panel2.SuspendLayout()
        Panel1.SuspendLayout()
        Panel24.SuspendLayout()
        Panel7.SuspendLayout()
        Panel8.SuspendLayout()
        Panel11.SuspendLayout()
        Panel9.SuspendLayout()
        Panel10.SuspendLayout()
        Panel12.SuspendLayout()
        Panel13.SuspendLayout()
        Panel5.SuspendLayout()
        Panel14.SuspendLayout()
        Panel15.SuspendLayout()
        Panel16.SuspendLayout()
        Panel18.SuspendLayout()
        Panel19.SuspendLayout()
        Panel17.SuspendLayout()
        Panel20.SuspendLayout()
        Panel21.SuspendLayout()
        Panel6.SuspendLayout()
        Panel22.SuspendLayout()
        Panel23.SuspendLayout()
        Panel3.SuspendLayout()
        Panel4.SuspendLayout()
        PnlVertical1.SuspendLayout()
        PnlVertical2.SuspendLayout()
        PnlVertical3.SuspendLayout()
        SuspendLayout()
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsCorrected.Location = New System.Drawing.Point(306, 8)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New System.Drawing.Size(15, 14)
        chkIsCorrected.TabIndex = 1901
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
        chkIsVoid.TabIndex = 1900
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' Label3
        ' 
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New System.Drawing.Point(7, 5)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(45, 22)
        Label3.TabIndex = 1914
        Label3.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New System.Drawing.Point(50, 2)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(125, 26)
        Label2.TabIndex = 1915
        Label2.Text = "1099-MISC"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New System.Drawing.Point(206, 6)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(39, 16)
        Label5.TabIndex = 1916
        Label5.Text = "VOID"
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
        Label4.TabIndex = 1917
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New System.Drawing.Point(560, 30)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(146, 44)
        Label8.TabIndex = 1918
        Label8.Text = "Miscellaneous" & ControlChars.CrLf & "Income"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label15
        ' 
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New System.Drawing.Point(560, 112)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(146, 70)
        Label15.TabIndex = 1919
        Label15.Text = "Copy A" & ControlChars.CrLf & "For" & ControlChars.CrLf & "Internal Revenue" & ControlChars.CrLf & "Service Center"
        Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label28
        ' 
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label28.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New System.Drawing.Point(560, 190)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(146, 120)
        Label28.TabIndex = 1920
        Label28.Text = "File with Form 1096." & ControlChars.CrLf & "" & ControlChars.CrLf & "For Privacy Act and Paperwork Reduction Act Notice, see the 2018 General Instructions for Certain Information Returns."
        Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = System.Drawing.Color.Transparent
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(txtFilerEntityName1)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(txtFilerPhone)
        Panel2.Controls.Add(Label37)
        Panel2.Location = New System.Drawing.Point(3, 26)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(277, 121)
        Panel2.TabIndex = 1902
        ' 
        ' txtFilerEntityName1
        ' 
        txtFilerEntityName1.AcceptsReturn = True
        txtFilerEntityName1.BackColor = System.Drawing.Color.White
        txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerEntityName1.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerEntityName1.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerEntityName1.Location = New System.Drawing.Point(4, 33)
        txtFilerEntityName1.MaxLength = 0
        txtFilerEntityName1.Name = "txtFilerEntityName1"
        txtFilerEntityName1.ReadOnly = True
        txtFilerEntityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerEntityName1.Size = New System.Drawing.Size(265, 14)
        txtFilerEntityName1.TabIndex = 1
        txtFilerEntityName1.TabStop = False
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerAddressLine1.Location = New System.Drawing.Point(4, 49)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine1.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressLine1.TabIndex = 2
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
        txtFilerAddressLine2.Location = New System.Drawing.Point(4, 65)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine2.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressLine2.TabIndex = 3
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
        txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 81)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressCityStateZip.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressCityStateZip.TabIndex = 4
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
        txtFilerPhone.Location = New System.Drawing.Point(4, 97)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerPhone.Size = New System.Drawing.Size(265, 14)
        txtFilerPhone.TabIndex = 5
        txtFilerPhone.TabStop = False
        ' 
        ' Label37
        ' 
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Cursor = System.Windows.Forms.Cursors.Default
        Label37.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label37.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label37.Location = New System.Drawing.Point(1, 1)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New System.Drawing.Size(270, 28)
        Label37.TabIndex = 6
        Label37.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = System.Drawing.Color.Transparent
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(txtRents)
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(Label24_0)
        Panel1.Location = New System.Drawing.Point(279, 26)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(140, 41)
        Panel1.TabIndex = 100
        Panel1.TabStop = True
        ' 
        ' txtRents
        ' 
        txtRents.AcceptsReturn = True
        txtRents.BackColor = System.Drawing.Color.White
        txtRents.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRents.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRents.Font = New System.Drawing.Font("Courier New", 9F)
        txtRents.ForeColor = System.Drawing.SystemColors.WindowText
        txtRents.Location = New System.Drawing.Point(18, 22)
        txtRents.MaxLength = 16
        txtRents.Name = "txtRents"
        txtRents.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRents.Size = New System.Drawing.Size(110, 14)
        txtRents.TabIndex = 0
        txtRents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label9.Size = New System.Drawing.Size(14, 14)
        Label9.TabIndex = 1
        Label9.Text = "1"
        ' 
        ' Label30
        ' 
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label30.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New System.Drawing.Point(15, 1)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(120, 14)
        Label30.TabIndex = 2
        Label30.Text = "Rents"
        ' 
        ' Label24_0
        ' 
        Label24_0.BackColor = System.Drawing.Color.Transparent
        Label24_0.Cursor = System.Windows.Forms.Cursors.Default
        Label24_0.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_0.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_0.Location = New System.Drawing.Point(2, 22)
        Label24_0.Name = "Label24_0"
        Label24_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_0.Size = New System.Drawing.Size(14, 14)
        Label24_0.TabIndex = 3
        Label24_0.Text = "$"
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(Label25)
        Panel24.Controls.Add(lblFormYear)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(Label7)
        Panel24.Location = New System.Drawing.Point(418, 26)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(140, 82)
        Panel24.TabIndex = 1903
        ' 
        ' Label25
        ' 
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label25.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New System.Drawing.Point(1, 2)
        Label25.Name = "Label25"
        Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label25.Size = New System.Drawing.Size(136, 12)
        Label25.TabIndex = 0
        Label25.Text = "OMB No. 1545-0115"
        Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = System.Drawing.Color.Transparent
        lblFormYear.Cursor = System.Windows.Forms.Cursors.Default
        lblFormYear.Font = New System.Drawing.Font("Arial", 21.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New System.Drawing.Point(14, 16)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFormYear.Size = New System.Drawing.Size(110, 34)
        lblFormYear.TabIndex = 1
        lblFormYear.Text = "2018"
        lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label1
        ' 
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New System.Drawing.Point(4, 60)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(33, 14)
        Label1.TabIndex = 2
        Label1.Text = "Form"
        ' 
        ' Label7
        ' 
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Cursor = System.Windows.Forms.Cursors.Default
        Label7.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New System.Drawing.Point(36, 58)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(98, 16)
        Label7.TabIndex = 3
        Label7.Text = "1099-MISC"
        Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = System.Drawing.Color.Transparent
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(txtRoyalties)
        Panel7.Controls.Add(Label14)
        Panel7.Controls.Add(Label12)
        Panel7.Controls.Add(Label24_1)
        Panel7.Location = New System.Drawing.Point(279, 66)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(140, 42)
        Panel7.TabIndex = 200
        Panel7.TabStop = True
        ' 
        ' txtRoyalties
        ' 
        txtRoyalties.AcceptsReturn = True
        txtRoyalties.BackColor = System.Drawing.Color.White
        txtRoyalties.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRoyalties.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRoyalties.Font = New System.Drawing.Font("Courier New", 9F)
        txtRoyalties.ForeColor = System.Drawing.SystemColors.WindowText
        txtRoyalties.Location = New System.Drawing.Point(18, 23)
        txtRoyalties.MaxLength = 16
        txtRoyalties.Name = "txtRoyalties"
        txtRoyalties.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRoyalties.Size = New System.Drawing.Size(110, 14)
        txtRoyalties.TabIndex = 0
        txtRoyalties.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label14
        ' 
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New System.Drawing.Point(1, 1)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(14, 14)
        Label14.TabIndex = 1
        Label14.Text = "2"
        ' 
        ' Label12
        ' 
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label12.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New System.Drawing.Point(15, 1)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(120, 14)
        Label12.TabIndex = 2
        Label12.Text = "Royalties"
        ' 
        ' Label24_1
        ' 
        Label24_1.BackColor = System.Drawing.Color.Transparent
        Label24_1.Cursor = System.Windows.Forms.Cursors.Default
        Label24_1.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_1.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_1.Location = New System.Drawing.Point(2, 23)
        Label24_1.Name = "Label24_1"
        Label24_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_1.Size = New System.Drawing.Size(14, 14)
        Label24_1.TabIndex = 3
        Label24_1.Text = "$"
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = System.Drawing.Color.Transparent
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(txtOtherIncome)
        Panel8.Controls.Add(Label11)
        Panel8.Controls.Add(Label27)
        Panel8.Controls.Add(Label24_2)
        Panel8.Location = New System.Drawing.Point(279, 107)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(140, 41)
        Panel8.TabIndex = 300
        Panel8.TabStop = True
        ' 
        ' txtOtherIncome
        ' 
        txtOtherIncome.AcceptsReturn = True
        txtOtherIncome.BackColor = System.Drawing.Color.White
        txtOtherIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherIncome.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherIncome.Font = New System.Drawing.Font("Courier New", 9F)
        txtOtherIncome.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherIncome.Location = New System.Drawing.Point(18, 22)
        txtOtherIncome.MaxLength = 16
        txtOtherIncome.Name = "txtOtherIncome"
        txtOtherIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherIncome.Size = New System.Drawing.Size(110, 14)
        txtOtherIncome.TabIndex = 0
        txtOtherIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label11.TabIndex = 1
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
        Label27.Size = New System.Drawing.Size(120, 14)
        Label27.TabIndex = 2
        Label27.Text = "Other income"
        ' 
        ' Label24_2
        ' 
        Label24_2.BackColor = System.Drawing.Color.Transparent
        Label24_2.Cursor = System.Windows.Forms.Cursors.Default
        Label24_2.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_2.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_2.Location = New System.Drawing.Point(2, 22)
        Label24_2.Name = "Label24_2"
        Label24_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_2.Size = New System.Drawing.Size(14, 14)
        Label24_2.TabIndex = 3
        Label24_2.Text = "$"
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = System.Drawing.Color.Transparent
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(txtFederalTaxWithheld)
        Panel11.Controls.Add(Label17)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(Label24_3)
        Panel11.Location = New System.Drawing.Point(418, 107)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(140, 41)
        Panel11.TabIndex = 400
        Panel11.TabStop = True
        ' 
        ' txtFederalTaxWithheld
        ' 
        txtFederalTaxWithheld.AcceptsReturn = True
        txtFederalTaxWithheld.BackColor = System.Drawing.Color.White
        txtFederalTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFederalTaxWithheld.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFederalTaxWithheld.Font = New System.Drawing.Font("Courier New", 9F)
        txtFederalTaxWithheld.ForeColor = System.Drawing.SystemColors.WindowText
        txtFederalTaxWithheld.Location = New System.Drawing.Point(18, 22)
        txtFederalTaxWithheld.MaxLength = 16
        txtFederalTaxWithheld.Name = "txtFederalTaxWithheld"
        txtFederalTaxWithheld.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFederalTaxWithheld.Size = New System.Drawing.Size(110, 14)
        txtFederalTaxWithheld.TabIndex = 0
        txtFederalTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label17.TabIndex = 1
        Label17.Text = "4"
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
        Label13.Size = New System.Drawing.Size(120, 14)
        Label13.TabIndex = 2
        Label13.Text = "Federal income tax withheld"
        ' 
        ' Label24_3
        ' 
        Label24_3.BackColor = System.Drawing.Color.Transparent
        Label24_3.Cursor = System.Windows.Forms.Cursors.Default
        Label24_3.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_3.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_3.Location = New System.Drawing.Point(2, 22)
        Label24_3.Name = "Label24_3"
        Label24_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_3.Size = New System.Drawing.Size(14, 14)
        Label24_3.TabIndex = 3
        Label24_3.Text = "$"
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = System.Drawing.Color.Transparent
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(txtFilerFederalTaxId)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New System.Drawing.Point(3, 146)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(135, 43)
        Panel9.TabIndex = 1904
        ' 
        ' txtFilerFederalTaxId
        ' 
        txtFilerFederalTaxId.AcceptsReturn = True
        txtFilerFederalTaxId.BackColor = System.Drawing.Color.White
        txtFilerFederalTaxId.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerFederalTaxId.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerFederalTaxId.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtFilerFederalTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerFederalTaxId.Location = New System.Drawing.Point(6, 24)
        txtFilerFederalTaxId.MaxLength = 13
        txtFilerFederalTaxId.Name = "txtFilerFederalTaxId"
        txtFilerFederalTaxId.ReadOnly = True
        txtFilerFederalTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerFederalTaxId.Size = New System.Drawing.Size(110, 14)
        txtFilerFederalTaxId.TabIndex = 1
        txtFilerFederalTaxId.TabStop = False
        txtFilerFederalTaxId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label26
        ' 
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label26.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New System.Drawing.Point(1, 1)
        Label26.Name = "Label26"
        Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label26.Size = New System.Drawing.Size(130, 14)
        Label26.TabIndex = 2
        Label26.Text = "PAYER'S TIN"
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = System.Drawing.Color.Transparent
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(txtRecipientTaxId)
        Panel10.Controls.Add(chkIsSsnRecipient)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New System.Drawing.Point(137, 146)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(143, 43)
        Panel10.TabIndex = 1905
        ' 
        ' txtRecipientTaxId
        ' 
        txtRecipientTaxId.AcceptsReturn = True
        txtRecipientTaxId.BackColor = System.Drawing.Color.White
        txtRecipientTaxId.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientTaxId.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientTaxId.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtRecipientTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientTaxId.Location = New System.Drawing.Point(9, 24)
        txtRecipientTaxId.MaxLength = 13
        txtRecipientTaxId.Name = "txtRecipientTaxId"
        txtRecipientTaxId.ReadOnly = True
        txtRecipientTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientTaxId.Size = New System.Drawing.Size(110, 14)
        txtRecipientTaxId.TabIndex = 1
        txtRecipientTaxId.TabStop = False
        txtRecipientTaxId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' chkIsSsnRecipient
        ' 
        chkIsSsnRecipient.AutoSize = True
        chkIsSsnRecipient.Enabled = False
        chkIsSsnRecipient.Font = New System.Drawing.Font("Arial Narrow", 7F)
        chkIsSsnRecipient.Location = New System.Drawing.Point(92, 1)
        chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        chkIsSsnRecipient.Size = New System.Drawing.Size(42, 17)
        chkIsSsnRecipient.TabIndex = 2
        chkIsSsnRecipient.TabStop = False
        chkIsSsnRecipient.Text = "SSN"
        chkIsSsnRecipient.UseVisualStyleBackColor = True
        ' 
        ' Label33
        ' 
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Cursor = System.Windows.Forms.Cursors.Default
        Label33.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label33.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New System.Drawing.Point(1, 1)
        Label33.Name = "Label33"
        Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label33.Size = New System.Drawing.Size(90, 14)
        Label33.TabIndex = 3
        Label33.Text = "RECIPIENT'S TIN"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = System.Drawing.Color.Transparent
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel12.Controls.Add(txtFishingBoatProceeds)
        Panel12.Controls.Add(Label18)
        Panel12.Controls.Add(Label24)
        Panel12.Controls.Add(Label24_4)
        Panel12.Location = New System.Drawing.Point(279, 147)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(140, 42)
        Panel12.TabIndex = 500
        Panel12.TabStop = True
        ' 
        ' txtFishingBoatProceeds
        ' 
        txtFishingBoatProceeds.AcceptsReturn = True
        txtFishingBoatProceeds.BackColor = System.Drawing.Color.White
        txtFishingBoatProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFishingBoatProceeds.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFishingBoatProceeds.Font = New System.Drawing.Font("Courier New", 9F)
        txtFishingBoatProceeds.ForeColor = System.Drawing.SystemColors.WindowText
        txtFishingBoatProceeds.Location = New System.Drawing.Point(18, 23)
        txtFishingBoatProceeds.MaxLength = 16
        txtFishingBoatProceeds.Name = "txtFishingBoatProceeds"
        txtFishingBoatProceeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFishingBoatProceeds.Size = New System.Drawing.Size(110, 14)
        txtFishingBoatProceeds.TabIndex = 0
        txtFishingBoatProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label18.TabIndex = 1
        Label18.Text = "5"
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
        Label24.Size = New System.Drawing.Size(120, 14)
        Label24.TabIndex = 2
        Label24.Text = "Fishing boat proceeds"
        ' 
        ' Label24_4
        ' 
        Label24_4.BackColor = System.Drawing.Color.Transparent
        Label24_4.Cursor = System.Windows.Forms.Cursors.Default
        Label24_4.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_4.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_4.Location = New System.Drawing.Point(2, 23)
        Label24_4.Name = "Label24_4"
        Label24_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_4.Size = New System.Drawing.Size(14, 14)
        Label24_4.TabIndex = 3
        Label24_4.Text = "$"
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = System.Drawing.Color.Transparent
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel13.Controls.Add(txtPmtMedicalAndHealthCare)
        Panel13.Controls.Add(Label20)
        Panel13.Controls.Add(Label57)
        Panel13.Controls.Add(Label24_5)
        Panel13.Location = New System.Drawing.Point(418, 147)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(140, 42)
        Panel13.TabIndex = 600
        Panel13.TabStop = True
        ' 
        ' txtPmtMedicalAndHealthCare
        ' 
        txtPmtMedicalAndHealthCare.AcceptsReturn = True
        txtPmtMedicalAndHealthCare.BackColor = System.Drawing.Color.White
        txtPmtMedicalAndHealthCare.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPmtMedicalAndHealthCare.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPmtMedicalAndHealthCare.Font = New System.Drawing.Font("Courier New", 9F)
        txtPmtMedicalAndHealthCare.ForeColor = System.Drawing.SystemColors.WindowText
        txtPmtMedicalAndHealthCare.Location = New System.Drawing.Point(18, 23)
        txtPmtMedicalAndHealthCare.MaxLength = 16
        txtPmtMedicalAndHealthCare.Name = "txtPmtMedicalAndHealthCare"
        txtPmtMedicalAndHealthCare.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPmtMedicalAndHealthCare.Size = New System.Drawing.Size(110, 14)
        txtPmtMedicalAndHealthCare.TabIndex = 0
        txtPmtMedicalAndHealthCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label20.TabIndex = 1
        Label20.Text = "6"
        ' 
        ' Label57
        ' 
        Label57.BackColor = System.Drawing.Color.Transparent
        Label57.Cursor = System.Windows.Forms.Cursors.Default
        Label57.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label57.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New System.Drawing.Point(15, 1)
        Label57.Name = "Label57"
        Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label57.Size = New System.Drawing.Size(120, 14)
        Label57.TabIndex = 2
        Label57.Text = "Medical and health care payments"
        ' 
        ' Label24_5
        ' 
        Label24_5.BackColor = System.Drawing.Color.Transparent
        Label24_5.Cursor = System.Windows.Forms.Cursors.Default
        Label24_5.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_5.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_5.Location = New System.Drawing.Point(2, 23)
        Label24_5.Name = "Label24_5"
        Label24_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_5.Size = New System.Drawing.Size(14, 14)
        Label24_5.TabIndex = 3
        Label24_5.Text = "$"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = System.Drawing.Color.Transparent
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Controls.Add(txtCompanyName)
        Panel5.Controls.Add(Label43)
        Panel5.Controls.Add(lbId)
        Panel5.Controls.Add(lblClientId)
        Panel5.Location = New System.Drawing.Point(3, 188)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(277, 57)
        Panel5.TabIndex = 1906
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
        txtRecipientNameFirst.TabIndex = 1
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
        txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(114, 18)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(17, 14)
        txtRecipientNameMiddleInitial.TabIndex = 2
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
        txtRecipientNameLast.Location = New System.Drawing.Point(133, 18)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameLast.Size = New System.Drawing.Size(112, 14)
        txtRecipientNameLast.TabIndex = 3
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
        txtRecipientNameSuffix.Location = New System.Drawing.Point(247, 18)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameSuffix.Size = New System.Drawing.Size(21, 14)
        txtRecipientNameSuffix.TabIndex = 4
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        txtCompanyName.TabIndex = 5
        txtCompanyName.TabStop = False
        ' 
        ' Label43
        ' 
        Label43.BackColor = System.Drawing.Color.Transparent
        Label43.Cursor = System.Windows.Forms.Cursors.Default
        Label43.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label43.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New System.Drawing.Point(1, 2)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(147, 14)
        Label43.TabIndex = 6
        Label43.Text = "RECIPIENT'S name"
        ' 
        ' lbId
        ' 
        lbId.BackColor = System.Drawing.Color.Transparent
        lbId.Cursor = System.Windows.Forms.Cursors.Default
        lbId.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lbId.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbId.Location = New System.Drawing.Point(180, 2)
        lbId.Name = "lbId"
        lbId.RightToLeft = System.Windows.Forms.RightToLeft.No
        lbId.Size = New System.Drawing.Size(40, 13)
        lbId.TabIndex = 7
        lbId.Text = ""
        lbId.Visible = False
        ' 
        ' lblClientId
        ' 
        lblClientId.BackColor = System.Drawing.Color.Transparent
        lblClientId.Cursor = System.Windows.Forms.Cursors.Default
        lblClientId.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblClientId.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblClientId.Location = New System.Drawing.Point(225, 2)
        lblClientId.Name = "lblClientId"
        lblClientId.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblClientId.Size = New System.Drawing.Size(40, 13)
        lblClientId.TabIndex = 8
        lblClientId.Text = ""
        lblClientId.Visible = False
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = System.Drawing.Color.Transparent
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Controls.Add(txtNonEmployeeCompensation)
        Panel14.Controls.Add(Label23)
        Panel14.Controls.Add(Label34)
        Panel14.Controls.Add(Label24_6)
        Panel14.Location = New System.Drawing.Point(279, 188)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(140, 57)
        Panel14.TabIndex = 700
        Panel14.TabStop = True
        ' 
        ' txtNonEmployeeCompensation
        ' 
        txtNonEmployeeCompensation.AcceptsReturn = True
        txtNonEmployeeCompensation.BackColor = System.Drawing.Color.White
        txtNonEmployeeCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNonEmployeeCompensation.Cursor = System.Windows.Forms.Cursors.IBeam
        txtNonEmployeeCompensation.Font = New System.Drawing.Font("Courier New", 9F)
        txtNonEmployeeCompensation.ForeColor = System.Drawing.SystemColors.WindowText
        txtNonEmployeeCompensation.Location = New System.Drawing.Point(18, 38)
        txtNonEmployeeCompensation.MaxLength = 16
        txtNonEmployeeCompensation.Name = "txtNonEmployeeCompensation"
        txtNonEmployeeCompensation.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtNonEmployeeCompensation.Size = New System.Drawing.Size(110, 14)
        txtNonEmployeeCompensation.TabIndex = 0
        txtNonEmployeeCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label23.TabIndex = 1
        Label23.Text = "7"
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
        Label34.Size = New System.Drawing.Size(120, 14)
        Label34.TabIndex = 2
        Label34.Text = "Nonemployee compensation"
        ' 
        ' Label24_6
        ' 
        Label24_6.BackColor = System.Drawing.Color.Transparent
        Label24_6.Cursor = System.Windows.Forms.Cursors.Default
        Label24_6.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_6.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_6.Location = New System.Drawing.Point(2, 38)
        Label24_6.Name = "Label24_6"
        Label24_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_6.Size = New System.Drawing.Size(14, 14)
        Label24_6.TabIndex = 3
        Label24_6.Text = "$"
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = System.Drawing.Color.Transparent
        Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel15.Controls.Add(txtPmtSubstituteInLieuOfDivOrInt)
        Panel15.Controls.Add(Label48)
        Panel15.Controls.Add(Label21)
        Panel15.Controls.Add(Label24_7)
        Panel15.Location = New System.Drawing.Point(418, 188)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(140, 57)
        Panel15.TabIndex = 800
        Panel15.TabStop = True
        ' 
        ' txtPmtSubstituteInLieuOfDivOrInt
        ' 
        txtPmtSubstituteInLieuOfDivOrInt.AcceptsReturn = True
        txtPmtSubstituteInLieuOfDivOrInt.BackColor = System.Drawing.Color.White
        txtPmtSubstituteInLieuOfDivOrInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPmtSubstituteInLieuOfDivOrInt.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPmtSubstituteInLieuOfDivOrInt.Font = New System.Drawing.Font("Courier New", 9F)
        txtPmtSubstituteInLieuOfDivOrInt.ForeColor = System.Drawing.SystemColors.WindowText
        txtPmtSubstituteInLieuOfDivOrInt.Location = New System.Drawing.Point(18, 38)
        txtPmtSubstituteInLieuOfDivOrInt.MaxLength = 16
        txtPmtSubstituteInLieuOfDivOrInt.Name = "txtPmtSubstituteInLieuOfDivOrInt"
        txtPmtSubstituteInLieuOfDivOrInt.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPmtSubstituteInLieuOfDivOrInt.Size = New System.Drawing.Size(110, 14)
        txtPmtSubstituteInLieuOfDivOrInt.TabIndex = 0
        txtPmtSubstituteInLieuOfDivOrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label48.Size = New System.Drawing.Size(14, 14)
        Label48.TabIndex = 1
        Label48.Text = "8"
        ' 
        ' Label21
        ' 
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Cursor = System.Windows.Forms.Cursors.Default
        Label21.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label21.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New System.Drawing.Point(15, 1)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(120, 28)
        Label21.TabIndex = 2
        Label21.Text = "Substitute payments in lieu of dividends or interest"
        ' 
        ' Label24_7
        ' 
        Label24_7.BackColor = System.Drawing.Color.Transparent
        Label24_7.Cursor = System.Windows.Forms.Cursors.Default
        Label24_7.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_7.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_7.Location = New System.Drawing.Point(2, 38)
        Label24_7.Name = "Label24_7"
        Label24_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_7.Size = New System.Drawing.Size(14, 14)
        Label24_7.TabIndex = 3
        Label24_7.Text = "$"
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = System.Drawing.Color.Transparent
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label42)
        Panel16.Location = New System.Drawing.Point(3, 244)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(277, 50)
        Panel16.TabIndex = 1907
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 17)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine1.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressLine1.TabIndex = 1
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
        txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 32)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine2.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressLine2.TabIndex = 2
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' Label42
        ' 
        Label42.BackColor = System.Drawing.Color.Transparent
        Label42.Cursor = System.Windows.Forms.Cursors.Default
        Label42.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label42.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New System.Drawing.Point(2, 1)
        Label42.Name = "Label42"
        Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label42.Size = New System.Drawing.Size(252, 14)
        Label42.TabIndex = 3
        Label42.Text = "Street address (including apt. no.)"
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = System.Drawing.Color.Transparent
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(chkHasPayerMadeDirectSalesGt5000)
        Panel18.Controls.Add(Label31)
        Panel18.Controls.Add(Label29)
        Panel18.Controls.Add(Label24_17)
        Panel18.Location = New System.Drawing.Point(279, 244)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(140, 50)
        Panel18.TabIndex = 900
        Panel18.TabStop = True
        ' 
        ' chkHasPayerMadeDirectSalesGt5000
        ' 
        chkHasPayerMadeDirectSalesGt5000.AutoSize = True
        chkHasPayerMadeDirectSalesGt5000.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkHasPayerMadeDirectSalesGt5000.Location = New System.Drawing.Point(120, 30)
        chkHasPayerMadeDirectSalesGt5000.Name = "chkHasPayerMadeDirectSalesGt5000"
        chkHasPayerMadeDirectSalesGt5000.Size = New System.Drawing.Size(15, 14)
        chkHasPayerMadeDirectSalesGt5000.TabIndex = 0
        chkHasPayerMadeDirectSalesGt5000.UseVisualStyleBackColor = True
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
        Label31.Size = New System.Drawing.Size(13, 14)
        Label31.TabIndex = 1
        Label31.Text = "9"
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
        Label29.Size = New System.Drawing.Size(90, 47)
        Label29.TabIndex = 2
        Label29.Text = "Payer made direct sales of $5,000 or more of consumer products to a buyer (recipient) for resale"
        ' 
        ' Label24_17
        ' 
        Label24_17.BackColor = System.Drawing.Color.Transparent
        Label24_17.Cursor = System.Windows.Forms.Cursors.Default
        Label24_17.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_17.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_17.Location = New System.Drawing.Point(106, 30)
        Label24_17.Name = "Label24_17"
        Label24_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_17.Size = New System.Drawing.Size(14, 14)
        Label24_17.TabIndex = 3
        Label24_17.Text = "►"
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = System.Drawing.Color.Transparent
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(txtCropInsuranceProceeds)
        Panel19.Controls.Add(Label35)
        Panel19.Controls.Add(Label32)
        Panel19.Controls.Add(Label24_8)
        Panel19.Location = New System.Drawing.Point(418, 244)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(140, 50)
        Panel19.TabIndex = 1000
        Panel19.TabStop = True
        ' 
        ' txtCropInsuranceProceeds
        ' 
        txtCropInsuranceProceeds.AcceptsReturn = True
        txtCropInsuranceProceeds.BackColor = System.Drawing.Color.White
        txtCropInsuranceProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtCropInsuranceProceeds.Cursor = System.Windows.Forms.Cursors.IBeam
        txtCropInsuranceProceeds.Font = New System.Drawing.Font("Courier New", 9F)
        txtCropInsuranceProceeds.ForeColor = System.Drawing.SystemColors.WindowText
        txtCropInsuranceProceeds.Location = New System.Drawing.Point(18, 31)
        txtCropInsuranceProceeds.MaxLength = 16
        txtCropInsuranceProceeds.Name = "txtCropInsuranceProceeds"
        txtCropInsuranceProceeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtCropInsuranceProceeds.Size = New System.Drawing.Size(110, 14)
        txtCropInsuranceProceeds.TabIndex = 0
        txtCropInsuranceProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label35.TabIndex = 1
        Label35.Text = "10"
        ' 
        ' Label32
        ' 
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Cursor = System.Windows.Forms.Cursors.Default
        Label32.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label32.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New System.Drawing.Point(19, 1)
        Label32.Name = "Label32"
        Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label32.Size = New System.Drawing.Size(120, 14)
        Label32.TabIndex = 2
        Label32.Text = "Crop insurance proceeds"
        ' 
        ' Label24_8
        ' 
        Label24_8.BackColor = System.Drawing.Color.Transparent
        Label24_8.Cursor = System.Windows.Forms.Cursors.Default
        Label24_8.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New System.Drawing.Point(2, 31)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_8.Size = New System.Drawing.Size(14, 14)
        Label24_8.TabIndex = 3
        Label24_8.Text = "$"
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = System.Drawing.Color.Transparent
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel17.Controls.Add(txtRecipientAddressCityStateCountryPostalCode)
        Panel17.Controls.Add(Label41)
        Panel17.Location = New System.Drawing.Point(3, 293)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(277, 42)
        Panel17.TabIndex = 1908
        ' 
        ' txtRecipientAddressCityStateCountryPostalCode
        ' 
        txtRecipientAddressCityStateCountryPostalCode.AcceptsReturn = True
        txtRecipientAddressCityStateCountryPostalCode.BackColor = System.Drawing.Color.White
        txtRecipientAddressCityStateCountryPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressCityStateCountryPostalCode.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressCityStateCountryPostalCode.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressCityStateCountryPostalCode.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressCityStateCountryPostalCode.Location = New System.Drawing.Point(4, 22)
        txtRecipientAddressCityStateCountryPostalCode.MaxLength = 0
        txtRecipientAddressCityStateCountryPostalCode.Name = "txtRecipientAddressCityStateCountryPostalCode"
        txtRecipientAddressCityStateCountryPostalCode.ReadOnly = True
        txtRecipientAddressCityStateCountryPostalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressCityStateCountryPostalCode.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressCityStateCountryPostalCode.TabIndex = 1
        txtRecipientAddressCityStateCountryPostalCode.TabStop = False
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Cursor = System.Windows.Forms.Cursors.Default
        Label41.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label41.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New System.Drawing.Point(2, 1)
        Label41.Name = "Label41"
        Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label41.Size = New System.Drawing.Size(270, 14)
        Label41.TabIndex = 2
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = System.Drawing.Color.Transparent
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Label44)
        Panel20.Location = New System.Drawing.Point(279, 293)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(140, 42)
        Panel20.TabIndex = 1909
        ' 
        ' Label44
        ' 
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Cursor = System.Windows.Forms.Cursors.Default
        Label44.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label44.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New System.Drawing.Point(1, 1)
        Label44.Name = "Label44"
        Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label44.Size = New System.Drawing.Size(20, 14)
        Label44.TabIndex = 0
        Label44.Text = "11"
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = System.Drawing.Color.Transparent
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(Label46)
        Panel21.Location = New System.Drawing.Point(418, 293)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(140, 42)
        Panel21.TabIndex = 1910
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
        Label46.TabIndex = 0
        Label46.Text = "12"
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = System.Drawing.Color.Transparent
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(txtAccountNumber)
        Panel6.Controls.Add(chkIsFatcaFilingRequirement)
        Panel6.Controls.Add(chkIsSecondTaxIdNotice)
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(Label39)
        Panel6.Controls.Add(Label40)
        Panel6.Location = New System.Drawing.Point(3, 334)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(277, 45)
        Panel6.TabIndex = 1300
        Panel6.TabStop = True
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = System.Drawing.Color.White
        txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9F)
        txtAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
        txtAccountNumber.Location = New System.Drawing.Point(3, 25)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAccountNumber.Size = New System.Drawing.Size(150, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' chkIsFatcaFilingRequirement
        ' 
        chkIsFatcaFilingRequirement.AutoSize = True
        chkIsFatcaFilingRequirement.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsFatcaFilingRequirement.Location = New System.Drawing.Point(182, 27)
        chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        chkIsFatcaFilingRequirement.Size = New System.Drawing.Size(15, 14)
        chkIsFatcaFilingRequirement.TabIndex = 1
        chkIsFatcaFilingRequirement.UseVisualStyleBackColor = True
        ' 
        ' chkIsSecondTaxIdNotice
        ' 
        chkIsSecondTaxIdNotice.AutoSize = True
        chkIsSecondTaxIdNotice.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(241, 27)
        chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(15, 14)
        chkIsSecondTaxIdNotice.TabIndex = 2
        chkIsSecondTaxIdNotice.UseVisualStyleBackColor = True
        ' 
        ' Label38
        ' 
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Cursor = System.Windows.Forms.Cursors.Default
        Label38.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label38.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New System.Drawing.Point(1, 1)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New System.Drawing.Size(150, 14)
        Label38.TabIndex = 3
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Label39
        ' 
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label39.Cursor = System.Windows.Forms.Cursors.Default
        Label39.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label39.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New System.Drawing.Point(158, -1)
        Label39.Name = "Label39"
        Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label39.Size = New System.Drawing.Size(60, 45)
        Label39.TabIndex = 4
        Label39.Text = "FATCA filing requirement"
        Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label40
        ' 
        Label40.BackColor = System.Drawing.Color.Transparent
        Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label40.Cursor = System.Windows.Forms.Cursors.Default
        Label40.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label40.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New System.Drawing.Point(217, -1)
        Label40.Name = "Label40"
        Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label40.Size = New System.Drawing.Size(59, 45)
        Label40.TabIndex = 5
        Label40.Text = "2nd TIN not."
        Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = System.Drawing.Color.Transparent
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(txtPmtExcessGoldenParachute)
        Panel22.Controls.Add(Label47)
        Panel22.Controls.Add(Label49)
        Panel22.Controls.Add(Label24_9)
        Panel22.Location = New System.Drawing.Point(279, 334)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(140, 45)
        Panel22.TabIndex = 1100
        Panel22.TabStop = True
        ' 
        ' txtPmtExcessGoldenParachute
        ' 
        txtPmtExcessGoldenParachute.AcceptsReturn = True
        txtPmtExcessGoldenParachute.BackColor = System.Drawing.Color.White
        txtPmtExcessGoldenParachute.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPmtExcessGoldenParachute.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPmtExcessGoldenParachute.Font = New System.Drawing.Font("Courier New", 9F)
        txtPmtExcessGoldenParachute.ForeColor = System.Drawing.SystemColors.WindowText
        txtPmtExcessGoldenParachute.Location = New System.Drawing.Point(18, 26)
        txtPmtExcessGoldenParachute.MaxLength = 16
        txtPmtExcessGoldenParachute.Name = "txtPmtExcessGoldenParachute"
        txtPmtExcessGoldenParachute.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPmtExcessGoldenParachute.Size = New System.Drawing.Size(110, 14)
        txtPmtExcessGoldenParachute.TabIndex = 0
        txtPmtExcessGoldenParachute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label47.TabIndex = 1
        Label47.Text = "13"
        ' 
        ' Label49
        ' 
        Label49.BackColor = System.Drawing.Color.Transparent
        Label49.Cursor = System.Windows.Forms.Cursors.Default
        Label49.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label49.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New System.Drawing.Point(19, 1)
        Label49.Name = "Label49"
        Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label49.Size = New System.Drawing.Size(120, 14)
        Label49.TabIndex = 2
        Label49.Text = "Excess golden parachute payments"
        ' 
        ' Label24_9
        ' 
        Label24_9.BackColor = System.Drawing.Color.Transparent
        Label24_9.Cursor = System.Windows.Forms.Cursors.Default
        Label24_9.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_9.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_9.Location = New System.Drawing.Point(2, 26)
        Label24_9.Name = "Label24_9"
        Label24_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_9.Size = New System.Drawing.Size(14, 14)
        Label24_9.TabIndex = 3
        Label24_9.Text = "$"
        ' 
        ' Panel23
        ' 
        Panel23.BackColor = System.Drawing.Color.Transparent
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(txtPmtGrossProceedsToAttorney)
        Panel23.Controls.Add(Label50)
        Panel23.Controls.Add(Label51)
        Panel23.Controls.Add(Label24_10)
        Panel23.Location = New System.Drawing.Point(418, 334)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(140, 45)
        Panel23.TabIndex = 1200
        Panel23.TabStop = True
        ' 
        ' txtPmtGrossProceedsToAttorney
        ' 
        txtPmtGrossProceedsToAttorney.AcceptsReturn = True
        txtPmtGrossProceedsToAttorney.BackColor = System.Drawing.Color.White
        txtPmtGrossProceedsToAttorney.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPmtGrossProceedsToAttorney.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPmtGrossProceedsToAttorney.Font = New System.Drawing.Font("Courier New", 9F)
        txtPmtGrossProceedsToAttorney.ForeColor = System.Drawing.SystemColors.WindowText
        txtPmtGrossProceedsToAttorney.Location = New System.Drawing.Point(18, 26)
        txtPmtGrossProceedsToAttorney.MaxLength = 16
        txtPmtGrossProceedsToAttorney.Name = "txtPmtGrossProceedsToAttorney"
        txtPmtGrossProceedsToAttorney.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPmtGrossProceedsToAttorney.Size = New System.Drawing.Size(110, 14)
        txtPmtGrossProceedsToAttorney.TabIndex = 0
        txtPmtGrossProceedsToAttorney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label50.TabIndex = 1
        Label50.Text = "14"
        ' 
        ' Label51
        ' 
        Label51.BackColor = System.Drawing.Color.Transparent
        Label51.Cursor = System.Windows.Forms.Cursors.Default
        Label51.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label51.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New System.Drawing.Point(19, 1)
        Label51.Name = "Label51"
        Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label51.Size = New System.Drawing.Size(120, 14)
        Label51.TabIndex = 2
        Label51.Text = "Gross proceeds paid to an attorney"
        ' 
        ' Label24_10
        ' 
        Label24_10.BackColor = System.Drawing.Color.Transparent
        Label24_10.Cursor = System.Windows.Forms.Cursors.Default
        Label24_10.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_10.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_10.Location = New System.Drawing.Point(2, 26)
        Label24_10.Name = "Label24_10"
        Label24_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_10.Size = New System.Drawing.Size(14, 14)
        Label24_10.TabIndex = 3
        Label24_10.Text = "$"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = System.Drawing.Color.Transparent
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(txtSection409ADeferrals)
        Panel3.Controls.Add(Label52)
        Panel3.Controls.Add(Label53)
        Panel3.Controls.Add(Label24_11)
        Panel3.Location = New System.Drawing.Point(3, 378)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(138, 52)
        Panel3.TabIndex = 1400
        Panel3.TabStop = True
        ' 
        ' txtSection409ADeferrals
        ' 
        txtSection409ADeferrals.AcceptsReturn = True
        txtSection409ADeferrals.BackColor = System.Drawing.Color.White
        txtSection409ADeferrals.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSection409ADeferrals.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSection409ADeferrals.Font = New System.Drawing.Font("Courier New", 9F)
        txtSection409ADeferrals.ForeColor = System.Drawing.SystemColors.WindowText
        txtSection409ADeferrals.Location = New System.Drawing.Point(18, 30)
        txtSection409ADeferrals.MaxLength = 16
        txtSection409ADeferrals.Name = "txtSection409ADeferrals"
        txtSection409ADeferrals.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSection409ADeferrals.Size = New System.Drawing.Size(110, 14)
        txtSection409ADeferrals.TabIndex = 0
        txtSection409ADeferrals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Label52.TabIndex = 1
        Label52.Text = "15a"
        ' 
        ' Label53
        ' 
        Label53.BackColor = System.Drawing.Color.Transparent
        Label53.Cursor = System.Windows.Forms.Cursors.Default
        Label53.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label53.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New System.Drawing.Point(19, 1)
        Label53.Name = "Label53"
        Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label53.Size = New System.Drawing.Size(110, 14)
        Label53.TabIndex = 2
        Label53.Text = "Section 409A deferrals"
        ' 
        ' Label24_11
        ' 
        Label24_11.BackColor = System.Drawing.Color.Transparent
        Label24_11.Cursor = System.Windows.Forms.Cursors.Default
        Label24_11.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_11.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_11.Location = New System.Drawing.Point(2, 30)
        Label24_11.Name = "Label24_11"
        Label24_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_11.Size = New System.Drawing.Size(14, 14)
        Label24_11.TabIndex = 3
        Label24_11.Text = "$"
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = System.Drawing.Color.Transparent
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(txtSection409AIncome)
        Panel4.Controls.Add(Label54)
        Panel4.Controls.Add(Label55)
        Panel4.Controls.Add(Label24_12)
        Panel4.Location = New System.Drawing.Point(140, 378)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(140, 52)
        Panel4.TabIndex = 1500
        Panel4.TabStop = True
        ' 
        ' txtSection409AIncome
        ' 
        txtSection409AIncome.AcceptsReturn = True
        txtSection409AIncome.BackColor = System.Drawing.Color.White
        txtSection409AIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSection409AIncome.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSection409AIncome.Font = New System.Drawing.Font("Courier New", 9F)
        txtSection409AIncome.ForeColor = System.Drawing.SystemColors.WindowText
        txtSection409AIncome.Location = New System.Drawing.Point(18, 30)
        txtSection409AIncome.MaxLength = 16
        txtSection409AIncome.Name = "txtSection409AIncome"
        txtSection409AIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSection409AIncome.Size = New System.Drawing.Size(110, 14)
        txtSection409AIncome.TabIndex = 0
        txtSection409AIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label54
        ' 
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Cursor = System.Windows.Forms.Cursors.Default
        Label54.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label54.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New System.Drawing.Point(1, 1)
        Label54.Name = "Label54"
        Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label54.Size = New System.Drawing.Size(20, 14)
        Label54.TabIndex = 1
        Label54.Text = "15b"
        ' 
        ' Label55
        ' 
        Label55.BackColor = System.Drawing.Color.Transparent
        Label55.Cursor = System.Windows.Forms.Cursors.Default
        Label55.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label55.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New System.Drawing.Point(19, 1)
        Label55.Name = "Label55"
        Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label55.Size = New System.Drawing.Size(110, 14)
        Label55.TabIndex = 2
        Label55.Text = "Section 409A income"
        ' 
        ' Label24_12
        ' 
        Label24_12.BackColor = System.Drawing.Color.Transparent
        Label24_12.Cursor = System.Windows.Forms.Cursors.Default
        Label24_12.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_12.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_12.Location = New System.Drawing.Point(2, 30)
        Label24_12.Name = "Label24_12"
        Label24_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_12.Size = New System.Drawing.Size(14, 14)
        Label24_12.TabIndex = 3
        Label24_12.Text = "$"
        ' 
        ' PnlVertical1
        ' 
        PnlVertical1.BackColor = System.Drawing.Color.Transparent
        PnlVertical1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PnlVertical1.Controls.Add(txtStateTaxWithheld1)
        PnlVertical1.Controls.Add(txtStateTaxWithheld2)
        PnlVertical1.Controls.Add(Label10)
        PnlVertical1.Controls.Add(Label16)
        PnlVertical1.Controls.Add(Label24_13)
        PnlVertical1.Controls.Add(Label24_14)
        PnlVertical1.Location = New System.Drawing.Point(279, 378)
        PnlVertical1.Name = "PnlVertical1"
        PnlVertical1.Size = New System.Drawing.Size(140, 52)
        PnlVertical1.TabIndex = 1600
        PnlVertical1.TabStop = True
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
        txtStateTaxWithheld1.MaxLength = 16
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
        txtStateTaxWithheld2.MaxLength = 16
        txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        txtStateTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateTaxWithheld2.Size = New System.Drawing.Size(110, 14)
        txtStateTaxWithheld2.TabIndex = 1
        txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label10
        ' 
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label10.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New System.Drawing.Point(1, 1)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(20, 14)
        Label10.TabIndex = 2
        Label10.Text = "16"
        ' 
        ' Label16
        ' 
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label16.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New System.Drawing.Point(19, 1)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(110, 14)
        Label16.TabIndex = 3
        Label16.Text = "State tax withheld"
        ' 
        ' Label24_13
        ' 
        Label24_13.BackColor = System.Drawing.Color.Transparent
        Label24_13.Cursor = System.Windows.Forms.Cursors.Default
        Label24_13.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_13.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_13.Location = New System.Drawing.Point(2, 17)
        Label24_13.Name = "Label24_13"
        Label24_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_13.Size = New System.Drawing.Size(14, 14)
        Label24_13.TabIndex = 4
        Label24_13.Text = "$"
        ' 
        ' Label24_14
        ' 
        Label24_14.BackColor = System.Drawing.Color.Transparent
        Label24_14.Cursor = System.Windows.Forms.Cursors.Default
        Label24_14.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_14.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_14.Location = New System.Drawing.Point(2, 33)
        Label24_14.Name = "Label24_14"
        Label24_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_14.Size = New System.Drawing.Size(14, 14)
        Label24_14.TabIndex = 5
        Label24_14.Text = "$"
        ' 
        ' PnlVertical2
        ' 
        PnlVertical2.BackColor = System.Drawing.Color.Transparent
        PnlVertical2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PnlVertical2.Controls.Add(txtStateCode1)
        PnlVertical2.Controls.Add(txtStateId1)
        PnlVertical2.Controls.Add(txtStateCode2)
        PnlVertical2.Controls.Add(txtStateId2)
        PnlVertical2.Controls.Add(Label58)
        PnlVertical2.Controls.Add(Label59)
        PnlVertical2.Location = New System.Drawing.Point(418, 378)
        PnlVertical2.Name = "PnlVertical2"
        PnlVertical2.Size = New System.Drawing.Size(140, 52)
        PnlVertical2.TabIndex = 1700
        PnlVertical2.TabStop = True
        ' 
        ' txtStateCode1
        ' 
        txtStateCode1.AcceptsReturn = True
        txtStateCode1.BackColor = System.Drawing.Color.White
        txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateCode1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateCode1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateCode1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateCode1.Location = New System.Drawing.Point(4, 17)
        txtStateCode1.MaxLength = 2
        txtStateCode1.Name = "txtStateCode1"
        txtStateCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateCode1.Size = New System.Drawing.Size(24, 14)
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
        txtStateId1.Location = New System.Drawing.Point(32, 17)
        txtStateId1.MaxLength = 20
        txtStateId1.Name = "txtStateId1"
        txtStateId1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateId1.Size = New System.Drawing.Size(103, 14)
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
        txtStateCode2.Location = New System.Drawing.Point(4, 33)
        txtStateCode2.MaxLength = 2
        txtStateCode2.Name = "txtStateCode2"
        txtStateCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateCode2.Size = New System.Drawing.Size(24, 14)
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
        txtStateId2.Location = New System.Drawing.Point(32, 33)
        txtStateId2.MaxLength = 20
        txtStateId2.Name = "txtStateId2"
        txtStateId2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateId2.Size = New System.Drawing.Size(103, 14)
        txtStateId2.TabIndex = 3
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
        Label58.TabIndex = 4
        Label58.Text = "17"
        ' 
        ' Label59
        ' 
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Cursor = System.Windows.Forms.Cursors.Default
        Label59.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label59.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New System.Drawing.Point(19, 1)
        Label59.Name = "Label59"
        Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label59.Size = New System.Drawing.Size(115, 14)
        Label59.TabIndex = 5
        Label59.Text = "State/Payer's state no."
        ' 
        ' PnlVertical3
        ' 
        PnlVertical3.BackColor = System.Drawing.Color.Transparent
        PnlVertical3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PnlVertical3.Controls.Add(txtStateIncome1)
        PnlVertical3.Controls.Add(txtStateIncome2)
        PnlVertical3.Controls.Add(Label60)
        PnlVertical3.Controls.Add(Label61)
        PnlVertical3.Controls.Add(Label24_15)
        PnlVertical3.Controls.Add(Label24_16)
        PnlVertical3.Location = New System.Drawing.Point(557, 378)
        PnlVertical3.Name = "PnlVertical3"
        PnlVertical3.Size = New System.Drawing.Size(140, 52)
        PnlVertical3.TabIndex = 1800
        PnlVertical3.TabStop = True
        ' 
        ' txtStateIncome1
        ' 
        txtStateIncome1.AcceptsReturn = True
        txtStateIncome1.BackColor = System.Drawing.Color.White
        txtStateIncome1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIncome1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIncome1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIncome1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIncome1.Location = New System.Drawing.Point(18, 17)
        txtStateIncome1.MaxLength = 16
        txtStateIncome1.Name = "txtStateIncome1"
        txtStateIncome1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIncome1.Size = New System.Drawing.Size(110, 14)
        txtStateIncome1.TabIndex = 0
        txtStateIncome1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtStateIncome2
        ' 
        txtStateIncome2.AcceptsReturn = True
        txtStateIncome2.BackColor = System.Drawing.Color.White
        txtStateIncome2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIncome2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIncome2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIncome2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIncome2.Location = New System.Drawing.Point(18, 33)
        txtStateIncome2.MaxLength = 16
        txtStateIncome2.Name = "txtStateIncome2"
        txtStateIncome2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIncome2.Size = New System.Drawing.Size(110, 14)
        txtStateIncome2.TabIndex = 1
        txtStateIncome2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label60
        ' 
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Cursor = System.Windows.Forms.Cursors.Default
        Label60.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label60.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New System.Drawing.Point(1, 1)
        Label60.Name = "Label60"
        Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label60.Size = New System.Drawing.Size(20, 14)
        Label60.TabIndex = 2
        Label60.Text = "18"
        ' 
        ' Label61
        ' 
        Label61.BackColor = System.Drawing.Color.Transparent
        Label61.Cursor = System.Windows.Forms.Cursors.Default
        Label61.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label61.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label61.Location = New System.Drawing.Point(19, 1)
        Label61.Name = "Label61"
        Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label61.Size = New System.Drawing.Size(110, 14)
        Label61.TabIndex = 3
        Label61.Text = "State income"
        ' 
        ' Label24_15
        ' 
        Label24_15.BackColor = System.Drawing.Color.Transparent
        Label24_15.Cursor = System.Windows.Forms.Cursors.Default
        Label24_15.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_15.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_15.Location = New System.Drawing.Point(2, 17)
        Label24_15.Name = "Label24_15"
        Label24_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_15.Size = New System.Drawing.Size(14, 14)
        Label24_15.TabIndex = 4
        Label24_15.Text = "$"
        ' 
        ' Label24_16
        ' 
        Label24_16.BackColor = System.Drawing.Color.Transparent
        Label24_16.Cursor = System.Windows.Forms.Cursors.Default
        Label24_16.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_16.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_16.Location = New System.Drawing.Point(2, 33)
        Label24_16.Name = "Label24_16"
        Label24_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_16.Size = New System.Drawing.Size(14, 14)
        Label24_16.TabIndex = 5
        Label24_16.Text = "$"
        ' 
        ' Label6
        ' 
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New System.Drawing.Point(3, 433)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(694, 14)
        Label6.TabIndex = 1921
        Label6.Text = "Form 1099-MISC          Cat. No. 14425J          www.irs.gov/Form1099MISC          Department of the Treasury - Internal Revenue Service"
        ' 
        ' Label45
        ' 
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Cursor = System.Windows.Forms.Cursors.Default
        Label45.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label45.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label45.Location = New System.Drawing.Point(3, 449)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label45.Size = New System.Drawing.Size(694, 14)
        Label45.TabIndex = 1922
        Label45.Text = "Do Not Cut or Separate Forms on This Page  —  Do Not Cut or Separate Forms on This Page"
        Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Default
        lblInstruction.Font = New System.Drawing.Font("Arial", 9F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(5, 470)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(215, 15)
        lblInstruction.TabIndex = 1923
        lblInstruction.Text = "Official 1099-MISC IRS Instructions"
        ' 
        ' lblTaxCount
        ' 
        lblTaxCount.AutoSize = True
        lblTaxCount.BackColor = System.Drawing.Color.Yellow
        lblTaxCount.Cursor = System.Windows.Forms.Cursors.Default
        lblTaxCount.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblTaxCount.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblTaxCount.Location = New System.Drawing.Point(235, 470)
        lblTaxCount.Name = "lblTaxCount"
        lblTaxCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTaxCount.Size = New System.Drawing.Size(155, 14)
        lblTaxCount.TabIndex = 1924
        lblTaxCount.Text = "This recipient has 2 forms."
        lblTaxCount.Visible = False
        ' 
        ' lblSSNMessage
        ' 
        lblSSNMessage.BackColor = System.Drawing.Color.Transparent
        lblSSNMessage.Cursor = System.Windows.Forms.Cursors.Default
        lblSSNMessage.Font = New System.Drawing.Font("Arial", 8.25F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        lblSSNMessage.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblSSNMessage.Location = New System.Drawing.Point(400, 470)
        lblSSNMessage.Name = "lblSSNMessage"
        lblSSNMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSSNMessage.Size = New System.Drawing.Size(200, 14)
        lblSSNMessage.TabIndex = 1925
        lblSSNMessage.Text = "This SSN (FID) will not be printed."
        lblSSNMessage.Visible = False
        ' 
        ' lblRecordUpdated
        ' 
        lblRecordUpdated.BackColor = System.Drawing.Color.Transparent
        lblRecordUpdated.Cursor = System.Windows.Forms.Cursors.Default
        lblRecordUpdated.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblRecordUpdated.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblRecordUpdated.Location = New System.Drawing.Point(605, 470)
        lblRecordUpdated.Name = "lblRecordUpdated"
        lblRecordUpdated.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblRecordUpdated.Size = New System.Drawing.Size(100, 14)
        lblRecordUpdated.TabIndex = 1926
        lblRecordUpdated.Text = "Record updated."
        lblRecordUpdated.Visible = False
        ' 
        ' lblSelect
        ' 
        lblSelect.BackColor = System.Drawing.Color.Transparent
        lblSelect.Cursor = System.Windows.Forms.Cursors.Default
        lblSelect.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblSelect.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblSelect.Location = New System.Drawing.Point(5, 490)
        lblSelect.Name = "lblSelect"
        lblSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSelect.Size = New System.Drawing.Size(700, 14)
        lblSelect.TabIndex = 1927
        lblSelect.Text = "Select a recipient from the lists on the left."
        lblSelect.TextAlign = System.Drawing.ContentAlignment.TopCenter
        lblSelect.Visible = False
        ' 
        ' lblEfileMsg
        ' 
        lblEfileMsg.BackColor = System.Drawing.SystemColors.Control
        lblEfileMsg.Cursor = System.Windows.Forms.Cursors.Default
        lblEfileMsg.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold)
        lblEfileMsg.Location = New System.Drawing.Point(5, 508)
        lblEfileMsg.Name = "lblEfileMsg"
        lblEfileMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblEfileMsg.Size = New System.Drawing.Size(700, 30)
        lblEfileMsg.TabIndex = 1928
        lblEfileMsg.Text = "This form can be e-filed through the software by clicking E-file in the menu bar "
        lblEfileMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' cboAmount
        ' 
        cboAmount.FormattingEnabled = True
        cboAmount.Location = New System.Drawing.Point(560, 320)
        cboAmount.Name = "cboAmount"
        cboAmount.Size = New System.Drawing.Size(121, 21)
        cboAmount.TabIndex = 1911
        cboAmount.TabStop = False
        cboAmount.Visible = False
        ' 
        ' txtForeign
        ' 
        txtForeign.AcceptsReturn = True
        txtForeign.BackColor = System.Drawing.Color.White
        txtForeign.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtForeign.Cursor = System.Windows.Forms.Cursors.IBeam
        txtForeign.Font = New System.Drawing.Font("Courier New", 9F)
        txtForeign.ForeColor = System.Drawing.SystemColors.WindowText
        txtForeign.Location = New System.Drawing.Point(560, 345)
        txtForeign.MaxLength = 0
        txtForeign.Name = "txtForeign"
        txtForeign.ReadOnly = True
        txtForeign.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtForeign.Size = New System.Drawing.Size(110, 14)
        txtForeign.TabIndex = 1912
        txtForeign.TabStop = False
        txtForeign.Visible = False
        ' 
        ' txtPossession
        ' 
        txtPossession.AcceptsReturn = True
        txtPossession.BackColor = System.Drawing.Color.White
        txtPossession.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPossession.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPossession.Font = New System.Drawing.Font("Courier New", 9F)
        txtPossession.ForeColor = System.Drawing.SystemColors.WindowText
        txtPossession.Location = New System.Drawing.Point(560, 362)
        txtPossession.MaxLength = 0
        txtPossession.Name = "txtPossession"
        txtPossession.ReadOnly = True
        txtPossession.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPossession.Size = New System.Drawing.Size(110, 14)
        txtPossession.TabIndex = 1913
        txtPossession.TabStop = False
        txtPossession.Visible = False
        ' 
        ' Timer1
        ' 
        Timer1.Interval = 1000
        ' 
        ' IrsForm1099miscUC
        ' 
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        AutoSize = True
        AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = System.Drawing.Color.Silver
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Label15)
        Controls.Add(Label28)
        Controls.Add(Panel2)
        Controls.Add(Panel1)
        Controls.Add(Panel24)
        Controls.Add(Panel7)
        Controls.Add(Panel8)
        Controls.Add(Panel11)
        Controls.Add(Panel9)
        Controls.Add(Panel10)
        Controls.Add(Panel12)
        Controls.Add(Panel13)
        Controls.Add(Panel5)
        Controls.Add(Panel14)
        Controls.Add(Panel15)
        Controls.Add(Panel16)
        Controls.Add(Panel18)
        Controls.Add(Panel19)
        Controls.Add(Panel17)
        Controls.Add(Panel20)
        Controls.Add(Panel21)
        Controls.Add(Panel6)
        Controls.Add(Panel22)
        Controls.Add(Panel23)
        Controls.Add(Panel3)
        Controls.Add(Panel4)
        Controls.Add(PnlVertical1)
        Controls.Add(PnlVertical2)
        Controls.Add(PnlVertical3)
        Controls.Add(Label6)
        Controls.Add(Label45)
        Controls.Add(lblInstruction)
        Controls.Add(lblTaxCount)
        Controls.Add(lblSSNMessage)
        Controls.Add(lblRecordUpdated)
        Controls.Add(lblSelect)
        Controls.Add(lblEfileMsg)
        Controls.Add(cboAmount)
        Controls.Add(txtForeign)
        Controls.Add(txtPossession)
        Name = "IrsForm1099miscUC"
        Size = New System.Drawing.Size(712, 540)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel23.ResumeLayout(False)
        Panel23.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        PnlVertical1.ResumeLayout(False)
        PnlVertical1.PerformLayout()
        PnlVertical2.ResumeLayout(False)
        PnlVertical2.PerformLayout()
        PnlVertical3.ResumeLayout(False)
        PnlVertical3.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub


    Friend WithEvents chkIsCorrected As CheckBox

    Friend WithEvents chkIsVoid As CheckBox

    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox

    Friend WithEvents chkIsFatcaFilingRequirement As CheckBox

    Friend WithEvents chkHasPayerMadeDirectSalesGt5000 As CheckBox

    Public WithEvents txtPossession As TextBox

    Public WithEvents txtForeign As TextBox

    Public WithEvents txtRecipientNameMiddleInitial As TextBox

    Public WithEvents txtRecipientNameLast As TextBox

    Public WithEvents txtRecipientNameFirst As TextBox

    Public WithEvents txtRecipientNameSuffix As TextBox

    Public WithEvents txtSection409AIncome As TextBox

    Public WithEvents Timer1 As Timer

    Public WithEvents txtSection409ADeferrals As TextBox

    Public WithEvents cboAmount As ComboBox

    Public WithEvents txtStateIncome2 As TextBox

    Public WithEvents txtStateIncome1 As TextBox

    Public WithEvents txtStateId2 As TextBox

    Public WithEvents txtStateCode2 As TextBox

    Public WithEvents txtPmtGrossProceedsToAttorney As TextBox

    Public WithEvents txtPmtExcessGoldenParachute As TextBox

    Public WithEvents txtStateTaxWithheld1 As TextBox

    Public WithEvents txtStateId1 As TextBox

    Public WithEvents txtFilerEntityName1 As TextBox

    Public WithEvents txtFilerAddressLine1 As TextBox

    Public WithEvents txtFilerAddressLine2 As TextBox

    Public WithEvents txtFilerAddressCityStateZip As TextBox

    Public WithEvents txtFilerPhone As TextBox

    Public WithEvents txtFilerFederalTaxId As TextBox

    Public WithEvents txtRecipientTaxId As TextBox

    Public WithEvents txtRecipientAddressLine1 As TextBox

    Public WithEvents txtRecipientAddressLine2 As TextBox

    Public WithEvents txtRecipientAddressCityStateCountryPostalCode As TextBox

    Public WithEvents txtAccountNumber As TextBox

    Public WithEvents txtRoyalties As TextBox

    Public WithEvents txtPmtMedicalAndHealthCare As TextBox

    Public WithEvents txtFederalTaxWithheld As TextBox

    Public WithEvents txtStateTaxWithheld2 As TextBox

    Public WithEvents txtFishingBoatProceeds As TextBox

    Public WithEvents txtNonEmployeeCompensation As TextBox

    Public WithEvents txtPmtSubstituteInLieuOfDivOrInt As TextBox

    Public WithEvents txtCropInsuranceProceeds As TextBox

    Public WithEvents txtStateCode1 As TextBox

    Public WithEvents lblEfileMsg As Label

    Public WithEvents lblInstruction As Label

    Public WithEvents lblRecordUpdated As Label

    Public WithEvents lblSSNMessage As Label

    Public WithEvents lblSelect As Label

    Public WithEvents lblTaxCount As Label

    Public WithEvents Label42 As Label

    Public WithEvents Label41 As Label
End Class
