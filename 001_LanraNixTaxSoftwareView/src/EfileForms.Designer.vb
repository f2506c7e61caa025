<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EfileForms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdTestPrint = New System.Windows.Forms.Button()
        Me.lbPayerList = New System.Windows.Forms.Label()
        Me.MultiplePayer = New System.Windows.Forms.RadioButton()
        Me.SinglePayer = New System.Windows.Forms.RadioButton()
        Me.lbTaxFormList = New System.Windows.Forms.Label()
        Me.cboForm = New System.Windows.Forms.ComboBox()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.lbPayer = New System.Windows.Forms.Label()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.labSelectToEfile = New System.Windows.Forms.Label()
        Me.labSelectEfiled = New System.Windows.Forms.Label()
        Me.RecipientsToEfile = New System.Windows.Forms.ListBox()
        Me.RecipientsEfiled = New System.Windows.Forms.ListBox()
        Me.btnSelectNoEfile = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnSelectEfiled = New System.Windows.Forms.Button()
        Me.btnEfile = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.labEfile = New System.Windows.Forms.Label()
        Me.labEfiled = New System.Windows.Forms.Label()
        Me.labRecipentOrPayers = New System.Windows.Forms.Label()
        Me.labRecipentsOrPayers = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(133, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Before Getting Started:"
        '
        'cmdTestPrint
        '
        Me.cmdTestPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdTestPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdTestPrint.Location = New System.Drawing.Point(113, 26)
        Me.cmdTestPrint.Name = "cmdTestPrint"
        Me.cmdTestPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestPrint.Size = New System.Drawing.Size(285, 25)
        Me.cmdTestPrint.TabIndex = 140
        Me.cmdTestPrint.TabStop = False
        Me.cmdTestPrint.Text = "Watch a video on how to e-file"
        Me.cmdTestPrint.UseVisualStyleBackColor = False
        '
        'lbPayerList
        '
        Me.lbPayerList.AutoSize = True
        Me.lbPayerList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbPayerList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPayerList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayerList.ForeColor = System.Drawing.Color.Black
        Me.lbPayerList.Location = New System.Drawing.Point(12, 70)
        Me.lbPayerList.Name = "lbPayerList"
        Me.lbPayerList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayerList.Size = New System.Drawing.Size(78, 14)
        Me.lbPayerList.TabIndex = 141
        Me.lbPayerList.Text = "Select to file:"
        '
        'MultiplePayer
        '
        Me.MultiplePayer.AutoSize = True
        Me.MultiplePayer.Location = New System.Drawing.Point(176, 70)
        Me.MultiplePayer.Name = "MultiplePayer"
        Me.MultiplePayer.Size = New System.Drawing.Size(96, 17)
        Me.MultiplePayer.TabIndex = 144
        Me.MultiplePayer.Text = "Multiple Payers"
        Me.MultiplePayer.UseVisualStyleBackColor = True
        '
        'SinglePayer
        '
        Me.SinglePayer.AutoSize = True
        Me.SinglePayer.Location = New System.Drawing.Point(350, 70)
        Me.SinglePayer.Name = "SinglePayer"
        Me.SinglePayer.Size = New System.Drawing.Size(84, 17)
        Me.SinglePayer.TabIndex = 145
        Me.SinglePayer.Text = "Single Payer"
        Me.SinglePayer.UseVisualStyleBackColor = True
        '
        'lbTaxFormList
        '
        Me.lbTaxFormList.AutoSize = True
        Me.lbTaxFormList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbTaxFormList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbTaxFormList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTaxFormList.ForeColor = System.Drawing.Color.Black
        Me.lbTaxFormList.Location = New System.Drawing.Point(12, 103)
        Me.lbTaxFormList.Name = "lbTaxFormList"
        Me.lbTaxFormList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTaxFormList.Size = New System.Drawing.Size(223, 14)
        Me.lbTaxFormList.TabIndex = 146
        Me.lbTaxFormList.Text = "Select the form you would like to e-file:"
        '
        'cboForm
        '
        Me.cboForm.BackColor = System.Drawing.SystemColors.Window
        Me.cboForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboForm.Enabled = False
        Me.cboForm.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboForm.Location = New System.Drawing.Point(260, 101)
        Me.cboForm.MaxDropDownItems = 15
        Me.cboForm.Name = "cboForm"
        Me.cboForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboForm.Size = New System.Drawing.Size(195, 22)
        Me.cboForm.TabIndex = 147
        Me.cboForm.TabStop = False
        Me.cboForm.Text = "Select Form"
        '
        'cboPayer
        '
        Me.cboPayer.BackColor = System.Drawing.SystemColors.Window
        Me.cboPayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPayer.Enabled = False
        Me.cboPayer.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayer.Location = New System.Drawing.Point(260, 129)
        Me.cboPayer.MaxDropDownItems = 15
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayer.Size = New System.Drawing.Size(195, 22)
        Me.cboPayer.TabIndex = 149
        Me.cboPayer.TabStop = False
        Me.cboPayer.Text = "Select Payer"
        '
        'lbPayer
        '
        Me.lbPayer.AutoSize = True
        Me.lbPayer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbPayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPayer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayer.ForeColor = System.Drawing.Color.Black
        Me.lbPayer.Location = New System.Drawing.Point(12, 131)
        Me.lbPayer.Name = "lbPayer"
        Me.lbPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayer.Size = New System.Drawing.Size(78, 14)
        Me.lbPayer.TabIndex = 148
        Me.lbPayer.Text = "Select Payer:"
        '
        'cboSort
        '
        Me.cboSort.BackColor = System.Drawing.SystemColors.Window
        Me.cboSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSort.Enabled = False
        Me.cboSort.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSort.Items.AddRange(New Object() {"TIN", "First Name", "Last Name", "Company Name"})
        Me.cboSort.Location = New System.Drawing.Point(15, 164)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSort.Size = New System.Drawing.Size(145, 22)
        Me.cboSort.TabIndex = 150
        Me.cboSort.TabStop = False
        Me.cboSort.Text = "Sort by"
        '
        'labSelectToEfile
        '
        Me.labSelectToEfile.AutoSize = True
        Me.labSelectToEfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labSelectToEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSelectToEfile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSelectToEfile.ForeColor = System.Drawing.Color.Blue
        Me.labSelectToEfile.Location = New System.Drawing.Point(12, 198)
        Me.labSelectToEfile.Name = "labSelectToEfile"
        Me.labSelectToEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSelectToEfile.Size = New System.Drawing.Size(146, 14)
        Me.labSelectToEfile.TabIndex = 151
        Me.labSelectToEfile.Text = "Select Recipients to E-file"
        '
        'labSelectEfiled
        '
        Me.labSelectEfiled.AutoSize = True
        Me.labSelectEfiled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labSelectEfiled.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSelectEfiled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSelectEfiled.ForeColor = System.Drawing.Color.Blue
        Me.labSelectEfiled.Location = New System.Drawing.Point(268, 198)
        Me.labSelectEfiled.Name = "labSelectEfiled"
        Me.labSelectEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSelectEfiled.Size = New System.Drawing.Size(102, 14)
        Me.labSelectEfiled.TabIndex = 152
        Me.labSelectEfiled.Text = "Recipients E-filed"
        '
        'RecipientsToEfile
        '
        Me.RecipientsToEfile.BackColor = System.Drawing.Color.White
        Me.RecipientsToEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
        Me.RecipientsToEfile.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecipientsToEfile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RecipientsToEfile.ItemHeight = 15
        Me.RecipientsToEfile.Location = New System.Drawing.Point(12, 218)
        Me.RecipientsToEfile.Name = "RecipientsToEfile"
        Me.RecipientsToEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RecipientsToEfile.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.RecipientsToEfile.Size = New System.Drawing.Size(243, 184)
        Me.RecipientsToEfile.TabIndex = 153
        Me.RecipientsToEfile.TabStop = False
        Me.RecipientsToEfile.ValueMember = "Id"
        '
        'RecipientsEfiled
        '
        Me.RecipientsEfiled.BackColor = System.Drawing.Color.White
        Me.RecipientsEfiled.Cursor = System.Windows.Forms.Cursors.Default
        Me.RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
        Me.RecipientsEfiled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecipientsEfiled.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RecipientsEfiled.ItemHeight = 15
        Me.RecipientsEfiled.Location = New System.Drawing.Point(268, 218)
        Me.RecipientsEfiled.Name = "RecipientsEfiled"
        Me.RecipientsEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RecipientsEfiled.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.RecipientsEfiled.Size = New System.Drawing.Size(243, 184)
        Me.RecipientsEfiled.TabIndex = 154
        Me.RecipientsEfiled.TabStop = False
        Me.RecipientsEfiled.ValueMember = "Id"
        '
        'btnSelectNoEfile
        '
        Me.btnSelectNoEfile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectNoEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSelectNoEfile.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnSelectNoEfile.ForeColor = System.Drawing.Color.Black
        Me.btnSelectNoEfile.Location = New System.Drawing.Point(180, 425)
        Me.btnSelectNoEfile.Name = "btnSelectNoEfile"
        Me.btnSelectNoEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectNoEfile.Size = New System.Drawing.Size(75, 25)
        Me.btnSelectNoEfile.TabIndex = 155
        Me.btnSelectNoEfile.TabStop = False
        Me.btnSelectNoEfile.Text = "Select All"
        Me.btnSelectNoEfile.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnReset.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(350, 425)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnReset.Size = New System.Drawing.Size(75, 25)
        Me.btnReset.TabIndex = 156
        Me.btnReset.TabStop = False
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnSelectEfiled
        '
        Me.btnSelectEfiled.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectEfiled.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSelectEfiled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnSelectEfiled.ForeColor = System.Drawing.Color.Black
        Me.btnSelectEfiled.Location = New System.Drawing.Point(435, 425)
        Me.btnSelectEfiled.Name = "btnSelectEfiled"
        Me.btnSelectEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectEfiled.Size = New System.Drawing.Size(75, 25)
        Me.btnSelectEfiled.TabIndex = 157
        Me.btnSelectEfiled.TabStop = False
        Me.btnSelectEfiled.Text = "Select All"
        Me.btnSelectEfiled.UseVisualStyleBackColor = False
        '
        'btnEfile
        '
        Me.btnEfile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEfile.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnEfile.ForeColor = System.Drawing.Color.Black
        Me.btnEfile.Location = New System.Drawing.Point(435, 460)
        Me.btnEfile.Name = "btnEfile"
        Me.btnEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEfile.Size = New System.Drawing.Size(75, 25)
        Me.btnEfile.TabIndex = 158
        Me.btnEfile.TabStop = False
        Me.btnEfile.Text = "E-File"
        Me.btnEfile.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnHelp.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnHelp.ForeColor = System.Drawing.Color.Black
        Me.btnHelp.Location = New System.Drawing.Point(15, 460)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnHelp.Size = New System.Drawing.Size(75, 25)
        Me.btnHelp.TabIndex = 159
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'labEfile
        '
        Me.labEfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.labEfile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labEfile.ForeColor = System.Drawing.Color.Blue
        Me.labEfile.Location = New System.Drawing.Point(12, 420)
        Me.labEfile.Name = "labEfile"
        Me.labEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labEfile.Size = New System.Drawing.Size(12, 17)
        Me.labEfile.TabIndex = 160
        Me.labEfile.Text = "0"
        Me.labEfile.Visible = False
        '
        'labEfiled
        '
        Me.labEfiled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labEfiled.Cursor = System.Windows.Forms.Cursors.Default
        Me.labEfiled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labEfiled.ForeColor = System.Drawing.Color.Blue
        Me.labEfiled.Location = New System.Drawing.Point(268, 420)
        Me.labEfiled.Name = "labEfiled"
        Me.labEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labEfiled.Size = New System.Drawing.Size(10, 17)
        Me.labEfiled.TabIndex = 161
        Me.labEfiled.Text = "0"
        Me.labEfiled.Visible = False
        '
        'labRecipentOrPayers
        '
        Me.labRecipentOrPayers.AutoSize = True
        Me.labRecipentOrPayers.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labRecipentOrPayers.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRecipentOrPayers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRecipentOrPayers.ForeColor = System.Drawing.Color.Blue
        Me.labRecipentOrPayers.Location = New System.Drawing.Point(12, 405)
        Me.labRecipentOrPayers.Name = "labRecipentOrPayers"
        Me.labRecipentOrPayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRecipentOrPayers.Size = New System.Drawing.Size(65, 14)
        Me.labRecipentOrPayers.TabIndex = 162
        Me.labRecipentOrPayers.Text = "Recipients"
        '
        'labRecipentsOrPayers
        '
        Me.labRecipentsOrPayers.AutoSize = True
        Me.labRecipentsOrPayers.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labRecipentsOrPayers.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRecipentsOrPayers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRecipentsOrPayers.ForeColor = System.Drawing.Color.Blue
        Me.labRecipentsOrPayers.Location = New System.Drawing.Point(268, 405)
        Me.labRecipentsOrPayers.Name = "labRecipentsOrPayers"
        Me.labRecipentsOrPayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRecipentsOrPayers.Size = New System.Drawing.Size(65, 14)
        Me.labRecipentsOrPayers.TabIndex = 163
        Me.labRecipentsOrPayers.Text = "Recipients"
        '
        'EfileForms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(524, 511)
        Me.Controls.Add(Me.labEfile)
        Me.Controls.Add(Me.labRecipentsOrPayers)
        Me.Controls.Add(Me.labRecipentOrPayers)
        Me.Controls.Add(Me.labEfiled)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnEfile)
        Me.Controls.Add(Me.btnSelectEfiled)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnSelectNoEfile)
        Me.Controls.Add(Me.RecipientsToEfile)
        Me.Controls.Add(Me.labSelectEfiled)
        Me.Controls.Add(Me.labSelectToEfile)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.lbPayer)
        Me.Controls.Add(Me.cboForm)
        Me.Controls.Add(Me.lbTaxFormList)
        Me.Controls.Add(Me.SinglePayer)
        Me.Controls.Add(Me.MultiplePayer)
        Me.Controls.Add(Me.lbPayerList)
        Me.Controls.Add(Me.cmdTestPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RecipientsEfiled)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 550)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(530, 550)
        Me.Name = "EfileForms"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-file My Forms"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdTestPrint As System.Windows.Forms.Button
    Public WithEvents lbPayerList As System.Windows.Forms.Label
    Friend WithEvents MultiplePayer As System.Windows.Forms.RadioButton
    Friend WithEvents SinglePayer As System.Windows.Forms.RadioButton
    Public WithEvents lbTaxFormList As System.Windows.Forms.Label
    Public WithEvents lbPayer As System.Windows.Forms.Label
    Public WithEvents cboSort As System.Windows.Forms.ComboBox
    Public WithEvents labSelectToEfile As System.Windows.Forms.Label
    Public WithEvents labSelectEfiled As System.Windows.Forms.Label
    Public WithEvents RecipientsEfiled As System.Windows.Forms.ListBox
    Public WithEvents btnSelectNoEfile As System.Windows.Forms.Button
    Public WithEvents btnReset As System.Windows.Forms.Button
    Public WithEvents btnSelectEfiled As System.Windows.Forms.Button
    Public WithEvents btnEfile As System.Windows.Forms.Button
    Public WithEvents btnHelp As System.Windows.Forms.Button
    Public WithEvents RecipientsToEfile As System.Windows.Forms.ListBox
    Public WithEvents labEfile As System.Windows.Forms.Label
    Public WithEvents labEfiled As System.Windows.Forms.Label
    Public WithEvents labRecipentOrPayers As System.Windows.Forms.Label
    Public WithEvents labRecipentsOrPayers As System.Windows.Forms.Label
    Public WithEvents cboPayer As System.Windows.Forms.ComboBox
    Public WithEvents cboForm As System.Windows.Forms.ComboBox
End Class
