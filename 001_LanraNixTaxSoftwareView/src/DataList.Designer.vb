<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataList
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
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.gbxRecipients = New System.Windows.Forms.GroupBox()
        Me.lblEmployees = New System.Windows.Forms.Label()
        Me.dgvRecipFormsNotReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.colNotReadyRecipientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNotReadyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbReadyToFile = New System.Windows.Forms.Label()
        Me.dgvRecipFormsReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.colReadyRecipientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReadyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReadyClientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gbxSummary = New System.Windows.Forms.GroupBox()
        Me.lblSummaryForm = New System.Windows.Forms.Label()
        Me.cboSummaryForm = New System.Windows.Forms.ComboBox()
        Me.dgvSummary = New System.Windows.Forms.DataGridView()
        Me.colSummaryItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSummaryAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblNoEntry = New System.Windows.Forms.Label()
        Me.pnlForm = New System.Windows.Forms.Panel()
        Me.gbxRecipients.SuspendLayout()
        Me.gbxSummary.SuspendLayout()
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCompany
        '
        Me.lblCompany.Location = New System.Drawing.Point(12, 9)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(60, 20)
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Payer:"
        '
        'cboPayer
        '
        Me.cboPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayer.Location = New System.Drawing.Point(72, 6)
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.Size = New System.Drawing.Size(180, 21)
        Me.cboPayer.TabIndex = 4
        '
        'gbxRecipients
        '
        Me.gbxRecipients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbxRecipients.Controls.Add(Me.dgvRecipFormsReadyForFiling)
        Me.gbxRecipients.Controls.Add(Me.lbReadyToFile)
        Me.gbxRecipients.Controls.Add(Me.dgvRecipFormsNotReadyForFiling)
        Me.gbxRecipients.Controls.Add(Me.lblEmployees)
        Me.gbxRecipients.Location = New System.Drawing.Point(12, 35)
        Me.gbxRecipients.Name = "gbxRecipients"
        Me.gbxRecipients.Size = New System.Drawing.Size(240, 440)
        Me.gbxRecipients.TabIndex = 1
        Me.gbxRecipients.TabStop = False
        Me.gbxRecipients.Text = "Recipients"
        '
        'lblEmployees
        '
        Me.lblEmployees.Location = New System.Drawing.Point(6, 18)
        Me.lblEmployees.Name = "lblEmployees"
        Me.lblEmployees.Size = New System.Drawing.Size(228, 18)
        Me.lblEmployees.TabIndex = 0
        Me.lblEmployees.Text = "Recipients (forms not ready to file)"
        '
        'dgvRecipFormsNotReadyForFiling
        '
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsNotReadyForFiling.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRecipFormsNotReadyForFiling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNotReadyRecipientId, Me.colNotReadyName})
        Me.dgvRecipFormsNotReadyForFiling.Location = New System.Drawing.Point(6, 39)
        Me.dgvRecipFormsNotReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsNotReadyForFiling.Name = "dgvRecipFormsNotReadyForFiling"
        Me.dgvRecipFormsNotReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsNotReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsNotReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsNotReadyForFiling.Size = New System.Drawing.Size(228, 180)
        Me.dgvRecipFormsNotReadyForFiling.TabIndex = 1
        '
        'colNotReadyRecipientId
        '
        Me.colNotReadyRecipientId.DataPropertyName = "RecipientId"
        Me.colNotReadyRecipientId.Name = "colNotReadyRecipientId"
        Me.colNotReadyRecipientId.Visible = False
        '
        'colNotReadyName
        '
        Me.colNotReadyName.DataPropertyName = "TaxIdAndEntityName"
        Me.colNotReadyName.HeaderText = "TIN - Name"
        Me.colNotReadyName.Name = "colNotReadyName"
        '
        'lbReadyToFile
        '
        Me.lbReadyToFile.Location = New System.Drawing.Point(6, 228)
        Me.lbReadyToFile.Name = "lbReadyToFile"
        Me.lbReadyToFile.Size = New System.Drawing.Size(228, 18)
        Me.lbReadyToFile.TabIndex = 2
        Me.lbReadyToFile.Text = "Recipients (forms ready to file)"
        '
        'dgvRecipFormsReadyForFiling
        '
        Me.dgvRecipFormsReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsReadyForFiling.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRecipFormsReadyForFiling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colReadyRecipientId, Me.colReadyName, Me.colReadyClientId})
        Me.dgvRecipFormsReadyForFiling.Location = New System.Drawing.Point(6, 249)
        Me.dgvRecipFormsReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsReadyForFiling.Name = "dgvRecipFormsReadyForFiling"
        Me.dgvRecipFormsReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsReadyForFiling.Size = New System.Drawing.Size(228, 180)
        Me.dgvRecipFormsReadyForFiling.TabIndex = 3
        '
        'colReadyRecipientId
        '
        Me.colReadyRecipientId.DataPropertyName = "RecipientId"
        Me.colReadyRecipientId.Name = "colReadyRecipientId"
        Me.colReadyRecipientId.Visible = False
        '
        'colReadyName
        '
        Me.colReadyName.DataPropertyName = "TaxIdAndEntityName"
        Me.colReadyName.FillWeight = 80.0!
        Me.colReadyName.HeaderText = "TIN - Name"
        Me.colReadyName.Name = "colReadyName"
        '
        'colReadyClientId
        '
        Me.colReadyClientId.DataPropertyName = "ClientId"
        Me.colReadyClientId.FillWeight = 20.0!
        Me.colReadyClientId.HeaderText = "Form"
        Me.colReadyClientId.Name = "colReadyClientId"
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(12, 481)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(93, 481)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'gbxSummary
        '
        Me.gbxSummary.Controls.Add(Me.dgvSummary)
        Me.gbxSummary.Controls.Add(Me.cboSummaryForm)
        Me.gbxSummary.Controls.Add(Me.lblSummaryForm)
        Me.gbxSummary.Location = New System.Drawing.Point(12, 35)
        Me.gbxSummary.Name = "gbxSummary"
        Me.gbxSummary.Size = New System.Drawing.Size(460, 440)
        Me.gbxSummary.TabIndex = 5
        Me.gbxSummary.TabStop = False
        Me.gbxSummary.Text = "Summary"
        Me.gbxSummary.Visible = False
        '
        'lblSummaryForm
        '
        Me.lblSummaryForm.Location = New System.Drawing.Point(6, 22)
        Me.lblSummaryForm.Name = "lblSummaryForm"
        Me.lblSummaryForm.Size = New System.Drawing.Size(60, 20)
        Me.lblSummaryForm.TabIndex = 0
        Me.lblSummaryForm.Text = "Tax form:"
        '
        'cboSummaryForm
        '
        Me.cboSummaryForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSummaryForm.Location = New System.Drawing.Point(66, 19)
        Me.cboSummaryForm.Name = "cboSummaryForm"
        Me.cboSummaryForm.Size = New System.Drawing.Size(120, 21)
        Me.cboSummaryForm.TabIndex = 1
        '
        'dgvSummary
        '
        Me.dgvSummary.AllowUserToAddRows = False
        Me.dgvSummary.AllowUserToDeleteRows = False
        Me.dgvSummary.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSummaryItem, Me.colSummaryAmount})
        Me.dgvSummary.Location = New System.Drawing.Point(6, 50)
        Me.dgvSummary.Name = "dgvSummary"
        Me.dgvSummary.ReadOnly = True
        Me.dgvSummary.RowHeadersVisible = False
        Me.dgvSummary.Size = New System.Drawing.Size(448, 380)
        Me.dgvSummary.TabIndex = 2
        '
        'colSummaryItem
        '
        Me.colSummaryItem.DataPropertyName = "Item"
        Me.colSummaryItem.FillWeight = 65.0!
        Me.colSummaryItem.HeaderText = "Item"
        Me.colSummaryItem.Name = "colSummaryItem"
        '
        'colSummaryAmount
        '
        Me.colSummaryAmount.DataPropertyName = "Amount"
        Me.colSummaryAmount.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colSummaryAmount.FillWeight = 35.0!
        Me.colSummaryAmount.HeaderText = "Amount"
        Me.colSummaryAmount.Name = "colSummaryAmount"
        '
        'lblNoEntry
        '
        Me.lblNoEntry.Location = New System.Drawing.Point(262, 9)
        Me.lblNoEntry.Name = "lblNoEntry"
        Me.lblNoEntry.Size = New System.Drawing.Size(400, 20)
        Me.lblNoEntry.TabIndex = 6
        Me.lblNoEntry.Text = "Entry of this form is not available in this version."
        Me.lblNoEntry.Visible = False
        '
        'pnlForm
        '
        Me.pnlForm.AutoSize = True
        Me.pnlForm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlForm.Location = New System.Drawing.Point(262, 6)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(660, 540)
        Me.pnlForm.TabIndex = 7
        '
        'DataList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 518)
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.lblNoEntry)
        Me.Controls.Add(Me.gbxSummary)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gbxRecipients)
        Me.Controls.Add(Me.lblCompany)
        Me.Name = "DataList"
        Me.Text = "Payer and Recipient Selection"
        Me.gbxRecipients.ResumeLayout(False)
        Me.gbxSummary.ResumeLayout(False)
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents gbxRecipients As System.Windows.Forms.GroupBox
    Friend WithEvents lblEmployees As System.Windows.Forms.Label
    Friend WithEvents dgvRecipFormsNotReadyForFiling As System.Windows.Forms.DataGridView
    Friend WithEvents lbReadyToFile As System.Windows.Forms.Label
    Friend WithEvents dgvRecipFormsReadyForFiling As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboPayer As System.Windows.Forms.ComboBox
    Friend WithEvents colNotReadyRecipientId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNotReadyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReadyRecipientId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReadyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReadyClientId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gbxSummary As System.Windows.Forms.GroupBox
    Friend WithEvents lblSummaryForm As System.Windows.Forms.Label
    Friend WithEvents cboSummaryForm As System.Windows.Forms.ComboBox
    Friend WithEvents dgvSummary As System.Windows.Forms.DataGridView
    Friend WithEvents colSummaryItem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSummaryAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblNoEntry As System.Windows.Forms.Label
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
    Friend WithEvents IrsForm1098UC1 As IrsForm1098UC
    Friend WithEvents ucIrsForm1099misc As IrsForm1099miscUC
    Friend WithEvents IrsForm1095BUC1 As IrsForm1095BUC
    Friend WithEvents IrsForm1099RUC1 As IrsForm1099RUC
    Friend WithEvents ucIrsFormw2 As IrsFormw2UC
    Friend WithEvents ucIrsFormW2C As IrsFormW2CUC
End Class
