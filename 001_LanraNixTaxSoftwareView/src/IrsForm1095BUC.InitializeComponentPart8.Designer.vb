Partial Class IrsForm1095BUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        TabPage3.Controls.Add(Panel320)
        TabPage3.Controls.Add(Panel321)
        TabPage3.Controls.Add(Panel322)
        TabPage3.Controls.Add(Panel323)
        TabPage3.Controls.Add(Panel324)
        TabPage3.Controls.Add(Panel326)
        TabPage3.Controls.Add(Panel327)
        TabPage3.Controls.Add(Panel328)
        TabPage3.Controls.Add(Panel329)
        TabPage3.Controls.Add(Panel330)
        TabPage3.Controls.Add(Panel331)
        TabPage3.Controls.Add(Panel332)
        TabPage3.Controls.Add(Panel333)
        TabPage3.Controls.Add(Panel334)
        TabPage3.Controls.Add(Panel335)
        TabPage3.Controls.Add(Panel336)
        TabPage3.Controls.Add(Panel337)
        TabPage3.Controls.Add(Panel338)
        TabPage3.Controls.Add(Panel339)
        TabPage3.Controls.Add(Panel340)
        TabPage3.Controls.Add(Panel342)
        TabPage3.Controls.Add(Panel343)
        TabPage3.Controls.Add(Panel344)
        TabPage3.Controls.Add(Panel345)
        TabPage3.Controls.Add(Panel346)
        TabPage3.Controls.Add(Panel347)
        TabPage3.Controls.Add(Panel348)
        TabPage3.Controls.Add(Panel349)
        TabPage3.Controls.Add(Panel350)
        TabPage3.Controls.Add(Panel351)
        TabPage3.Controls.Add(Panel352)
        TabPage3.Controls.Add(Panel353)
        TabPage3.Controls.Add(Panel354)
        TabPage3.Controls.Add(Panel355)
        TabPage3.Controls.Add(Panel356)
        TabPage3.Controls.Add(Panel358)
        TabPage3.Controls.Add(Panel359)
        TabPage3.Controls.Add(Panel360)
        TabPage3.Controls.Add(Panel361)
        TabPage3.Controls.Add(Panel362)
        TabPage3.Controls.Add(Panel363)
        TabPage3.Controls.Add(Panel364)
        TabPage3.Controls.Add(Panel365)
        TabPage3.Controls.Add(Panel366)
        TabPage3.Controls.Add(Panel367)
        TabPage3.Controls.Add(Panel368)
        TabPage3.Controls.Add(Panel369)
        TabPage3.Controls.Add(Panel370)
        TabPage3.Controls.Add(Panel371)
        TabPage3.Controls.Add(Panel375)
        TabPage3.Controls.Add(Panel376)
        TabPage3.Controls.Add(Panel52)
        TabPage3.Controls.Add(Panel53)
        TabPage3.Controls.Add(Panel54)
        TabPage3.Controls.Add(Panel55)
        TabPage3.Controls.Add(Panel56)
        TabPage3.Controls.Add(Panel57)
        TabPage3.Controls.Add(Panel58)
        TabPage3.Controls.Add(Panel59)
        TabPage3.Controls.Add(Panel60)
        TabPage3.Controls.Add(Panel61)
        TabPage3.Controls.Add(Panel62)
        TabPage3.Controls.Add(Panel63)
        TabPage3.Controls.Add(Panel65)
        TabPage3.Controls.Add(Panel66)
        TabPage3.Controls.Add(Panel67)
        TabPage3.Controls.Add(Panel68)
        TabPage3.Controls.Add(Panel69)
        TabPage3.Controls.Add(Panel70)
        TabPage3.Controls.Add(Panel71)
        TabPage3.Controls.Add(Panel72)
        TabPage3.Controls.Add(Panel73)
        TabPage3.Controls.Add(Panel74)
        TabPage3.Controls.Add(Panel75)
        TabPage3.Controls.Add(Panel76)
        TabPage3.Controls.Add(Panel77)
        TabPage3.Controls.Add(Panel78)
        TabPage3.Controls.Add(Panel79)
        TabPage3.Controls.Add(Panel81)
        TabPage3.Controls.Add(Panel82)
        TabPage3.Controls.Add(Panel83)
        TabPage3.Controls.Add(Panel85)
        TabPage3.Controls.Add(Panel86)
        TabPage3.Controls.Add(Panel87)
        TabPage3.Controls.Add(Panel88)
        TabPage3.Controls.Add(Panel89)
        TabPage3.Controls.Add(Panel90)
        TabPage3.Controls.Add(Panel206)
        TabPage3.Controls.Add(Panel207)
        TabPage3.Controls.Add(Panel208)
        TabPage3.Controls.Add(Panel209)
        TabPage3.Controls.Add(Panel210)
        TabPage3.Controls.Add(Panel211)
        TabPage3.Controls.Add(Panel213)
        TabPage3.Controls.Add(Panel214)
        TabPage3.Controls.Add(Panel215)
        TabPage3.Controls.Add(Panel216)
        TabPage3.Controls.Add(Panel217)
        TabPage3.Controls.Add(Panel218)
        TabPage3.Controls.Add(Panel219)
        TabPage3.Controls.Add(Panel220)
        TabPage3.Controls.Add(Panel221)
        TabPage3.Controls.Add(Panel222)
        TabPage3.Controls.Add(Panel223)
        TabPage3.Controls.Add(Panel224)
        TabPage3.Controls.Add(Panel225)
        TabPage3.Controls.Add(Panel226)
        TabPage3.Controls.Add(Panel227)
        TabPage3.Controls.Add(Panel229)
        TabPage3.Controls.Add(Panel230)
        TabPage3.Controls.Add(Panel231)
        TabPage3.Controls.Add(Panel232)
        TabPage3.Controls.Add(Panel233)
        TabPage3.Controls.Add(Panel234)
        TabPage3.Controls.Add(Panel235)
        TabPage3.Controls.Add(Panel236)
        TabPage3.Controls.Add(Panel237)
        TabPage3.Controls.Add(Panel238)
        TabPage3.Controls.Add(Panel239)
        TabPage3.Controls.Add(Panel240)
        TabPage3.Controls.Add(Panel241)
        TabPage3.Controls.Add(Panel242)
        TabPage3.Controls.Add(Panel243)
        TabPage3.Controls.Add(Panel245)
        TabPage3.Controls.Add(Panel246)
        TabPage3.Controls.Add(Panel247)
        TabPage3.Controls.Add(Panel248)
        TabPage3.Controls.Add(Panel249)
        TabPage3.Controls.Add(Panel250)
        TabPage3.Controls.Add(Panel251)
        TabPage3.Controls.Add(Panel252)
        TabPage3.Controls.Add(Panel253)
        TabPage3.Controls.Add(Panel254)
        TabPage3.Controls.Add(Panel255)
        TabPage3.Controls.Add(Panel256)
        TabPage3.Controls.Add(Panel257)
        TabPage3.Controls.Add(Panel258)
        TabPage3.Controls.Add(Panel259)
        TabPage3.Controls.Add(Panel261)
        TabPage3.Controls.Add(Panel262)
        TabPage3.Controls.Add(Panel263)
        TabPage3.Controls.Add(Panel264)
        TabPage3.Controls.Add(Panel266)
        TabPage3.Controls.Add(Panel267)
        TabPage3.Controls.Add(Panel268)
        TabPage3.Controls.Add(Panel269)
        TabPage3.Controls.Add(Panel272)
        TabPage3.Controls.Add(Panel274)
        TabPage3.Controls.Add(Panel276)
        TabPage3.Controls.Add(Panel277)
        TabPage3.Controls.Add(Panel278)
        TabPage3.Controls.Add(Panel279)
        TabPage3.Controls.Add(Panel280)
        TabPage3.Controls.Add(Panel265)
        TabPage3.Controls.Add(Panel273)
        TabPage3.Controls.Add(Panel244)
        TabPage3.Controls.Add(Panel228)
        TabPage3.Controls.Add(Panel212)
        TabPage3.Controls.Add(Panel80)
        TabPage3.Controls.Add(Panel64)
        TabPage3.Controls.Add(Panel357)
        TabPage3.Controls.Add(Panel341)
        TabPage3.Controls.Add(Panel325)
        TabPage3.Controls.Add(Panel309)
        TabPage3.Controls.Add(Panel293)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New System.Windows.Forms.Padding(3)
        TabPage3.Size = New System.Drawing.Size(755, 391)
        TabPage3.TabIndex = 2
        TabPage3.Text = "                      Part IV  (Continued)                  "
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Label93.ForeColor = System.Drawing.Color.Black
        Label93.Location = New System.Drawing.Point(6, 5)
        Label93.Name = "Label93"
        Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label93.Size = New System.Drawing.Size(285, 15)
        Label93.TabIndex = 2313
        Label93.Text = "Part IV: Covered Individuals — Continuation Sheet"
        '
        'Panel281
        '
        Panel281.BackColor = System.Drawing.Color.Transparent
        Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel281.Controls.Add(chkIs34Nov)
        Panel281.Location = New System.Drawing.Point(685, 362)
        Panel281.Name = "Panel281"
        Panel281.Size = New System.Drawing.Size(33, 26)
        Panel281.TabIndex = 292
        Panel281.TabStop = True
        '
        'chkIs34Nov
        '
        chkIs34Nov.AutoSize = True
        chkIs34Nov.Enabled = False
        chkIs34Nov.Location = New System.Drawing.Point(10, 5)
        chkIs34Nov.Name = "chkIs34Nov"
        chkIs34Nov.Size = New System.Drawing.Size(15, 14)
        chkIs34Nov.TabIndex = 483
        chkIs34Nov.TabStop = False
        chkIs34Nov.UseVisualStyleBackColor = True
        '
        'Panel282
        '
        Panel282.BackColor = System.Drawing.Color.Transparent
        Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel282.Controls.Add(chkIs34Oct)
        Panel282.Location = New System.Drawing.Point(654, 362)
        Panel282.Name = "Panel282"
        Panel282.Size = New System.Drawing.Size(33, 26)
        Panel282.TabIndex = 291
        Panel282.TabStop = True
        '
        'chkIs34Oct
        '
        chkIs34Oct.AutoSize = True
        chkIs34Oct.Enabled = False
        chkIs34Oct.Location = New System.Drawing.Point(10, 5)
        chkIs34Oct.Name = "chkIs34Oct"
        chkIs34Oct.Size = New System.Drawing.Size(15, 14)
        chkIs34Oct.TabIndex = 483
        chkIs34Oct.TabStop = False
        chkIs34Oct.UseVisualStyleBackColor = True
        '
        'Panel283
        '
        Panel283.BackColor = System.Drawing.Color.Transparent
        Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel283.Controls.Add(chkIs34Sep)
        Panel283.Location = New System.Drawing.Point(622, 362)
        Panel283.Name = "Panel283"
        Panel283.Size = New System.Drawing.Size(33, 26)
        Panel283.TabIndex = 290
        Panel283.TabStop = True
        '
        'chkIs34Sep
        '
        chkIs34Sep.AutoSize = True
        chkIs34Sep.Enabled = False
        chkIs34Sep.Location = New System.Drawing.Point(10, 5)
        chkIs34Sep.Name = "chkIs34Sep"
        chkIs34Sep.Size = New System.Drawing.Size(15, 14)
        chkIs34Sep.TabIndex = 483
        chkIs34Sep.TabStop = False
        chkIs34Sep.UseVisualStyleBackColor = True
        '
        'Panel284
        '
        Panel284.BackColor = System.Drawing.Color.Transparent
        Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel284.Controls.Add(chkIs34Aug)
        Panel284.Location = New System.Drawing.Point(591, 362)
        Panel284.Name = "Panel284"
        Panel284.Size = New System.Drawing.Size(33, 26)
        Panel284.TabIndex = 289
        Panel284.TabStop = True
        '
        'chkIs34Aug
        '
        chkIs34Aug.AutoSize = True
        chkIs34Aug.Enabled = False
        chkIs34Aug.Location = New System.Drawing.Point(10, 5)
        chkIs34Aug.Name = "chkIs34Aug"
        chkIs34Aug.Size = New System.Drawing.Size(15, 14)
        chkIs34Aug.TabIndex = 483
        chkIs34Aug.TabStop = False
        chkIs34Aug.UseVisualStyleBackColor = True
        '
        'Panel285
        '
        Panel285.BackColor = System.Drawing.Color.Transparent
        Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel285.Controls.Add(chkIs34Dec)
        Panel285.Location = New System.Drawing.Point(716, 362)
        Panel285.Name = "Panel285"
        Panel285.Size = New System.Drawing.Size(33, 26)
        Panel285.TabIndex = 293
        Panel285.TabStop = True
        '
        'chkIs34Dec
        '
        chkIs34Dec.AutoSize = True
        chkIs34Dec.Enabled = False
        chkIs34Dec.Location = New System.Drawing.Point(10, 5)
        chkIs34Dec.Name = "chkIs34Dec"
        chkIs34Dec.Size = New System.Drawing.Size(15, 14)
        chkIs34Dec.TabIndex = 483
        chkIs34Dec.TabStop = False
        chkIs34Dec.UseVisualStyleBackColor = True
        '
        'Panel286
        '
        Panel286.BackColor = System.Drawing.Color.Transparent
        Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel286.Controls.Add(chkIs34July)
        Panel286.Location = New System.Drawing.Point(560, 362)
        Panel286.Name = "Panel286"
        Panel286.Size = New System.Drawing.Size(33, 26)
        Panel286.TabIndex = 288
        Panel286.TabStop = True
        '
        'chkIs34July
        '
        chkIs34July.AutoSize = True
        chkIs34July.Enabled = False
        chkIs34July.Location = New System.Drawing.Point(10, 5)
        chkIs34July.Name = "chkIs34July"
        chkIs34July.Size = New System.Drawing.Size(15, 14)
        chkIs34July.TabIndex = 483
        chkIs34July.TabStop = False
        chkIs34July.UseVisualStyleBackColor = True
        '
        'Panel287
        '
        Panel287.BackColor = System.Drawing.Color.Transparent
        Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel287.Controls.Add(chkIs34May)
        Panel287.Location = New System.Drawing.Point(498, 362)
        Panel287.Name = "Panel287"
        Panel287.Size = New System.Drawing.Size(33, 26)
        Panel287.TabIndex = 286
        Panel287.TabStop = True
        '
        'chkIs34May
        '
        chkIs34May.AutoSize = True
        chkIs34May.Enabled = False
        chkIs34May.Location = New System.Drawing.Point(10, 5)
        chkIs34May.Name = "chkIs34May"
        chkIs34May.Size = New System.Drawing.Size(15, 14)
        chkIs34May.TabIndex = 483
        chkIs34May.TabStop = False
        chkIs34May.UseVisualStyleBackColor = True
        '
        'Panel288
        '
        Panel288.BackColor = System.Drawing.Color.Transparent
        Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel288.Controls.Add(chkIs34April)
        Panel288.Location = New System.Drawing.Point(466, 362)
        Panel288.Name = "Panel288"
        Panel288.Size = New System.Drawing.Size(33, 26)
        Panel288.TabIndex = 285
        Panel288.TabStop = True
        '
        'chkIs34April
        '
        chkIs34April.AutoSize = True
        chkIs34April.Enabled = False
        chkIs34April.Location = New System.Drawing.Point(10, 5)
        chkIs34April.Name = "chkIs34April"
        chkIs34April.Size = New System.Drawing.Size(15, 14)
        chkIs34April.TabIndex = 483
        chkIs34April.TabStop = False
        chkIs34April.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Panel289.BackColor = System.Drawing.Color.Transparent
        Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel289.Controls.Add(chkIs34Mar)
        Panel289.Location = New System.Drawing.Point(435, 362)
        Panel289.Name = "Panel289"
        Panel289.Size = New System.Drawing.Size(33, 26)
        Panel289.TabIndex = 284
        Panel289.TabStop = True
        '
        'chkIs34Mar
        '
        chkIs34Mar.AutoSize = True
        chkIs34Mar.Enabled = False
        chkIs34Mar.Location = New System.Drawing.Point(10, 5)
        chkIs34Mar.Name = "chkIs34Mar"
        chkIs34Mar.Size = New System.Drawing.Size(15, 14)
        chkIs34Mar.TabIndex = 483
        chkIs34Mar.TabStop = False
        chkIs34Mar.UseVisualStyleBackColor = True
        '
        'Panel290
        '
        Panel290.BackColor = System.Drawing.Color.Transparent
        Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel290.Controls.Add(chkIs34Feb)
        Panel290.Location = New System.Drawing.Point(403, 362)
        Panel290.Name = "Panel290"
        Panel290.Size = New System.Drawing.Size(33, 26)
        Panel290.TabIndex = 283
        Panel290.TabStop = True
        '
        'chkIs34Feb
        '
        chkIs34Feb.AutoSize = True
        chkIs34Feb.Enabled = False
        chkIs34Feb.Location = New System.Drawing.Point(10, 5)
        chkIs34Feb.Name = "chkIs34Feb"
        chkIs34Feb.Size = New System.Drawing.Size(15, 14)
        chkIs34Feb.TabIndex = 483
        chkIs34Feb.TabStop = False
        chkIs34Feb.UseVisualStyleBackColor = True
        '
        'Panel291
        '
        Panel291.BackColor = System.Drawing.Color.Transparent
        Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel291.Controls.Add(chkIs34June)
        Panel291.Location = New System.Drawing.Point(529, 362)
        Panel291.Name = "Panel291"
        Panel291.Size = New System.Drawing.Size(33, 26)
        Panel291.TabIndex = 287
        Panel291.TabStop = True
        '
        'chkIs34June
        '
        chkIs34June.AutoSize = True
        chkIs34June.Enabled = False
        chkIs34June.Location = New System.Drawing.Point(10, 5)
        chkIs34June.Name = "chkIs34June"
        chkIs34June.Size = New System.Drawing.Size(15, 14)
        chkIs34June.TabIndex = 483
        chkIs34June.TabStop = False
        chkIs34June.UseVisualStyleBackColor = True
        '
        'Panel292
        '
        Panel292.BackColor = System.Drawing.Color.Transparent
        Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel292.Controls.Add(chkIs34Jan)
        Panel292.Location = New System.Drawing.Point(371, 362)
        Panel292.Name = "Panel292"
        Panel292.Size = New System.Drawing.Size(33, 26)
        Panel292.TabIndex = 282
        Panel292.TabStop = True
        '
        'chkIs34Jan
        '
        chkIs34Jan.AutoSize = True
        chkIs34Jan.Enabled = False
        chkIs34Jan.Location = New System.Drawing.Point(10, 5)
        chkIs34Jan.Name = "chkIs34Jan"
        chkIs34Jan.Size = New System.Drawing.Size(15, 14)
        chkIs34Jan.TabIndex = 483
        chkIs34Jan.TabStop = False
        chkIs34Jan.UseVisualStyleBackColor = True
        '
        'Panel294
        '
        Panel294.BackColor = System.Drawing.Color.Transparent
        Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel294.Controls.Add(DtpL34_Dob)
        Panel294.Location = New System.Drawing.Point(258, 362)
        Panel294.Name = "Panel294"
        Panel294.Size = New System.Drawing.Size(71, 26)
        Panel294.TabIndex = 280
        Panel294.TabStop = True
        '
        'DtpL34_Dob
        '
        DtpL34_Dob.AcceptsReturn = True
        DtpL34_Dob.BackColor = System.Drawing.Color.White
        DtpL34_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL34_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL34_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL34_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL34_Dob.Location = New System.Drawing.Point(2, 5)
        DtpL34_Dob.MaxLength = 10
        DtpL34_Dob.Name = "DtpL34_Dob"
        DtpL34_Dob.ReadOnly = True
        DtpL34_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL34_Dob.Size = New System.Drawing.Size(65, 13)
        DtpL34_Dob.TabIndex = 69
        DtpL34_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel295
        '
        Panel295.BackColor = System.Drawing.Color.Transparent
        Panel295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel295.Controls.Add(txtL34_TIN)
        Panel295.Location = New System.Drawing.Point(189, 362)
        Panel295.Name = "Panel295"
        Panel295.Size = New System.Drawing.Size(71, 26)
        Panel295.TabIndex = 279
        Panel295.TabStop = True
        '
        'txtL34_TIN
        '
        txtL34_TIN.AcceptsReturn = True
        txtL34_TIN.BackColor = System.Drawing.Color.White
        txtL34_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL34_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL34_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL34_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL34_TIN.Location = New System.Drawing.Point(1, 5)
        txtL34_TIN.MaxLength = 11
        txtL34_TIN.Name = "txtL34_TIN"
        txtL34_TIN.ReadOnly = True
        txtL34_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL34_TIN.Size = New System.Drawing.Size(66, 13)
        txtL34_TIN.TabIndex = 68
        '
        'Panel296
        '
        Panel296.BackColor = System.Drawing.Color.Transparent
        Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel296.Controls.Add(txtL34_Name)
        Panel296.Controls.Add(Label94)
        Panel296.Location = New System.Drawing.Point(5, 362)
        Panel296.Name = "Panel296"
        Panel296.Size = New System.Drawing.Size(185, 26)
        Panel296.TabIndex = 278
        Panel296.TabStop = True
        '
        'txtL34_Name
        '
        txtL34_Name.BackColor = System.Drawing.Color.White
        txtL34_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL34_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL34_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL34_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL34_Name.Location = New System.Drawing.Point(17, 5)
        txtL34_Name.MaxLength = 47
        txtL34_Name.Name = "txtL34_Name"
        txtL34_Name.ReadOnly = True
        txtL34_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL34_Name.Size = New System.Drawing.Size(164, 13)
        txtL34_Name.TabIndex = 67
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.BackColor = System.Drawing.Color.Transparent
        Label94.Cursor = System.Windows.Forms.Cursors.Default
        Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.ForeColor = System.Drawing.SystemColors.WindowText
        Label94.Location = New System.Drawing.Point(0, 4)
        Label94.Name = "Label94"
        Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label94.Size = New System.Drawing.Size(19, 14)
        Label94.TabIndex = 476
        Label94.Text = "40"
        '
        'Panel297
        '
        Panel297.BackColor = System.Drawing.Color.Transparent
        Panel297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel297.Controls.Add(chkIs33Nov)
        Panel297.Location = New System.Drawing.Point(685, 337)
        Panel297.Name = "Panel297"
        Panel297.Size = New System.Drawing.Size(33, 26)
        Panel297.TabIndex = 276
        Panel297.TabStop = True
        '
        'chkIs33Nov
        '
        chkIs33Nov.AutoSize = True
        chkIs33Nov.Enabled = False
        chkIs33Nov.Location = New System.Drawing.Point(10, 5)
        chkIs33Nov.Name = "chkIs33Nov"
        chkIs33Nov.Size = New System.Drawing.Size(15, 14)
        chkIs33Nov.TabIndex = 483
        chkIs33Nov.TabStop = False
        chkIs33Nov.UseVisualStyleBackColor = True
        '
        'Panel298
        '
        Panel298.BackColor = System.Drawing.Color.Transparent
        Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel298.Controls.Add(chkIs33Oct)
        Panel298.Location = New System.Drawing.Point(654, 337)
        Panel298.Name = "Panel298"
        Panel298.Size = New System.Drawing.Size(33, 26)
        Panel298.TabIndex = 275
        Panel298.TabStop = True
        '
        'chkIs33Oct
        '
        chkIs33Oct.AutoSize = True
        chkIs33Oct.Enabled = False
        chkIs33Oct.Location = New System.Drawing.Point(10, 5)
        chkIs33Oct.Name = "chkIs33Oct"
        chkIs33Oct.Size = New System.Drawing.Size(15, 14)
        chkIs33Oct.TabIndex = 483
        chkIs33Oct.TabStop = False
        chkIs33Oct.UseVisualStyleBackColor = True
        '
        'Panel299
        '
        Panel299.BackColor = System.Drawing.Color.Transparent
        Panel299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel299.Controls.Add(chkIs33Sep)
        Panel299.Location = New System.Drawing.Point(622, 337)
        Panel299.Name = "Panel299"
        Panel299.Size = New System.Drawing.Size(33, 26)
        Panel299.TabIndex = 274
        Panel299.TabStop = True
        '
        'chkIs33Sep
        '
        chkIs33Sep.AutoSize = True
        chkIs33Sep.Enabled = False
        chkIs33Sep.Location = New System.Drawing.Point(10, 5)
        chkIs33Sep.Name = "chkIs33Sep"
        chkIs33Sep.Size = New System.Drawing.Size(15, 14)
        chkIs33Sep.TabIndex = 483
        chkIs33Sep.TabStop = False
        chkIs33Sep.UseVisualStyleBackColor = True
        '
        'Panel300
        '
        Panel300.BackColor = System.Drawing.Color.Transparent
        Panel300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel300.Controls.Add(chkIs33Aug)
        Panel300.Location = New System.Drawing.Point(591, 337)
        Panel300.Name = "Panel300"
        Panel300.Size = New System.Drawing.Size(33, 26)
        Panel300.TabIndex = 273
        Panel300.TabStop = True
        '
        'chkIs33Aug
        '
        chkIs33Aug.AutoSize = True
        chkIs33Aug.Enabled = False
        chkIs33Aug.Location = New System.Drawing.Point(10, 5)
        chkIs33Aug.Name = "chkIs33Aug"
        chkIs33Aug.Size = New System.Drawing.Size(15, 14)
        chkIs33Aug.TabIndex = 483
        chkIs33Aug.TabStop = False
        chkIs33Aug.UseVisualStyleBackColor = True
        '
        'Panel301
        '
        Panel301.BackColor = System.Drawing.Color.Transparent
        Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel301.Controls.Add(chkIs33Dec)
        Panel301.Location = New System.Drawing.Point(716, 337)
        Panel301.Name = "Panel301"
        Panel301.Size = New System.Drawing.Size(33, 26)
        Panel301.TabIndex = 277
        Panel301.TabStop = True
        '
        'chkIs33Dec
        '
        chkIs33Dec.AutoSize = True
        chkIs33Dec.Enabled = False
        chkIs33Dec.Location = New System.Drawing.Point(10, 5)
        chkIs33Dec.Name = "chkIs33Dec"
        chkIs33Dec.Size = New System.Drawing.Size(15, 14)
        chkIs33Dec.TabIndex = 483
        chkIs33Dec.TabStop = False
        chkIs33Dec.UseVisualStyleBackColor = True
        '
        'Panel302
        '
        Panel302.BackColor = System.Drawing.Color.Transparent
        Panel302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel302.Controls.Add(chkIs33July)
        Panel302.Location = New System.Drawing.Point(560, 337)
        Panel302.Name = "Panel302"
        Panel302.Size = New System.Drawing.Size(33, 26)
        Panel302.TabIndex = 272
        Panel302.TabStop = True
        '
        'chkIs33July
        '
        chkIs33July.AutoSize = True
        chkIs33July.Enabled = False
        chkIs33July.Location = New System.Drawing.Point(10, 5)
        chkIs33July.Name = "chkIs33July"
        chkIs33July.Size = New System.Drawing.Size(15, 14)
        chkIs33July.TabIndex = 483
        chkIs33July.TabStop = False
        chkIs33July.UseVisualStyleBackColor = True
        '
        'Panel303
        '
        Panel303.BackColor = System.Drawing.Color.Transparent
        Panel303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel303.Controls.Add(chkIs33May)
        Panel303.Location = New System.Drawing.Point(498, 337)
        Panel303.Name = "Panel303"
        Panel303.Size = New System.Drawing.Size(33, 26)
        Panel303.TabIndex = 270
        Panel303.TabStop = True
        '
        'chkIs33May
        '
        chkIs33May.AutoSize = True
        chkIs33May.Enabled = False
        chkIs33May.Location = New System.Drawing.Point(10, 5)
        chkIs33May.Name = "chkIs33May"
        chkIs33May.Size = New System.Drawing.Size(15, 14)
        chkIs33May.TabIndex = 483
        chkIs33May.TabStop = False
        chkIs33May.UseVisualStyleBackColor = True
        '
        'Panel304
        '
        Panel304.BackColor = System.Drawing.Color.Transparent
        Panel304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel304.Controls.Add(chkIs33April)
        Panel304.Location = New System.Drawing.Point(466, 337)
        Panel304.Name = "Panel304"
        Panel304.Size = New System.Drawing.Size(33, 26)
        Panel304.TabIndex = 269
        Panel304.TabStop = True
        '
        'chkIs33April
        '
        chkIs33April.AutoSize = True
        chkIs33April.Enabled = False
        chkIs33April.Location = New System.Drawing.Point(10, 5)
        chkIs33April.Name = "chkIs33April"
        chkIs33April.Size = New System.Drawing.Size(15, 14)
        chkIs33April.TabIndex = 483
        chkIs33April.TabStop = False
        chkIs33April.UseVisualStyleBackColor = True
        '
        'Panel305
        '
        Panel305.BackColor = System.Drawing.Color.Transparent
        Panel305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel305.Controls.Add(chkIs33Mar)
        Panel305.Location = New System.Drawing.Point(435, 337)
        Panel305.Name = "Panel305"
        Panel305.Size = New System.Drawing.Size(33, 26)
        Panel305.TabIndex = 268
        Panel305.TabStop = True
        '
        'chkIs33Mar
        '
        chkIs33Mar.AutoSize = True
        chkIs33Mar.Enabled = False
        chkIs33Mar.Location = New System.Drawing.Point(10, 5)
        chkIs33Mar.Name = "chkIs33Mar"
        chkIs33Mar.Size = New System.Drawing.Size(15, 14)
        chkIs33Mar.TabIndex = 483
        chkIs33Mar.TabStop = False
        chkIs33Mar.UseVisualStyleBackColor = True
        '
        'Panel306
        '
        Panel306.BackColor = System.Drawing.Color.Transparent
        Panel306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel306.Controls.Add(chkIs33Feb)
        Panel306.Location = New System.Drawing.Point(403, 337)
        Panel306.Name = "Panel306"
        Panel306.Size = New System.Drawing.Size(33, 26)
        Panel306.TabIndex = 267
        Panel306.TabStop = True
        '
        'chkIs33Feb
        '
        chkIs33Feb.AutoSize = True
        chkIs33Feb.Enabled = False
        chkIs33Feb.Location = New System.Drawing.Point(10, 5)
        chkIs33Feb.Name = "chkIs33Feb"
        chkIs33Feb.Size = New System.Drawing.Size(15, 14)
        chkIs33Feb.TabIndex = 483
        chkIs33Feb.TabStop = False
        chkIs33Feb.UseVisualStyleBackColor = True
        '
        'Panel307
        '
        Panel307.BackColor = System.Drawing.Color.Transparent
        Panel307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel307.Controls.Add(chkIs33June)
        Panel307.Location = New System.Drawing.Point(529, 337)
        Panel307.Name = "Panel307"
        Panel307.Size = New System.Drawing.Size(33, 26)
        Panel307.TabIndex = 271
        Panel307.TabStop = True
        '
        'chkIs33June
        '
        chkIs33June.AutoSize = True
        chkIs33June.Enabled = False
        chkIs33June.Location = New System.Drawing.Point(10, 5)
        chkIs33June.Name = "chkIs33June"
        chkIs33June.Size = New System.Drawing.Size(15, 14)
        chkIs33June.TabIndex = 483
        chkIs33June.TabStop = False
        chkIs33June.UseVisualStyleBackColor = True
        '
        'Panel308
        '
        Panel308.BackColor = System.Drawing.Color.Transparent
        Panel308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel308.Controls.Add(chkIs33Jan)
        Panel308.Location = New System.Drawing.Point(371, 337)
        Panel308.Name = "Panel308"
        Panel308.Size = New System.Drawing.Size(33, 26)
        Panel308.TabIndex = 266
        Panel308.TabStop = True
        '
        'chkIs33Jan
        '
        chkIs33Jan.AutoSize = True
        chkIs33Jan.Enabled = False
        chkIs33Jan.Location = New System.Drawing.Point(10, 5)
        chkIs33Jan.Name = "chkIs33Jan"
        chkIs33Jan.Size = New System.Drawing.Size(15, 14)
        chkIs33Jan.TabIndex = 483
        chkIs33Jan.TabStop = False
        chkIs33Jan.UseVisualStyleBackColor = True
        '
        'Panel310
        '
        Panel310.BackColor = System.Drawing.Color.Transparent
        Panel310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel310.Controls.Add(DtpL33_Dob)
        Panel310.Location = New System.Drawing.Point(258, 337)
        Panel310.Name = "Panel310"
        Panel310.Size = New System.Drawing.Size(71, 26)
        Panel310.TabIndex = 264
        Panel310.TabStop = True
        '
        'DtpL33_Dob
        '
        DtpL33_Dob.AcceptsReturn = True
        DtpL33_Dob.BackColor = System.Drawing.Color.White
        DtpL33_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL33_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL33_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL33_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL33_Dob.Location = New System.Drawing.Point(2, 5)
        DtpL33_Dob.MaxLength = 10
        DtpL33_Dob.Name = "DtpL33_Dob"
        DtpL33_Dob.ReadOnly = True
        DtpL33_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL33_Dob.Size = New System.Drawing.Size(65, 13)
        DtpL33_Dob.TabIndex = 66
        DtpL33_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel311
        '
        Panel311.BackColor = System.Drawing.Color.Transparent
        Panel311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel311.Controls.Add(txtL33_TIN)
        Panel311.Location = New System.Drawing.Point(189, 337)
        Panel311.Name = "Panel311"
        Panel311.Size = New System.Drawing.Size(71, 26)
        Panel311.TabIndex = 263
        Panel311.TabStop = True
        '
        'txtL33_TIN
        '
        txtL33_TIN.AcceptsReturn = True
        txtL33_TIN.BackColor = System.Drawing.Color.White
        txtL33_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL33_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL33_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL33_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL33_TIN.Location = New System.Drawing.Point(1, 5)
        txtL33_TIN.MaxLength = 11
        txtL33_TIN.Name = "txtL33_TIN"
        txtL33_TIN.ReadOnly = True
        txtL33_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL33_TIN.Size = New System.Drawing.Size(66, 13)
        txtL33_TIN.TabIndex = 65
        '
        'Panel309
        '
        Panel309.BackColor = System.Drawing.Color.Transparent
        Panel309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel309.Controls.Add(chkIs33AllMonths)
        Panel309.Location = New System.Drawing.Point(327, 337)
        Panel309.Name = "Panel309"
        Panel309.Size = New System.Drawing.Size(46, 26)
        Panel309.TabIndex = 265
        Panel309.TabStop = True
        '
        'chkIs33AllMonths
        '
        chkIs33AllMonths.AutoSize = True
        chkIs33AllMonths.Enabled = False
        chkIs33AllMonths.Location = New System.Drawing.Point(16, 5)
        chkIs33AllMonths.Name = "chkIs33AllMonths"
        chkIs33AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs33AllMonths.TabIndex = 482
        chkIs33AllMonths.TabStop = False
        chkIs33AllMonths.UseVisualStyleBackColor = True
        '
        'Panel293
        '
        Panel293.BackColor = System.Drawing.Color.Transparent
        Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel293.Controls.Add(chkIs34AllMonths)
        Panel293.Location = New System.Drawing.Point(327, 362)
        Panel293.Name = "Panel293"
        Panel293.Size = New System.Drawing.Size(46, 26)
        Panel293.TabIndex = 281
        Panel293.TabStop = True
        '
        'chkIs34AllMonths
        '
        chkIs34AllMonths.AutoSize = True
        chkIs34AllMonths.Enabled = False
        chkIs34AllMonths.Location = New System.Drawing.Point(16, 5)
        chkIs34AllMonths.Name = "chkIs34AllMonths"
        chkIs34AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs34AllMonths.TabIndex = 482
        chkIs34AllMonths.TabStop = False
        chkIs34AllMonths.UseVisualStyleBackColor = True
        '
        'chkIsVoid
        '
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Location = New System.Drawing.Point(535, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New System.Drawing.Size(15, 14)
        chkIsVoid.TabIndex = 1858
        chkIsVoid.UseVisualStyleBackColor = True
        '
        'chkIsCorrected
        '
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Location = New System.Drawing.Point(535, 24)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New System.Drawing.Size(15, 14)
        chkIsCorrected.TabIndex = 1859
        chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label4.Location = New System.Drawing.Point(554, 23)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(84, 15)
        Label4.TabIndex = 1856
        Label4.Text = "CORRECTED"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Cursor = System.Windows.Forms.Cursors.Default
        Label36.Font = New System.Drawing.Font("Arial", 9.0!)
        Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label36.Location = New System.Drawing.Point(554, 3)
        Label36.Name = "Label36"
        Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label36.Size = New System.Drawing.Size(35, 15)
        Label36.TabIndex = 1857
        Label36.Text = "VOID"
        '
        'lblFormYear
        '
        lblFormYear.BackColor = System.Drawing.Color.Transparent
        lblFormYear.Cursor = System.Windows.Forms.Cursors.Default
        lblFormYear.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        lblFormYear.Location = New System.Drawing.Point(677, 6)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFormYear.Size = New System.Drawing.Size(90, 32)
        lblFormYear.TabIndex = 1855
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label8.Location = New System.Drawing.Point(128, 3)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(379, 32)
        Label8.TabIndex = 1853
        Label8.Text = "Health Coverage"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label2.Location = New System.Drawing.Point(4, 4)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(110, 30)
        Label2.TabIndex = 1850
        Label2.Text = "1095-B"
        '
        'IrsForm1095BUC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(lblInstruction)
        Me.Controls.Add(TabControl1)
        Me.Controls.Add(chkIsVoid)
        Me.Controls.Add(chkIsCorrected)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label36)
        Me.Controls.Add(lblFormYear)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label2)
        Me.Name = "IrsForm1095BUC"
        Me.Size = New System.Drawing.Size(770, 490)
        Panel190.ResumeLayout(False)
        Panel190.PerformLayout()
        Panel191.ResumeLayout(False)
        Panel191.PerformLayout()
        Panel192.ResumeLayout(False)
        Panel192.PerformLayout()
        Panel193.ResumeLayout(False)
        Panel193.PerformLayout()
        Panel194.ResumeLayout(False)
        Panel194.PerformLayout()
        Panel195.ResumeLayout(False)
        Panel195.PerformLayout()
        Panel196.ResumeLayout(False)
        Panel196.PerformLayout()
        Panel197.ResumeLayout(False)
        Panel197.PerformLayout()
        Panel198.ResumeLayout(False)
        Panel198.PerformLayout()
        Panel199.ResumeLayout(False)
        Panel199.PerformLayout()
        Panel200.ResumeLayout(False)
        Panel200.PerformLayout()
        Panel201.ResumeLayout(False)
        Panel201.PerformLayout()
        Panel202.ResumeLayout(False)
        Panel202.PerformLayout()
        Panel312.ResumeLayout(False)
        Panel312.PerformLayout()
        Panel328.ResumeLayout(False)
        Panel328.PerformLayout()
        Panel329.ResumeLayout(False)
        Panel329.PerformLayout()
        Panel330.ResumeLayout(False)
        Panel330.PerformLayout()
        Panel331.ResumeLayout(False)
        Panel331.PerformLayout()
        Panel332.ResumeLayout(False)
        Panel332.PerformLayout()
        Panel333.ResumeLayout(False)
        Panel333.PerformLayout()
        Panel334.ResumeLayout(False)
        Panel334.PerformLayout()
        Panel335.ResumeLayout(False)
        Panel335.PerformLayout()
        Panel336.ResumeLayout(False)
        Panel336.PerformLayout()
        Panel337.ResumeLayout(False)
        Panel337.PerformLayout()
        Panel338.ResumeLayout(False)
        Panel338.PerformLayout()
        Panel339.ResumeLayout(False)
        Panel339.PerformLayout()
        Panel340.ResumeLayout(False)
        Panel340.PerformLayout()
        Panel341.ResumeLayout(False)
        Panel341.PerformLayout()
        Panel342.ResumeLayout(False)
        Panel342.PerformLayout()
        Panel343.ResumeLayout(False)
        Panel343.PerformLayout()
        Panel344.ResumeLayout(False)
        Panel344.PerformLayout()
        Panel345.ResumeLayout(False)
        Panel345.PerformLayout()
        Panel317.ResumeLayout(False)
        Panel317.PerformLayout()
        Panel318.ResumeLayout(False)
        Panel318.PerformLayout()
        Panel316.ResumeLayout(False)
        Panel316.PerformLayout()
        Panel320.ResumeLayout(False)
        Panel320.PerformLayout()
        Panel315.ResumeLayout(False)
        Panel315.PerformLayout()
        Panel321.ResumeLayout(False)
        Panel321.PerformLayout()
        Panel322.ResumeLayout(False)
        Panel322.PerformLayout()
        Panel314.ResumeLayout(False)
        Panel314.PerformLayout()
        Panel323.ResumeLayout(False)
        Panel323.PerformLayout()
        Panel324.ResumeLayout(False)
        Panel324.PerformLayout()
        Panel313.ResumeLayout(False)
        Panel313.PerformLayout()
        Panel325.ResumeLayout(False)
        Panel325.PerformLayout()
        Panel326.ResumeLayout(False)
        Panel326.PerformLayout()
        Panel319.ResumeLayout(False)
        Panel319.PerformLayout()
        Panel327.ResumeLayout(False)
        Panel327.PerformLayout()
        Panel72.ResumeLayout(False)
        Panel72.PerformLayout()
        Panel71.ResumeLayout(False)
        Panel71.PerformLayout()
        Panel73.ResumeLayout(False)
        Panel73.PerformLayout()
        Panel70.ResumeLayout(False)
        Panel70.PerformLayout()
        Panel74.ResumeLayout(False)
        Panel74.PerformLayout()
        Panel363.ResumeLayout(False)
        Panel363.PerformLayout()
        Panel364.ResumeLayout(False)
        Panel364.PerformLayout()
        Panel361.ResumeLayout(False)
        Panel361.PerformLayout()
        Panel362.ResumeLayout(False)
        Panel362.PerformLayout()
        Panel365.ResumeLayout(False)
        Panel365.PerformLayout()
        Panel366.ResumeLayout(False)
        Panel366.PerformLayout()
        Panel367.ResumeLayout(False)
        Panel367.PerformLayout()
        Panel368.ResumeLayout(False)
        Panel368.PerformLayout()
        Panel369.ResumeLayout(False)
        Panel369.PerformLayout()
        Panel371.ResumeLayout(False)
        Panel371.PerformLayout()
        Panel372.ResumeLayout(False)
        Panel372.PerformLayout()
        Panel373.ResumeLayout(False)
        Panel373.PerformLayout()
        Panel374.ResumeLayout(False)
        Panel374.PerformLayout()
        Panel375.ResumeLayout(False)
        Panel375.PerformLayout()
        Panel376.ResumeLayout(False)
        Panel376.PerformLayout()
        Panel52.ResumeLayout(False)
        Panel52.PerformLayout()
        Panel53.ResumeLayout(False)
        Panel53.PerformLayout()
        Panel54.ResumeLayout(False)
        Panel54.PerformLayout()
        Panel55.ResumeLayout(False)
        Panel55.PerformLayout()
        Panel56.ResumeLayout(False)
        Panel56.PerformLayout()
        Panel57.ResumeLayout(False)
        Panel57.PerformLayout()
        Panel58.ResumeLayout(False)
        Panel58.PerformLayout()
        Panel59.ResumeLayout(False)
        Panel59.PerformLayout()
        Panel60.ResumeLayout(False)
        Panel60.PerformLayout()
        Panel61.ResumeLayout(False)
        Panel61.PerformLayout()
        Panel62.ResumeLayout(False)
        Panel62.PerformLayout()
        Panel75.ResumeLayout(False)
        Panel75.PerformLayout()
        Panel346.ResumeLayout(False)
        Panel346.PerformLayout()
        Panel347.ResumeLayout(False)
        Panel347.PerformLayout()
        Panel348.ResumeLayout(False)
        Panel348.PerformLayout()
        Panel349.ResumeLayout(False)
        Panel349.PerformLayout()
        Panel350.ResumeLayout(False)
        Panel350.PerformLayout()
        Panel351.ResumeLayout(False)
        Panel351.PerformLayout()
        Panel352.ResumeLayout(False)
        Panel352.PerformLayout()
        Panel353.ResumeLayout(False)
        Panel353.PerformLayout()
        Panel354.ResumeLayout(False)
        Panel354.PerformLayout()
        Panel370.ResumeLayout(False)
        Panel370.PerformLayout()
        Panel360.ResumeLayout(False)
        Panel360.PerformLayout()
        Panel63.ResumeLayout(False)
        Panel63.PerformLayout()
        Panel64.ResumeLayout(False)
        Panel64.PerformLayout()
        Panel65.ResumeLayout(False)
        Panel65.PerformLayout()
        Panel359.ResumeLayout(False)
        Panel359.PerformLayout()
        Panel66.ResumeLayout(False)
        Panel66.PerformLayout()
        Panel67.ResumeLayout(False)
        Panel67.PerformLayout()
        Panel358.ResumeLayout(False)
        Panel358.PerformLayout()
        Panel68.ResumeLayout(False)
        Panel68.PerformLayout()
        Panel357.ResumeLayout(False)
        Panel357.PerformLayout()
        Panel69.ResumeLayout(False)
        Panel69.PerformLayout()
        Panel355.ResumeLayout(False)
        Panel355.PerformLayout()
        Panel356.ResumeLayout(False)
        Panel356.PerformLayout()
        Panel203.ResumeLayout(False)
        Panel203.PerformLayout()
        Panel166.ResumeLayout(False)
        Panel166.PerformLayout()
        Panel167.ResumeLayout(False)
        Panel167.PerformLayout()
        Panel165.ResumeLayout(False)
        Panel165.PerformLayout()
        Panel163.ResumeLayout(False)
        Panel163.PerformLayout()
        Panel164.ResumeLayout(False)
        Panel164.PerformLayout()
        Panel161.ResumeLayout(False)
        Panel161.PerformLayout()
        Panel162.ResumeLayout(False)
        Panel162.PerformLayout()
        Panel159.ResumeLayout(False)
        Panel159.PerformLayout()
        Panel160.ResumeLayout(False)
        Panel160.PerformLayout()
        Panel158.ResumeLayout(False)
        Panel158.PerformLayout()
        Panel189.ResumeLayout(False)
        Panel189.PerformLayout()
        Panel168.ResumeLayout(False)
        Panel168.PerformLayout()
        Panel145.ResumeLayout(False)
        Panel145.PerformLayout()
        Panel48.ResumeLayout(False)
        Panel48.PerformLayout()
        Panel144.ResumeLayout(False)
        Panel144.PerformLayout()
        Panel47.ResumeLayout(False)
        Panel47.PerformLayout()
        Panel172.ResumeLayout(False)
        Panel172.PerformLayout()

    End Sub

End Class
