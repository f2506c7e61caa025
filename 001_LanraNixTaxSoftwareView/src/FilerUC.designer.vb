<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FilerUC
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnDeleteFiler = New System.Windows.Forms.Button()
        Me.btnEditFilerDetails = New System.Windows.Forms.Button()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.lblCityStateZip = New System.Windows.Forms.Label()
        Me.lblAddressLine1 = New System.Windows.Forms.Label()
        Me.lblTaxId = New System.Windows.Forms.Label()
        Me.lblFilerName2 = New System.Windows.Forms.Label()
        Me.lblFilerName1 = New System.Windows.Forms.Label()
        Me.lblTotalRecipients = New System.Windows.Forms.Label()
        Me.lblTIN = New System.Windows.Forms.Label()
        Me.lbPayerDetails = New System.Windows.Forms.Label()
        Me.btnNewRecipient = New System.Windows.Forms.Button()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.cmdEmpList = New System.Windows.Forms.Button()
        Me.btnRecipientEdit = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lbRecipientList = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.dgvRecipients = New System.Windows.Forms.DataGridView()
        Me.colRecipientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientTaxId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientFullName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientPersonCompany = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbSearch = New System.Windows.Forms.Label()
        CType(Me.dgvRecipients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDeleteFiler
        '
        Me.btnDeleteFiler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteFiler.BackColor = System.Drawing.SystemColors.Control
        Me.btnDeleteFiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDeleteFiler.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDeleteFiler.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteFiler.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDeleteFiler.Location = New System.Drawing.Point(151, 110)
        Me.btnDeleteFiler.Name = "btnDeleteFiler"
        Me.btnDeleteFiler.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDeleteFiler.Size = New System.Drawing.Size(85, 25)
        Me.btnDeleteFiler.TabIndex = 49
        Me.btnDeleteFiler.TabStop = False
        Me.btnDeleteFiler.Text = "Delete Payer"
        Me.btnDeleteFiler.UseVisualStyleBackColor = False
        Me.btnDeleteFiler.Visible = False
        '
        'btnEditFilerDetails
        '
        Me.btnEditFilerDetails.BackColor = System.Drawing.SystemColors.Control
        Me.btnEditFilerDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEditFilerDetails.Enabled = False
        Me.btnEditFilerDetails.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEditFilerDetails.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditFilerDetails.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEditFilerDetails.Location = New System.Drawing.Point(438, 7)
        Me.btnEditFilerDetails.Name = "btnEditFilerDetails"
        Me.btnEditFilerDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEditFilerDetails.Size = New System.Drawing.Size(95, 25)
        Me.btnEditFilerDetails.TabIndex = 41
        Me.btnEditFilerDetails.Text = "View / Edit"
        Me.btnEditFilerDetails.UseVisualStyleBackColor = False
        '
        'lblPhone
        '
        Me.lblPhone.BackColor = System.Drawing.Color.LightGray
        Me.lblPhone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhone.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.lblPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPhone.Location = New System.Drawing.Point(255, 110)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhone.Size = New System.Drawing.Size(121, 20)
        Me.lblPhone.TabIndex = 48
        '
        'lblCityStateZip
        '
        Me.lblCityStateZip.BackColor = System.Drawing.Color.LightGray
        Me.lblCityStateZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCityStateZip.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.lblCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCityStateZip.Location = New System.Drawing.Point(255, 85)
        Me.lblCityStateZip.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCityStateZip.Name = "lblCityStateZip"
        Me.lblCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCityStateZip.Size = New System.Drawing.Size(282, 20)
        Me.lblCityStateZip.TabIndex = 47
        Me.lblCityStateZip.Text = "          "
        '
        'lblAddressLine1
        '
        Me.lblAddressLine1.BackColor = System.Drawing.Color.LightGray
        Me.lblAddressLine1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddressLine1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.lblAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAddressLine1.Location = New System.Drawing.Point(255, 62)
        Me.lblAddressLine1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAddressLine1.Name = "lblAddressLine1"
        Me.lblAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddressLine1.Size = New System.Drawing.Size(282, 20)
        Me.lblAddressLine1.TabIndex = 46
        Me.lblAddressLine1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTaxId
        '
        Me.lblTaxId.BackColor = System.Drawing.Color.LightGray
        Me.lblTaxId.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTaxId.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.lblTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTaxId.Location = New System.Drawing.Point(300, 38)
        Me.lblTaxId.Name = "lblTaxId"
        Me.lblTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTaxId.Size = New System.Drawing.Size(121, 20)
        Me.lblTaxId.TabIndex = 45
        Me.lblTaxId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFilerName2
        '
        Me.lblFilerName2.BackColor = System.Drawing.Color.LightGray
        Me.lblFilerName2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFilerName2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.lblFilerName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFilerName2.Location = New System.Drawing.Point(10, 63)
        Me.lblFilerName2.Name = "lblFilerName2"
        Me.lblFilerName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilerName2.Size = New System.Drawing.Size(240, 20)
        Me.lblFilerName2.TabIndex = 44
        Me.lblFilerName2.UseMnemonic = False
        '
        'lblFilerName1
        '
        Me.lblFilerName1.BackColor = System.Drawing.Color.LightGray
        Me.lblFilerName1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFilerName1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFilerName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFilerName1.Location = New System.Drawing.Point(10, 39)
        Me.lblFilerName1.Name = "lblFilerName1"
        Me.lblFilerName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilerName1.Size = New System.Drawing.Size(240, 20)
        Me.lblFilerName1.TabIndex = 43
        Me.lblFilerName1.UseMnemonic = False
        '
        'lblTotalRecipients
        '
        Me.lblTotalRecipients.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalRecipients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalRecipients.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecipients.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalRecipients.Location = New System.Drawing.Point(130, 153)
        Me.lblTotalRecipients.Name = "lblTotalRecipients"
        Me.lblTotalRecipients.Size = New System.Drawing.Size(57, 18)
        Me.lblTotalRecipients.TabIndex = 42
        '
        'lblTIN
        '
        Me.lblTIN.BackColor = System.Drawing.Color.Transparent
        Me.lblTIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTIN.Location = New System.Drawing.Point(255, 38)
        Me.lblTIN.Name = "lblTIN"
        Me.lblTIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTIN.Size = New System.Drawing.Size(47, 19)
        Me.lblTIN.TabIndex = 40
        Me.lblTIN.Text = "Tax Id: "
        Me.lblTIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTIN.Visible = False
        '
        'lbPayerDetails
        '
        Me.lbPayerDetails.AutoSize = True
        Me.lbPayerDetails.BackColor = System.Drawing.Color.Transparent
        Me.lbPayerDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPayerDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayerDetails.ForeColor = System.Drawing.Color.Blue
        Me.lbPayerDetails.Location = New System.Drawing.Point(5, 7)
        Me.lbPayerDetails.Name = "lbPayerDetails"
        Me.lbPayerDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayerDetails.Size = New System.Drawing.Size(141, 15)
        Me.lbPayerDetails.TabIndex = 39
        Me.lbPayerDetails.Text = "Payer/Company Details:"
        '
        'btnNewRecipient
        '
        Me.btnNewRecipient.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewRecipient.BackColor = System.Drawing.SystemColors.Control
        Me.btnNewRecipient.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNewRecipient.Enabled = False
        Me.btnNewRecipient.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNewRecipient.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewRecipient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNewRecipient.Location = New System.Drawing.Point(120, 340)
        Me.btnNewRecipient.Name = "btnNewRecipient"
        Me.btnNewRecipient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNewRecipient.Size = New System.Drawing.Size(139, 23)
        Me.btnNewRecipient.TabIndex = 51
        Me.btnNewRecipient.TabStop = False
        Me.btnNewRecipient.Text = "Add Recipients Manually"
        Me.btnNewRecipient.UseVisualStyleBackColor = False
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImport.BackColor = System.Drawing.SystemColors.Control
        Me.cmdImport.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdImport.Enabled = False
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdImport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdImport.Location = New System.Drawing.Point(12, 340)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImport.Size = New System.Drawing.Size(103, 23)
        Me.cmdImport.TabIndex = 53
        Me.cmdImport.Text = "Import Recipients"
        Me.cmdImport.UseVisualStyleBackColor = False
        '
        'cmdEmpList
        '
        Me.cmdEmpList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEmpList.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEmpList.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEmpList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdEmpList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmpList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEmpList.Location = New System.Drawing.Point(294, 338)
        Me.cmdEmpList.Name = "cmdEmpList"
        Me.cmdEmpList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEmpList.Size = New System.Drawing.Size(89, 25)
        Me.cmdEmpList.TabIndex = 59
        Me.cmdEmpList.TabStop = False
        Me.cmdEmpList.Text = "Payee List"
        Me.cmdEmpList.UseVisualStyleBackColor = False
        Me.cmdEmpList.Visible = False
        '
        'btnRecipientEdit
        '
        Me.btnRecipientEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecipientEdit.BackColor = System.Drawing.SystemColors.Control
        Me.btnRecipientEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRecipientEdit.Enabled = False
        Me.btnRecipientEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRecipientEdit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecipientEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRecipientEdit.Location = New System.Drawing.Point(402, 338)
        Me.btnRecipientEdit.Name = "btnRecipientEdit"
        Me.btnRecipientEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRecipientEdit.Size = New System.Drawing.Size(131, 25)
        Me.btnRecipientEdit.TabIndex = 56
        Me.btnRecipientEdit.Text = "View / Edit Recipient"
        Me.btnRecipientEdit.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(380, 150)
        Me.txtSearch.MaxLength = 40
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearch.Size = New System.Drawing.Size(102, 20)
        Me.txtSearch.TabIndex = 57
        Me.txtSearch.TabStop = False
        Me.txtSearch.Visible = False
        '
        'lbRecipientList
        '
        Me.lbRecipientList.BackColor = System.Drawing.Color.Transparent
        Me.lbRecipientList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbRecipientList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRecipientList.ForeColor = System.Drawing.Color.Blue
        Me.lbRecipientList.Location = New System.Drawing.Point(8, 153)
        Me.lbRecipientList.Name = "lbRecipientList"
        Me.lbRecipientList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRecipientList.Size = New System.Drawing.Size(120, 18)
        Me.lbRecipientList.TabIndex = 58
        Me.lbRecipientList.Text = "Recipients/Payees:"
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 366)
        Me.Splitter1.TabIndex = 60
        Me.Splitter1.TabStop = False
        '
        'dgvRecipients
        '
        Me.dgvRecipients.AllowUserToAddRows = False
        Me.dgvRecipients.AllowUserToDeleteRows = False
        Me.dgvRecipients.AllowUserToOrderColumns = True
        Me.dgvRecipients.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRecipients.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRecipients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRecipients.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRecipientId, Me.colRecipientTaxId, Me.colRecipientFullName, Me.colRecipientPersonCompany})
        Me.dgvRecipients.Location = New System.Drawing.Point(8, 174)
        Me.dgvRecipients.MultiSelect = False
        Me.dgvRecipients.Name = "dgvRecipients"
        Me.dgvRecipients.ReadOnly = True
        Me.dgvRecipients.RowHeadersVisible = False
        Me.dgvRecipients.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvRecipients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipients.Size = New System.Drawing.Size(525, 159)
        Me.dgvRecipients.TabIndex = 61
        '
        'colRecipientId
        '
        Me.colRecipientId.DataPropertyName = "Id"
        Me.colRecipientId.HeaderText = "Id"
        Me.colRecipientId.Name = "colRecipientId"
        Me.colRecipientId.ReadOnly = True
        Me.colRecipientId.Visible = False
        '
        'colRecipientTaxId
        '
        Me.colRecipientTaxId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipientTaxId.DataPropertyName = "TaxId"
        Me.colRecipientTaxId.HeaderText = "Tax Id"
        Me.colRecipientTaxId.Name = "colRecipientTaxId"
        Me.colRecipientTaxId.ReadOnly = True
        Me.colRecipientTaxId.Width = 71
        '
        'colRecipientFullName
        '
        Me.colRecipientFullName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipientFullName.DataPropertyName = "AllName"
        Me.colRecipientFullName.HeaderText = "Name"
        Me.colRecipientFullName.MinimumWidth = 15
        Me.colRecipientFullName.Name = "colRecipientFullName"
        Me.colRecipientFullName.ReadOnly = True
        Me.colRecipientFullName.Width = 70
        '
        'colRecipientPersonCompany
        '
        Me.colRecipientPersonCompany.DataPropertyName = "EntityName2"
        Me.colRecipientPersonCompany.HeaderText = "(Company)"
        Me.colRecipientPersonCompany.Name = "colRecipientPersonCompany"
        Me.colRecipientPersonCompany.ReadOnly = True
        Me.colRecipientPersonCompany.Width = 381
        '
        'lbSearch
        '
        Me.lbSearch.AutoSize = True
        Me.lbSearch.BackColor = System.Drawing.Color.Transparent
        Me.lbSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSearch.Location = New System.Drawing.Point(255, 153)
        Me.lbSearch.Name = "lbSearch"
        Me.lbSearch.Size = New System.Drawing.Size(123, 13)
        Me.lbSearch.TabIndex = 62
        Me.lbSearch.Text = "Search (Recipients):"
        Me.lbSearch.Visible = False
        '
        'FilerUC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.lbSearch)
        Me.Controls.Add(Me.dgvRecipients)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.btnNewRecipient)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.cmdEmpList)
        Me.Controls.Add(Me.btnRecipientEdit)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lbRecipientList)
        Me.Controls.Add(Me.btnDeleteFiler)
        Me.Controls.Add(Me.btnEditFilerDetails)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.lblCityStateZip)
        Me.Controls.Add(Me.lblAddressLine1)
        Me.Controls.Add(Me.lblTaxId)
        Me.Controls.Add(Me.lblFilerName2)
        Me.Controls.Add(Me.lblFilerName1)
        Me.Controls.Add(Me.lblTotalRecipients)
        Me.Controls.Add(Me.lblTIN)
        Me.Controls.Add(Me.lbPayerDetails)
        Me.Name = "FilerUC"
        Me.Size = New System.Drawing.Size(543, 366)
        CType(Me.dgvRecipients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents btnDeleteFiler As Button
    Public WithEvents btnEditFilerDetails As Button
    Public WithEvents lblPhone As Label
    Public WithEvents lblCityStateZip As Label
    Public WithEvents lblAddressLine1 As Label
    Public WithEvents lblTaxId As Label
    Public WithEvents lblFilerName2 As Label
    Public WithEvents lblFilerName1 As Label
    Public WithEvents lblTotalRecipients As Label
    Public WithEvents lblTIN As Label
    Public WithEvents lbPayerDetails As Label
    Public WithEvents btnNewRecipient As Button
    Public WithEvents cmdImport As Button
    Public WithEvents cmdEmpList As Button
    Public WithEvents btnRecipientEdit As Button
    Public WithEvents txtSearch As TextBox
    Public WithEvents lbRecipientList As Label
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents lbSearch As Label
    Friend WithEvents colRecipientId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientTaxId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientFullName As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientPersonCompany As DataGridViewTextBoxColumn
    Public WithEvents dgvRecipients As DataGridView
End Class
