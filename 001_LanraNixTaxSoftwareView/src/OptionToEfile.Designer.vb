Option Strict On
Option Explicit On


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionToEfile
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnLater = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbNew = New System.Windows.Forms.Label()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.Location = New System.Drawing.Point(263, 190)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOK.Size = New System.Drawing.Size(90, 25)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Show me now"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnLater
        '
        Me.btnLater.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnLater.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnLater.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLater.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnLater.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLater.Location = New System.Drawing.Point(148, 190)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLater.Size = New System.Drawing.Size(90, 25)
        Me.btnLater.TabIndex = 2
        Me.btnLater.TabStop = False
        Me.btnLater.Text = "Maybe Later"
        Me.btnLater.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(9, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(375, 70)
        Me.Label2.TabIndex = 593
        Me.Label2.Text = "All of your payers and recipients will be available for you online." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You will still r" & _
    "eceive the same efile credits." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interested in trying?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(9, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 55)
        Me.Label1.TabIndex = 592
        Me.Label1.Text = "File your W-2s and 1099s online.  Everything is done online eliminating the need f" & _
    "or paper.  Saving you time, money and resources."
        '
        'lbNew
        '
        Me.lbNew.AutoSize = True
        Me.lbNew.BackColor = System.Drawing.Color.Transparent
        Me.lbNew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNew.Location = New System.Drawing.Point(9, 9)
        Me.lbNew.Name = "lbNew"
        Me.lbNew.Size = New System.Drawing.Size(112, 19)
        Me.lbNew.TabIndex = 596
        Me.lbNew.Text = "NEW for 2018"
        '
        'btnNo
        '
        Me.btnNo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNo.Location = New System.Drawing.Point(33, 190)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNo.Size = New System.Drawing.Size(90, 25)
        Me.btnNo.TabIndex = 1
        Me.btnNo.TabStop = False
        Me.btnNo.Text = "Not Interested"
        Me.btnNo.UseVisualStyleBackColor = False
        '
        'OptionToEfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Menu
        Me.ClientSize = New System.Drawing.Size(384, 234)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.lbNew)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionToEfile"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Efile Option"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnOK As System.Windows.Forms.Button
    Public WithEvents btnLater As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbNew As System.Windows.Forms.Label
    Public WithEvents btnNo As System.Windows.Forms.Button
End Class
