<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep3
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCap1 = New System.Windows.Forms.Label()
        Me.lbName1 = New System.Windows.Forms.Label()
        Me.lblCap2 = New System.Windows.Forms.Label()
        Me.lbName2 = New System.Windows.Forms.Label()
        Me.lblCap3 = New System.Windows.Forms.Label()
        Me.lbCompany = New System.Windows.Forms.Label()
        Me.lblCap4 = New System.Windows.Forms.Label()
        Me.lbAddress1 = New System.Windows.Forms.Label()
        Me.lblCap5 = New System.Windows.Forms.Label()
        Me.lbAddress2 = New System.Windows.Forms.Label()
        Me.lblCap6 = New System.Windows.Forms.Label()
        Me.lbCity = New System.Windows.Forms.Label()
        Me.lblCap7 = New System.Windows.Forms.Label()
        Me.lbState = New System.Windows.Forms.Label()
        Me.lblCap8 = New System.Windows.Forms.Label()
        Me.lbZip = New System.Windows.Forms.Label()
        Me.lblCap9 = New System.Windows.Forms.Label()
        Me.lbPhone = New System.Windows.Forms.Label()
        Me.lblCap10 = New System.Windows.Forms.Label()
        Me.lbPhoneExt = New System.Windows.Forms.Label()
        Me.lblCap11 = New System.Windows.Forms.Label()
        Me.lbFax = New System.Windows.Forms.Label()
        Me.lblCap12 = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.lblEfileCost = New System.Windows.Forms.Label()
        Me.lblAccountMsg = New System.Windows.Forms.Label()
        Me.lbCreateAcct = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Size = New System.Drawing.Size(349, 20)
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Text = "Step 3: Confirm"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        '
        'lblCap1
        '
        Me.lblCap1.Location = New System.Drawing.Point(10, 37)
        Me.lblCap1.Size = New System.Drawing.Size(110, 18)
        Me.lblCap1.Text = "First name:"
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.TabIndex = 1
        '
        'lbName1
        '
        Me.lbName1.Location = New System.Drawing.Point(125, 34)
        Me.lbName1.Size = New System.Drawing.Size(230, 20)
        Me.lbName1.Text = ""
        Me.lbName1.Name = "lbName1"
        Me.lbName1.TabIndex = 2
        '
        'lblCap2
        '
        Me.lblCap2.Location = New System.Drawing.Point(10, 56)
        Me.lblCap2.Size = New System.Drawing.Size(110, 18)
        Me.lblCap2.Text = "Last name:"
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.TabIndex = 3
        '
        'lbName2
        '
        Me.lbName2.Location = New System.Drawing.Point(125, 53)
        Me.lbName2.Size = New System.Drawing.Size(230, 20)
        Me.lbName2.Text = ""
        Me.lbName2.Name = "lbName2"
        Me.lbName2.TabIndex = 4
        '
        'lblCap3
        '
        Me.lblCap3.Location = New System.Drawing.Point(10, 75)
        Me.lblCap3.Size = New System.Drawing.Size(110, 18)
        Me.lblCap3.Text = "Company:"
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.TabIndex = 5
        '
        'lbCompany
        '
        Me.lbCompany.Location = New System.Drawing.Point(125, 72)
        Me.lbCompany.Size = New System.Drawing.Size(230, 20)
        Me.lbCompany.Text = ""
        Me.lbCompany.Name = "lbCompany"
        Me.lbCompany.TabIndex = 6
        '
        'lblCap4
        '
        Me.lblCap4.Location = New System.Drawing.Point(10, 94)
        Me.lblCap4.Size = New System.Drawing.Size(110, 18)
        Me.lblCap4.Text = "Address 1:"
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.TabIndex = 7
        '
        'lbAddress1
        '
        Me.lbAddress1.Location = New System.Drawing.Point(125, 91)
        Me.lbAddress1.Size = New System.Drawing.Size(230, 20)
        Me.lbAddress1.Text = ""
        Me.lbAddress1.Name = "lbAddress1"
        Me.lbAddress1.TabIndex = 8
        '
        'lblCap5
        '
        Me.lblCap5.Location = New System.Drawing.Point(10, 113)
        Me.lblCap5.Size = New System.Drawing.Size(110, 18)
        Me.lblCap5.Text = "Address 2:"
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.TabIndex = 9
        '
        'lbAddress2
        '
        Me.lbAddress2.Location = New System.Drawing.Point(125, 110)
        Me.lbAddress2.Size = New System.Drawing.Size(230, 20)
        Me.lbAddress2.Text = ""
        Me.lbAddress2.Name = "lbAddress2"
        Me.lbAddress2.TabIndex = 10
        '
        'lblCap6
        '
        Me.lblCap6.Location = New System.Drawing.Point(10, 132)
        Me.lblCap6.Size = New System.Drawing.Size(110, 18)
        Me.lblCap6.Text = "City:"
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.TabIndex = 11
        '
        'lbCity
        '
        Me.lbCity.Location = New System.Drawing.Point(125, 129)
        Me.lbCity.Size = New System.Drawing.Size(230, 20)
        Me.lbCity.Text = ""
        Me.lbCity.Name = "lbCity"
        Me.lbCity.TabIndex = 12
        '
        'lblCap7
        '
        Me.lblCap7.Location = New System.Drawing.Point(10, 151)
        Me.lblCap7.Size = New System.Drawing.Size(110, 18)
        Me.lblCap7.Text = "State:"
        Me.lblCap7.Name = "lblCap7"
        Me.lblCap7.TabIndex = 13
        '
        'lbState
        '
        Me.lbState.Location = New System.Drawing.Point(125, 148)
        Me.lbState.Size = New System.Drawing.Size(230, 20)
        Me.lbState.Text = ""
        Me.lbState.Name = "lbState"
        Me.lbState.TabIndex = 14
        '
        'lblCap8
        '
        Me.lblCap8.Location = New System.Drawing.Point(10, 170)
        Me.lblCap8.Size = New System.Drawing.Size(110, 18)
        Me.lblCap8.Text = "Zip:"
        Me.lblCap8.Name = "lblCap8"
        Me.lblCap8.TabIndex = 15
        '
        'lbZip
        '
        Me.lbZip.Location = New System.Drawing.Point(125, 167)
        Me.lbZip.Size = New System.Drawing.Size(230, 20)
        Me.lbZip.Text = ""
        Me.lbZip.Name = "lbZip"
        Me.lbZip.TabIndex = 16
        '
        'lblCap9
        '
        Me.lblCap9.Location = New System.Drawing.Point(10, 189)
        Me.lblCap9.Size = New System.Drawing.Size(110, 18)
        Me.lblCap9.Text = "Phone:"
        Me.lblCap9.Name = "lblCap9"
        Me.lblCap9.TabIndex = 17
        '
        'lbPhone
        '
        Me.lbPhone.Location = New System.Drawing.Point(125, 186)
        Me.lbPhone.Size = New System.Drawing.Size(230, 20)
        Me.lbPhone.Text = ""
        Me.lbPhone.Name = "lbPhone"
        Me.lbPhone.TabIndex = 18
        '
        'lblCap10
        '
        Me.lblCap10.Location = New System.Drawing.Point(10, 208)
        Me.lblCap10.Size = New System.Drawing.Size(110, 18)
        Me.lblCap10.Text = "Phone ext.:"
        Me.lblCap10.Name = "lblCap10"
        Me.lblCap10.TabIndex = 19
        '
        'lbPhoneExt
        '
        Me.lbPhoneExt.Location = New System.Drawing.Point(125, 205)
        Me.lbPhoneExt.Size = New System.Drawing.Size(230, 20)
        Me.lbPhoneExt.Text = ""
        Me.lbPhoneExt.Name = "lbPhoneExt"
        Me.lbPhoneExt.TabIndex = 20
        '
        'lblCap11
        '
        Me.lblCap11.Location = New System.Drawing.Point(10, 227)
        Me.lblCap11.Size = New System.Drawing.Size(110, 18)
        Me.lblCap11.Text = "Fax:"
        Me.lblCap11.Name = "lblCap11"
        Me.lblCap11.TabIndex = 21
        '
        'lbFax
        '
        Me.lbFax.Location = New System.Drawing.Point(125, 224)
        Me.lbFax.Size = New System.Drawing.Size(230, 20)
        Me.lbFax.Text = ""
        Me.lbFax.Name = "lbFax"
        Me.lbFax.TabIndex = 22
        '
        'lblCap12
        '
        Me.lblCap12.Location = New System.Drawing.Point(10, 246)
        Me.lblCap12.Size = New System.Drawing.Size(110, 18)
        Me.lblCap12.Text = "Email:"
        Me.lblCap12.Name = "lblCap12"
        Me.lblCap12.TabIndex = 23
        '
        'lbEmail
        '
        Me.lbEmail.Location = New System.Drawing.Point(125, 243)
        Me.lbEmail.Size = New System.Drawing.Size(230, 20)
        Me.lbEmail.Text = ""
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.TabIndex = 24
        '
        'lblEfileCost
        '
        Me.lblEfileCost.Location = New System.Drawing.Point(10, 266)
        Me.lblEfileCost.Size = New System.Drawing.Size(349, 30)
        Me.lblEfileCost.Text = "Note:  First {0} filings are free."
        Me.lblEfileCost.Name = "lblEfileCost"
        Me.lblEfileCost.TabIndex = 25
        '
        'lblAccountMsg
        '
        Me.lblAccountMsg.Location = New System.Drawing.Point(10, 296)
        Me.lblAccountMsg.Size = New System.Drawing.Size(349, 18)
        Me.lblAccountMsg.Text = "Please check the information above."
        Me.lblAccountMsg.Name = "lblAccountMsg"
        Me.lblAccountMsg.TabIndex = 26
        '
        'lbCreateAcct
        '
        Me.lbCreateAcct.Location = New System.Drawing.Point(10, 312)
        Me.lbCreateAcct.Size = New System.Drawing.Size(349, 18)
        Me.lbCreateAcct.Text = "Click ""Create Account"" to create the account."
        Me.lbCreateAcct.Name = "lbCreateAcct"
        Me.lbCreateAcct.TabIndex = 27
        '
        'CreateAccountStep3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbCreateAcct)
        Me.Controls.Add(Me.lblAccountMsg)
        Me.Controls.Add(Me.lblEfileCost)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.lblCap12)
        Me.Controls.Add(Me.lbFax)
        Me.Controls.Add(Me.lblCap11)
        Me.Controls.Add(Me.lbPhoneExt)
        Me.Controls.Add(Me.lblCap10)
        Me.Controls.Add(Me.lbPhone)
        Me.Controls.Add(Me.lblCap9)
        Me.Controls.Add(Me.lbZip)
        Me.Controls.Add(Me.lblCap8)
        Me.Controls.Add(Me.lbState)
        Me.Controls.Add(Me.lblCap7)
        Me.Controls.Add(Me.lbCity)
        Me.Controls.Add(Me.lblCap6)
        Me.Controls.Add(Me.lbAddress2)
        Me.Controls.Add(Me.lblCap5)
        Me.Controls.Add(Me.lbAddress1)
        Me.Controls.Add(Me.lblCap4)
        Me.Controls.Add(Me.lbCompany)
        Me.Controls.Add(Me.lblCap3)
        Me.Controls.Add(Me.lbName2)
        Me.Controls.Add(Me.lblCap2)
        Me.Controls.Add(Me.lbName1)
        Me.Controls.Add(Me.lblCap1)
        Me.Controls.Add(Me.Label6)
        Me.Name = "CreateAccountStep3"
        Me.Size = New System.Drawing.Size(369, 330)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCap1 As System.Windows.Forms.Label
    Friend WithEvents lbName1 As System.Windows.Forms.Label
    Friend WithEvents lblCap2 As System.Windows.Forms.Label
    Friend WithEvents lbName2 As System.Windows.Forms.Label
    Friend WithEvents lblCap3 As System.Windows.Forms.Label
    Friend WithEvents lbCompany As System.Windows.Forms.Label
    Friend WithEvents lblCap4 As System.Windows.Forms.Label
    Friend WithEvents lbAddress1 As System.Windows.Forms.Label
    Friend WithEvents lblCap5 As System.Windows.Forms.Label
    Friend WithEvents lbAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblCap6 As System.Windows.Forms.Label
    Friend WithEvents lbCity As System.Windows.Forms.Label
    Friend WithEvents lblCap7 As System.Windows.Forms.Label
    Friend WithEvents lbState As System.Windows.Forms.Label
    Friend WithEvents lblCap8 As System.Windows.Forms.Label
    Friend WithEvents lbZip As System.Windows.Forms.Label
    Friend WithEvents lblCap9 As System.Windows.Forms.Label
    Friend WithEvents lbPhone As System.Windows.Forms.Label
    Friend WithEvents lblCap10 As System.Windows.Forms.Label
    Friend WithEvents lbPhoneExt As System.Windows.Forms.Label
    Friend WithEvents lblCap11 As System.Windows.Forms.Label
    Friend WithEvents lbFax As System.Windows.Forms.Label
    Friend WithEvents lblCap12 As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents lblEfileCost As System.Windows.Forms.Label
    Friend WithEvents lblAccountMsg As System.Windows.Forms.Label
    Friend WithEvents lbCreateAcct As System.Windows.Forms.Label
End Class
