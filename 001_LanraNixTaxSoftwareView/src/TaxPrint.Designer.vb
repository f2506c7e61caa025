<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaxPrint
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
        Me.lblTaxForm = New System.Windows.Forms.Label()
        Me.cboTaxForm = New System.Windows.Forms.ComboBox()
        Me.lblPayer = New System.Windows.Forms.Label()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.lblRecipients = New System.Windows.Forms.Label()
        Me.lstRecipients = New System.Windows.Forms.CheckedListBox()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.btnDeselectAll = New System.Windows.Forms.Button()
        Me.lblCopy = New System.Windows.Forms.Label()
        Me.cboCopy = New System.Windows.Forms.ComboBox()
        Me.gbxLayout = New System.Windows.Forms.GroupBox()
        Me.optPortrait = New System.Windows.Forms.RadioButton()
        Me.optLandscape = New System.Windows.Forms.RadioButton()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pdTaxForms = New System.Drawing.Printing.PrintDocument()
        Me.ppdTaxForms = New System.Windows.Forms.PrintPreviewDialog()
        Me.gbxLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTaxForm
        '
        Me.lblTaxForm.Name = "lblTaxForm"
        Me.lblTaxForm.Location = New System.Drawing.Point(12, 15)
        Me.lblTaxForm.Size = New System.Drawing.Size(80, 20)
        Me.lblTaxForm.TabIndex = 0
        Me.lblTaxForm.Text = "Tax form:"
        '
        'cboTaxForm
        '
        Me.cboTaxForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxForm.FormattingEnabled = True
        Me.cboTaxForm.Name = "cboTaxForm"
        Me.cboTaxForm.Location = New System.Drawing.Point(98, 12)
        Me.cboTaxForm.Size = New System.Drawing.Size(300, 21)
        Me.cboTaxForm.TabIndex = 1
        '
        'lblPayer
        '
        Me.lblPayer.Name = "lblPayer"
        Me.lblPayer.Location = New System.Drawing.Point(12, 45)
        Me.lblPayer.Size = New System.Drawing.Size(80, 20)
        Me.lblPayer.TabIndex = 2
        Me.lblPayer.Text = "Payer:"
        '
        'cboPayer
        '
        Me.cboPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayer.FormattingEnabled = True
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.Location = New System.Drawing.Point(98, 42)
        Me.cboPayer.Size = New System.Drawing.Size(300, 21)
        Me.cboPayer.TabIndex = 3
        '
        'lblRecipients
        '
        Me.lblRecipients.Name = "lblRecipients"
        Me.lblRecipients.Location = New System.Drawing.Point(12, 75)
        Me.lblRecipients.Size = New System.Drawing.Size(200, 20)
        Me.lblRecipients.TabIndex = 4
        Me.lblRecipients.Text = "Forms to print:"
        '
        'lstRecipients
        '
        Me.lstRecipients.CheckOnClick = True
        Me.lstRecipients.FormattingEnabled = True
        Me.lstRecipients.Name = "lstRecipients"
        Me.lstRecipients.Location = New System.Drawing.Point(12, 98)
        Me.lstRecipients.Size = New System.Drawing.Size(386, 184)
        Me.lstRecipients.TabIndex = 5
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 288)
        Me.btnSelectAll.Size = New System.Drawing.Size(100, 25)
        Me.btnSelectAll.TabIndex = 6
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Location = New System.Drawing.Point(118, 288)
        Me.btnDeselectAll.Size = New System.Drawing.Size(100, 25)
        Me.btnDeselectAll.TabIndex = 7
        Me.btnDeselectAll.Text = "Deselect All"
        Me.btnDeselectAll.UseVisualStyleBackColor = True
        '
        'lblCopy
        '
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.Location = New System.Drawing.Point(12, 325)
        Me.lblCopy.Size = New System.Drawing.Size(80, 20)
        Me.lblCopy.TabIndex = 8
        Me.lblCopy.Text = "Copy:"
        '
        'cboCopy
        '
        Me.cboCopy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCopy.FormattingEnabled = True
        Me.cboCopy.Name = "cboCopy"
        Me.cboCopy.Location = New System.Drawing.Point(98, 322)
        Me.cboCopy.Size = New System.Drawing.Size(150, 21)
        Me.cboCopy.TabIndex = 9
        '
        'gbxLayout
        '
        Me.gbxLayout.Controls.Add(Me.optLandscape)
        Me.gbxLayout.Controls.Add(Me.optPortrait)
        Me.gbxLayout.Name = "gbxLayout"
        Me.gbxLayout.Location = New System.Drawing.Point(12, 352)
        Me.gbxLayout.Size = New System.Drawing.Size(386, 50)
        Me.gbxLayout.TabIndex = 10
        Me.gbxLayout.TabStop = False
        Me.gbxLayout.Text = "Layout"
        '
        'optPortrait
        '
        Me.optPortrait.Checked = True
        Me.optPortrait.Name = "optPortrait"
        Me.optPortrait.Location = New System.Drawing.Point(10, 20)
        Me.optPortrait.Size = New System.Drawing.Size(100, 20)
        Me.optPortrait.TabIndex = 0
        Me.optPortrait.TabStop = True
        Me.optPortrait.Text = "Portrait"
        '
        'optLandscape
        '
        Me.optLandscape.Name = "optLandscape"
        Me.optLandscape.Location = New System.Drawing.Point(130, 20)
        Me.optLandscape.Size = New System.Drawing.Size(100, 20)
        Me.optLandscape.TabIndex = 1
        Me.optLandscape.Text = "Landscape"
        '
        'btnPreview
        '
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Location = New System.Drawing.Point(110, 414)
        Me.btnPreview.Size = New System.Drawing.Size(90, 27)
        Me.btnPreview.TabIndex = 11
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Location = New System.Drawing.Point(206, 414)
        Me.btnPrint.Size = New System.Drawing.Size(90, 27)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Location = New System.Drawing.Point(308, 414)
        Me.btnClose.Size = New System.Drawing.Size(90, 27)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pdTaxForms
        '
        Me.pdTaxForms.DocumentName = "Tax Forms"
        '
        'ppdTaxForms
        '
        Me.ppdTaxForms.ClientSize = New System.Drawing.Size(800, 600)
        Me.ppdTaxForms.Document = Me.pdTaxForms
        Me.ppdTaxForms.Name = "ppdTaxForms"
        Me.ppdTaxForms.Text = "Print Preview"
        '
        'TaxPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 453)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.gbxLayout)
        Me.Controls.Add(Me.cboCopy)
        Me.Controls.Add(Me.lblCopy)
        Me.Controls.Add(Me.btnDeselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.lstRecipients)
        Me.Controls.Add(Me.lblRecipients)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.lblPayer)
        Me.Controls.Add(Me.cboTaxForm)
        Me.Controls.Add(Me.lblTaxForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "TaxPrint"
        Me.Text = "Print Tax Forms"
        Me.gbxLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTaxForm As System.Windows.Forms.Label
    Friend WithEvents cboTaxForm As System.Windows.Forms.ComboBox
    Friend WithEvents lblPayer As System.Windows.Forms.Label
    Friend WithEvents cboPayer As System.Windows.Forms.ComboBox
    Friend WithEvents lblRecipients As System.Windows.Forms.Label
    Friend WithEvents lstRecipients As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents btnDeselectAll As System.Windows.Forms.Button
    Friend WithEvents lblCopy As System.Windows.Forms.Label
    Friend WithEvents cboCopy As System.Windows.Forms.ComboBox
    Friend WithEvents gbxLayout As System.Windows.Forms.GroupBox
    Friend WithEvents optPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents optLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pdTaxForms As System.Drawing.Printing.PrintDocument
    Friend WithEvents ppdTaxForms As System.Windows.Forms.PrintPreviewDialog
End Class
