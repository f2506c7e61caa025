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
        Me.gbxRecipients = New System.Windows.Forms.GroupBox()
        Me.lblEmployees = New System.Windows.Forms.Label()
        Me.dgvRecipFormsNotReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.lbReadyToFile = New System.Windows.Forms.Label()
        Me.dgvRecipFormsReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gbxRecipients.SuspendLayout()
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCompany
        '
        Me.lblCompany.Location = New System.Drawing.Point(12, 9)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(230, 20)
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Payer:"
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
        Me.dgvRecipFormsNotReadyForFiling.Location = New System.Drawing.Point(6, 39)
        Me.dgvRecipFormsNotReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsNotReadyForFiling.Name = "dgvRecipFormsNotReadyForFiling"
        Me.dgvRecipFormsNotReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsNotReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsNotReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsNotReadyForFiling.Size = New System.Drawing.Size(228, 180)
        Me.dgvRecipFormsNotReadyForFiling.TabIndex = 1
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
        Me.dgvRecipFormsReadyForFiling.Location = New System.Drawing.Point(6, 249)
        Me.dgvRecipFormsReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsReadyForFiling.Name = "dgvRecipFormsReadyForFiling"
        Me.dgvRecipFormsReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsReadyForFiling.Size = New System.Drawing.Size(228, 180)
        Me.dgvRecipFormsReadyForFiling.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(12, 481)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(93, 481)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DataList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 518)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gbxRecipients)
        Me.Controls.Add(Me.lblCompany)
        Me.Name = "DataList"
        Me.Text = "Payer and Recipient Selection"
        Me.gbxRecipients.ResumeLayout(False)
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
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
End Class
