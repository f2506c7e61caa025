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
        Me.gbxLayout = New System.Windows.Forms.GroupBox()
        Me.optPortrait = New System.Windows.Forms.RadioButton()
        Me.optLandscape = New System.Windows.Forms.RadioButton()
        Me.gbxLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTaxForm
        '
        Me.lblTaxForm.Location = New System.Drawing.Point(12, 15)
        Me.lblTaxForm.Name = "lblTaxForm"
        Me.lblTaxForm.Size = New System.Drawing.Size(80, 20)
        Me.lblTaxForm.TabIndex = 0
        Me.lblTaxForm.Text = "Tax form:"
        '
        'cboTaxForm
        '
        Me.cboTaxForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxForm.FormattingEnabled = True
        Me.cboTaxForm.Location = New System.Drawing.Point(98, 12)
        Me.cboTaxForm.Name = "cboTaxForm"
        Me.cboTaxForm.Size = New System.Drawing.Size(200, 21)
        Me.cboTaxForm.TabIndex = 1
        '
        'gbxLayout
        '
        Me.gbxLayout.Controls.Add(Me.optLandscape)
        Me.gbxLayout.Controls.Add(Me.optPortrait)
        Me.gbxLayout.Location = New System.Drawing.Point(12, 45)
        Me.gbxLayout.Name = "gbxLayout"
        Me.gbxLayout.Size = New System.Drawing.Size(286, 50)
        Me.gbxLayout.TabIndex = 2
        Me.gbxLayout.TabStop = False
        Me.gbxLayout.Text = "Layout"
        '
        'optPortrait
        '
        Me.optPortrait.Location = New System.Drawing.Point(10, 20)
        Me.optPortrait.Name = "optPortrait"
        Me.optPortrait.Size = New System.Drawing.Size(100, 20)
        Me.optPortrait.TabIndex = 0
        Me.optPortrait.Text = "Portrait"
        '
        'optLandscape
        '
        Me.optLandscape.Location = New System.Drawing.Point(130, 20)
        Me.optLandscape.Name = "optLandscape"
        Me.optLandscape.Size = New System.Drawing.Size(100, 20)
        Me.optLandscape.TabIndex = 1
        Me.optLandscape.Text = "Landscape"
        '
        'TaxPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 107)
        Me.Controls.Add(Me.gbxLayout)
        Me.Controls.Add(Me.cboTaxForm)
        Me.Controls.Add(Me.lblTaxForm)
        Me.Name = "TaxPrint"
        Me.Text = "Print Tax Forms"
        Me.gbxLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTaxForm As System.Windows.Forms.Label
    Friend WithEvents cboTaxForm As System.Windows.Forms.ComboBox
    Friend WithEvents gbxLayout As System.Windows.Forms.GroupBox
    Friend WithEvents optPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents optLandscape As System.Windows.Forms.RadioButton
End Class
