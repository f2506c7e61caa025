<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reports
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
        Me.lblReports = New System.Windows.Forms.Label()
        Me.cboReports = New System.Windows.Forms.ComboBox()
        Me.pnlPayer = New System.Windows.Forms.Panel()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.lblPayer = New System.Windows.Forms.Label()
        Me.pnlRecipient = New System.Windows.Forms.Panel()
        Me.cboRecipient = New System.Windows.Forms.ComboBox()
        Me.lblRecipient = New System.Windows.Forms.Label()
        Me.pnlTaxForm = New System.Windows.Forms.Panel()
        Me.cboTaxForms = New System.Windows.Forms.ComboBox()
        Me.lblTaxForms = New System.Windows.Forms.Label()
        Me.lblSort = New System.Windows.Forms.Label()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.pnlPayer.SuspendLayout()
        Me.pnlRecipient.SuspendLayout()
        Me.pnlTaxForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblReports
        '
        Me.lblReports.Location = New System.Drawing.Point(12, 15)
        Me.lblReports.Name = "lblReports"
        Me.lblReports.Size = New System.Drawing.Size(100, 20)
        Me.lblReports.TabIndex = 0
        Me.lblReports.Text = "Report:"
        '
        'cboReports
        '
        Me.cboReports.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReports.FormattingEnabled = True
        Me.cboReports.Items.AddRange(New Object() {"Master Database Report", "Payer/Recipient Report", "Company/Employee Report", "Summary Report", "Totals Report"})
        Me.cboReports.Location = New System.Drawing.Point(118, 12)
        Me.cboReports.Name = "cboReports"
        Me.cboReports.Size = New System.Drawing.Size(250, 21)
        Me.cboReports.TabIndex = 1
        '
        'pnlPayer
        '
        Me.pnlPayer.Controls.Add(Me.cboPayer)
        Me.pnlPayer.Controls.Add(Me.lblPayer)
        Me.pnlPayer.Location = New System.Drawing.Point(12, 45)
        Me.pnlPayer.Name = "pnlPayer"
        Me.pnlPayer.Size = New System.Drawing.Size(356, 30)
        Me.pnlPayer.TabIndex = 2
        '
        'cboPayer
        '
        Me.cboPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayer.FormattingEnabled = True
        Me.cboPayer.Location = New System.Drawing.Point(106, 3)
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.Size = New System.Drawing.Size(250, 21)
        Me.cboPayer.TabIndex = 1
        '
        'lblPayer
        '
        Me.lblPayer.Location = New System.Drawing.Point(0, 5)
        Me.lblPayer.Name = "lblPayer"
        Me.lblPayer.Size = New System.Drawing.Size(100, 20)
        Me.lblPayer.TabIndex = 0
        Me.lblPayer.Text = "Payer:"
        '
        'pnlRecipient
        '
        Me.pnlRecipient.Controls.Add(Me.cboRecipient)
        Me.pnlRecipient.Controls.Add(Me.lblRecipient)
        Me.pnlRecipient.Location = New System.Drawing.Point(12, 81)
        Me.pnlRecipient.Name = "pnlRecipient"
        Me.pnlRecipient.Size = New System.Drawing.Size(356, 30)
        Me.pnlRecipient.TabIndex = 3
        '
        'cboRecipient
        '
        Me.cboRecipient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipient.FormattingEnabled = True
        Me.cboRecipient.Location = New System.Drawing.Point(106, 3)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(250, 21)
        Me.cboRecipient.TabIndex = 1
        '
        'lblRecipient
        '
        Me.lblRecipient.Location = New System.Drawing.Point(0, 5)
        Me.lblRecipient.Name = "lblRecipient"
        Me.lblRecipient.Size = New System.Drawing.Size(100, 20)
        Me.lblRecipient.TabIndex = 0
        Me.lblRecipient.Text = "Recipient:"
        '
        'pnlTaxForm
        '
        Me.pnlTaxForm.Controls.Add(Me.cboTaxForms)
        Me.pnlTaxForm.Controls.Add(Me.lblTaxForms)
        Me.pnlTaxForm.Location = New System.Drawing.Point(12, 117)
        Me.pnlTaxForm.Name = "pnlTaxForm"
        Me.pnlTaxForm.Size = New System.Drawing.Size(356, 30)
        Me.pnlTaxForm.TabIndex = 4
        '
        'cboTaxForms
        '
        Me.cboTaxForms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxForms.FormattingEnabled = True
        Me.cboTaxForms.Location = New System.Drawing.Point(106, 3)
        Me.cboTaxForms.Name = "cboTaxForms"
        Me.cboTaxForms.Size = New System.Drawing.Size(250, 21)
        Me.cboTaxForms.TabIndex = 1
        '
        'lblTaxForms
        '
        Me.lblTaxForms.Location = New System.Drawing.Point(0, 5)
        Me.lblTaxForms.Name = "lblTaxForms"
        Me.lblTaxForms.Size = New System.Drawing.Size(100, 20)
        Me.lblTaxForms.TabIndex = 0
        Me.lblTaxForms.Text = "Tax form:"
        '
        'lblSort
        '
        Me.lblSort.Location = New System.Drawing.Point(12, 158)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Size = New System.Drawing.Size(100, 20)
        Me.lblSort.TabIndex = 5
        Me.lblSort.Text = "Sort by:"
        '
        'cboSort
        '
        Me.cboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSort.FormattingEnabled = True
        Me.cboSort.Items.AddRange(New Object() {"TIN", "First Name", "Last Name", "Company Name"})
        Me.cboSort.Location = New System.Drawing.Point(118, 155)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.Size = New System.Drawing.Size(250, 21)
        Me.cboSort.TabIndex = 6
        '
        'cmdPreview
        '
        Me.cmdPreview.Location = New System.Drawing.Point(187, 192)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(87, 25)
        Me.cmdPreview.TabIndex = 7
        Me.cmdPreview.Text = "Preview"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(281, 192)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(87, 25)
        Me.cmdClose.TabIndex = 8
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'Reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(380, 229)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.lblSort)
        Me.Controls.Add(Me.pnlTaxForm)
        Me.Controls.Add(Me.pnlRecipient)
        Me.Controls.Add(Me.pnlPayer)
        Me.Controls.Add(Me.cboReports)
        Me.Controls.Add(Me.lblReports)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Reports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reports"
        Me.pnlPayer.ResumeLayout(False)
        Me.pnlRecipient.ResumeLayout(False)
        Me.pnlTaxForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblReports As System.Windows.Forms.Label
    Friend WithEvents cboReports As System.Windows.Forms.ComboBox
    Friend WithEvents pnlPayer As System.Windows.Forms.Panel
    Friend WithEvents cboPayer As System.Windows.Forms.ComboBox
    Friend WithEvents lblPayer As System.Windows.Forms.Label
    Friend WithEvents pnlRecipient As System.Windows.Forms.Panel
    Friend WithEvents cboRecipient As System.Windows.Forms.ComboBox
    Friend WithEvents lblRecipient As System.Windows.Forms.Label
    Friend WithEvents pnlTaxForm As System.Windows.Forms.Panel
    Friend WithEvents cboTaxForms As System.Windows.Forms.ComboBox
    Friend WithEvents lblTaxForms As System.Windows.Forms.Label
    Friend WithEvents lblSort As System.Windows.Forms.Label
    Friend WithEvents cboSort As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
