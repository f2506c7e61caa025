<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblCap1 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblCap2 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblCap3 = New System.Windows.Forms.Label()
        Me.txtConfirmPass = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblTitle.Size = New System.Drawing.Size(349, 20)
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Text = "Step 1: E-file account login"
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 0
        '
        'lblCap1
        '
        Me.lblCap1.Location = New System.Drawing.Point(10, 43)
        Me.lblCap1.Size = New System.Drawing.Size(110, 18)
        Me.lblCap1.Text = "Email:"
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(125, 40)
        Me.txtEmail.Size = New System.Drawing.Size(230, 20)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 2
        '
        'lblCap2
        '
        Me.lblCap2.Location = New System.Drawing.Point(10, 67)
        Me.lblCap2.Size = New System.Drawing.Size(110, 18)
        Me.lblCap2.Text = "Password:"
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.TabIndex = 3
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(125, 64)
        Me.txtPassword.Size = New System.Drawing.Size(230, 20)
        Me.txtPassword.UseSystemPasswordChar = True
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.TabIndex = 4
        '
        'lblCap3
        '
        Me.lblCap3.Location = New System.Drawing.Point(10, 91)
        Me.lblCap3.Size = New System.Drawing.Size(110, 18)
        Me.lblCap3.Text = "Confirm password:"
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.TabIndex = 5
        '
        'txtConfirmPass
        '
        Me.txtConfirmPass.Location = New System.Drawing.Point(125, 88)
        Me.txtConfirmPass.Size = New System.Drawing.Size(230, 20)
        Me.txtConfirmPass.UseSystemPasswordChar = True
        Me.txtConfirmPass.Name = "txtConfirmPass"
        Me.txtConfirmPass.TabIndex = 6
        '
        'CreateAccountStep1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtConfirmPass)
        Me.Controls.Add(Me.lblCap3)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblCap2)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblCap1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "CreateAccountStep1"
        Me.Size = New System.Drawing.Size(369, 330)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCap1 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblCap2 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblCap3 As System.Windows.Forms.Label
    Friend WithEvents txtConfirmPass As System.Windows.Forms.TextBox
End Class
