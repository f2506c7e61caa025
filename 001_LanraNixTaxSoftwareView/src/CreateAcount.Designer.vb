<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CreateAcount
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.btnPreStep = New System.Windows.Forms.Button()
        Me.btnNextStep = New System.Windows.Forms.Button()
        Me.CreateAccountStep11 = New CreateAccountStep1()
        Me.CreateAccountStep21 = New CreateAccountStep2()
        Me.CreateAccountStep31 = New CreateAccountStep3()
        Me.SuspendLayout()
        '
        'btnPreStep
        '
        Me.btnPreStep.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPreStep.Location = New System.Drawing.Point(22, 376)
        Me.btnPreStep.Name = "btnPreStep"
        Me.btnPreStep.Size = New System.Drawing.Size(149, 25)
        Me.btnPreStep.TabIndex = 1
        Me.btnPreStep.Text = "Cancel"
        Me.btnPreStep.UseVisualStyleBackColor = False
        '
        'btnNextStep
        '
        Me.btnNextStep.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNextStep.Location = New System.Drawing.Point(217, 376)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.Size = New System.Drawing.Size(149, 25)
        Me.btnNextStep.TabIndex = 2
        Me.btnNextStep.Text = "Continue to Next Step"
        Me.btnNextStep.UseVisualStyleBackColor = False
        '
        'CreateAccountStep11
        '
        Me.CreateAccountStep11.Location = New System.Drawing.Point(12, 12)
        Me.CreateAccountStep11.Name = "CreateAccountStep11"
        Me.CreateAccountStep11.Size = New System.Drawing.Size(369, 330)
        Me.CreateAccountStep11.TabIndex = 0
        '
        'CreateAccountStep21
        '
        Me.CreateAccountStep21.Location = New System.Drawing.Point(12, 12)
        Me.CreateAccountStep21.Name = "CreateAccountStep21"
        Me.CreateAccountStep21.Size = New System.Drawing.Size(369, 330)
        Me.CreateAccountStep21.TabIndex = 3
        Me.CreateAccountStep21.Visible = False
        '
        'CreateAccountStep31
        '
        Me.CreateAccountStep31.Location = New System.Drawing.Point(12, 12)
        Me.CreateAccountStep31.Name = "CreateAccountStep31"
        Me.CreateAccountStep31.Size = New System.Drawing.Size(369, 330)
        Me.CreateAccountStep31.TabIndex = 4
        Me.CreateAccountStep31.Visible = False
        '
        'CreateAcount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 431)
        Me.Controls.Add(Me.btnNextStep)
        Me.Controls.Add(Me.btnPreStep)
        Me.Controls.Add(Me.CreateAccountStep11)
        Me.Controls.Add(Me.CreateAccountStep31)
        Me.Controls.Add(Me.CreateAccountStep21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "CreateAcount"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Create Acount"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CreateAccountStep11 As CreateAccountStep1
    Friend WithEvents btnPreStep As Button
    Friend WithEvents btnNextStep As Button
    Friend WithEvents CreateAccountStep21 As CreateAccountStep2
    Friend WithEvents CreateAccountStep31 As CreateAccountStep3
End Class
