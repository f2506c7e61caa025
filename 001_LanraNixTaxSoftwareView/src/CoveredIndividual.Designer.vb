<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoveredIndividual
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
		Me.Label7 = New System.Windows.Forms.Label()
		Me.lbLine = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.txtFirstName = New System.Windows.Forms.TextBox()
		Me.txtMiName = New System.Windows.Forms.TextBox()
		Me.txtLastName = New System.Windows.Forms.TextBox()
		Me.txtSuffix = New System.Windows.Forms.TextBox()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.Button3 = New System.Windows.Forms.Button()
		Me.txtSSN = New System.Windows.Forms.TextBox()
		Me.txtDOB = New System.Windows.Forms.TextBox()
		Me.SuspendLayout()
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Location = New System.Drawing.Point(10, 9)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(109, 14)
		Me.Label7.TabIndex = 398
		Me.Label7.Text = "Covered Individual"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'lbLine
		'
		Me.lbLine.AutoSize = True
		Me.lbLine.BackColor = System.Drawing.Color.Transparent
		Me.lbLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbLine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbLine.ForeColor = System.Drawing.Color.Black
		Me.lbLine.Location = New System.Drawing.Point(20, 24)
		Me.lbLine.Name = "lbLine"
		Me.lbLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbLine.Size = New System.Drawing.Size(49, 14)
		Me.lbLine.TabIndex = 399
		Me.lbLine.Text = "Line: 17"
		Me.lbLine.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(15, 53)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(69, 14)
		Me.Label1.TabIndex = 400
		Me.Label1.Text = "First Name:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(15, 73)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(81, 14)
		Me.Label2.TabIndex = 401
		Me.Label2.Text = "Middle Name:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(15, 93)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(68, 14)
		Me.Label3.TabIndex = 402
		Me.Label3.Text = "Last Name:"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(15, 113)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(41, 14)
		Me.Label4.TabIndex = 403
		Me.Label4.Text = "Suffix:"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'txtFirstName
		'
		Me.txtFirstName.BackColor = System.Drawing.Color.White
		Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFirstName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFirstName.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtFirstName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFirstName.Location = New System.Drawing.Point(123, 52)
		Me.txtFirstName.MaxLength = 20
		Me.txtFirstName.Multiline = True
		Me.txtFirstName.Name = "txtFirstName"
		Me.txtFirstName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFirstName.Size = New System.Drawing.Size(150, 16)
		Me.txtFirstName.TabIndex = 1
		'
		'txtMiName
		'
		Me.txtMiName.BackColor = System.Drawing.Color.White
		Me.txtMiName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtMiName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMiName.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtMiName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMiName.Location = New System.Drawing.Point(123, 72)
		Me.txtMiName.MaxLength = 1
		Me.txtMiName.Multiline = True
		Me.txtMiName.Name = "txtMiName"
		Me.txtMiName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMiName.Size = New System.Drawing.Size(150, 16)
		Me.txtMiName.TabIndex = 2
		'
		'txtLastName
		'
		Me.txtLastName.BackColor = System.Drawing.Color.White
		Me.txtLastName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtLastName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLastName.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtLastName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLastName.Location = New System.Drawing.Point(123, 92)
		Me.txtLastName.MaxLength = 20
		Me.txtLastName.Multiline = True
		Me.txtLastName.Name = "txtLastName"
		Me.txtLastName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLastName.Size = New System.Drawing.Size(150, 16)
		Me.txtLastName.TabIndex = 3
		'
		'txtSuffix
		'
		Me.txtSuffix.BackColor = System.Drawing.Color.White
		Me.txtSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtSuffix.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSuffix.Location = New System.Drawing.Point(123, 112)
		Me.txtSuffix.MaxLength = 3
		Me.txtSuffix.Multiline = True
		Me.txtSuffix.Name = "txtSuffix"
		Me.txtSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSuffix.Size = New System.Drawing.Size(150, 16)
		Me.txtSuffix.TabIndex = 4
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Button1.Enabled = False
		Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button1.Location = New System.Drawing.Point(15, 150)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(75, 25)
		Me.Button1.TabIndex = 5
		Me.Button1.Text = "Delete"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button2.Location = New System.Drawing.Point(117, 150)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(75, 25)
		Me.Button2.TabIndex = 6
		Me.Button2.Text = "Cancel"
		Me.Button2.UseVisualStyleBackColor = False
		'
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Button3.Enabled = False
		Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.Location = New System.Drawing.Point(200, 150)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(75, 25)
		Me.Button3.TabIndex = 7
		Me.Button3.Text = "Save"
		Me.Button3.UseVisualStyleBackColor = False
		'
		'txtSSN
		'
		Me.txtSSN.BackColor = System.Drawing.Color.White
		Me.txtSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtSSN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSSN.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtSSN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSSN.Location = New System.Drawing.Point(15, 130)
		Me.txtSSN.MaxLength = 11
		Me.txtSSN.Multiline = True
		Me.txtSSN.Name = "txtSSN"
		Me.txtSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSSN.Size = New System.Drawing.Size(92, 16)
		Me.txtSSN.TabIndex = 404
		Me.txtSSN.TabStop = False
		Me.txtSSN.Visible = False
		'
		'txtDOB
		'
		Me.txtDOB.BackColor = System.Drawing.Color.White
		Me.txtDOB.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtDOB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDOB.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.txtDOB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOB.Location = New System.Drawing.Point(123, 130)
		Me.txtDOB.MaxLength = 10
		Me.txtDOB.Multiline = True
		Me.txtDOB.Name = "txtDOB"
		Me.txtDOB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDOB.Size = New System.Drawing.Size(92, 16)
		Me.txtDOB.TabIndex = 405
		Me.txtDOB.TabStop = False
		Me.txtDOB.Visible = False
		'
		'CoveredIndividual
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Menu
		Me.ClientSize = New System.Drawing.Size(287, 187)
		Me.ControlBox = False
		Me.Controls.Add(Me.txtDOB)
		Me.Controls.Add(Me.txtSSN)
		Me.Controls.Add(Me.Button3)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.txtSuffix)
		Me.Controls.Add(Me.txtLastName)
		Me.Controls.Add(Me.txtMiName)
		Me.Controls.Add(Me.txtFirstName)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lbLine)
		Me.Controls.Add(Me.Label7)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "CoveredIndividual"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.Text = "Form"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Public WithEvents Label7 As Label
    Public WithEvents lbLine As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents txtFirstName As TextBox
    Public WithEvents txtMiName As TextBox
    Public WithEvents txtLastName As TextBox
    Public WithEvents txtSuffix As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Public WithEvents txtSSN As TextBox
    Public WithEvents txtDOB As TextBox
End Class
