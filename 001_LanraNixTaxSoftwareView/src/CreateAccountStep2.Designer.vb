<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep2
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
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.lblCap2 = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.lblCap3 = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.lblCap4 = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.lblCap5 = New System.Windows.Forms.Label()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.lblCap6 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.lblCap7 = New System.Windows.Forms.Label()
        Me.cbbState = New System.Windows.Forms.ComboBox()
        Me.lblCap8 = New System.Windows.Forms.Label()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.lblCap9 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lblCap10 = New System.Windows.Forms.Label()
        Me.txtPhoneExt = New System.Windows.Forms.TextBox()
        Me.lblCap11 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblCap12 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblTitle.Size = New System.Drawing.Size(349, 20)
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Text = "Step 2: Contact information"
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 0
        '
        'lblCap1
        '
        Me.lblCap1.Location = New System.Drawing.Point(10, 43)
        Me.lblCap1.Size = New System.Drawing.Size(110, 18)
        Me.lblCap1.Text = "First name:"
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.TabIndex = 1
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(125, 40)
        Me.txtName1.Size = New System.Drawing.Size(230, 20)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.TabIndex = 2
        '
        'lblCap2
        '
        Me.lblCap2.Location = New System.Drawing.Point(10, 67)
        Me.lblCap2.Size = New System.Drawing.Size(110, 18)
        Me.lblCap2.Text = "Last name:"
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.TabIndex = 3
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(125, 64)
        Me.txtName2.Size = New System.Drawing.Size(230, 20)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.TabIndex = 4
        '
        'lblCap3
        '
        Me.lblCap3.Location = New System.Drawing.Point(10, 91)
        Me.lblCap3.Size = New System.Drawing.Size(110, 18)
        Me.lblCap3.Text = "Company:"
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.TabIndex = 5
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(125, 88)
        Me.txtCompany.Size = New System.Drawing.Size(230, 20)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.TabIndex = 6
        '
        'lblCap4
        '
        Me.lblCap4.Location = New System.Drawing.Point(10, 115)
        Me.lblCap4.Size = New System.Drawing.Size(110, 18)
        Me.lblCap4.Text = "Address 1:"
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.TabIndex = 7
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(125, 112)
        Me.txtAddress1.Size = New System.Drawing.Size(230, 20)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.TabIndex = 8
        '
        'lblCap5
        '
        Me.lblCap5.Location = New System.Drawing.Point(10, 139)
        Me.lblCap5.Size = New System.Drawing.Size(110, 18)
        Me.lblCap5.Text = "Address 2:"
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.TabIndex = 9
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(125, 136)
        Me.txtAddress2.Size = New System.Drawing.Size(230, 20)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.TabIndex = 10
        '
        'lblCap6
        '
        Me.lblCap6.Location = New System.Drawing.Point(10, 163)
        Me.lblCap6.Size = New System.Drawing.Size(110, 18)
        Me.lblCap6.Text = "City:"
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.TabIndex = 11
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(125, 160)
        Me.txtCity.Size = New System.Drawing.Size(230, 20)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.TabIndex = 12
        '
        'lblCap7
        '
        Me.lblCap7.Location = New System.Drawing.Point(10, 187)
        Me.lblCap7.Size = New System.Drawing.Size(110, 18)
        Me.lblCap7.Text = "State:"
        Me.lblCap7.Name = "lblCap7"
        Me.lblCap7.TabIndex = 13
        '
        'cbbState
        '
        Me.cbbState.Location = New System.Drawing.Point(125, 184)
        Me.cbbState.Size = New System.Drawing.Size(230, 20)
        Me.cbbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbState.Name = "cbbState"
        Me.cbbState.TabIndex = 14
        '
        'lblCap8
        '
        Me.lblCap8.Location = New System.Drawing.Point(10, 211)
        Me.lblCap8.Size = New System.Drawing.Size(110, 18)
        Me.lblCap8.Text = "Zip:"
        Me.lblCap8.Name = "lblCap8"
        Me.lblCap8.TabIndex = 15
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(125, 208)
        Me.txtZip.Size = New System.Drawing.Size(230, 20)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.TabIndex = 16
        '
        'lblCap9
        '
        Me.lblCap9.Location = New System.Drawing.Point(10, 235)
        Me.lblCap9.Size = New System.Drawing.Size(110, 18)
        Me.lblCap9.Text = "Phone:"
        Me.lblCap9.Name = "lblCap9"
        Me.lblCap9.TabIndex = 17
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(125, 232)
        Me.txtPhone.Size = New System.Drawing.Size(230, 20)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.TabIndex = 18
        '
        'lblCap10
        '
        Me.lblCap10.Location = New System.Drawing.Point(10, 259)
        Me.lblCap10.Size = New System.Drawing.Size(110, 18)
        Me.lblCap10.Text = "Phone ext.:"
        Me.lblCap10.Name = "lblCap10"
        Me.lblCap10.TabIndex = 19
        '
        'txtPhoneExt
        '
        Me.txtPhoneExt.Location = New System.Drawing.Point(125, 256)
        Me.txtPhoneExt.Size = New System.Drawing.Size(230, 20)
        Me.txtPhoneExt.Name = "txtPhoneExt"
        Me.txtPhoneExt.TabIndex = 20
        '
        'lblCap11
        '
        Me.lblCap11.Location = New System.Drawing.Point(10, 283)
        Me.lblCap11.Size = New System.Drawing.Size(110, 18)
        Me.lblCap11.Text = "Fax:"
        Me.lblCap11.Name = "lblCap11"
        Me.lblCap11.TabIndex = 21
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(125, 280)
        Me.txtFax.Size = New System.Drawing.Size(230, 20)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.TabIndex = 22
        '
        'lblCap12
        '
        Me.lblCap12.Location = New System.Drawing.Point(10, 307)
        Me.lblCap12.Size = New System.Drawing.Size(110, 18)
        Me.lblCap12.Text = "Email:"
        Me.lblCap12.Name = "lblCap12"
        Me.lblCap12.TabIndex = 23
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(125, 304)
        Me.txtEmail.Size = New System.Drawing.Size(230, 20)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 24
        '
        'CreateAccountStep2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblCap12)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblCap11)
        Me.Controls.Add(Me.txtPhoneExt)
        Me.Controls.Add(Me.lblCap10)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblCap9)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.lblCap8)
        Me.Controls.Add(Me.cbbState)
        Me.Controls.Add(Me.lblCap7)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblCap6)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.lblCap5)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.lblCap4)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.lblCap3)
        Me.Controls.Add(Me.txtName2)
        Me.Controls.Add(Me.lblCap2)
        Me.Controls.Add(Me.txtName1)
        Me.Controls.Add(Me.lblCap1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "CreateAccountStep2"
        Me.Size = New System.Drawing.Size(369, 330)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCap1 As System.Windows.Forms.Label
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCap2 As System.Windows.Forms.Label
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCap3 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents lblCap4 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCap5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCap6 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblCap7 As System.Windows.Forms.Label
    Friend WithEvents cbbState As System.Windows.Forms.ComboBox
    Friend WithEvents lblCap8 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents lblCap9 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblCap10 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneExt As System.Windows.Forms.TextBox
    Friend WithEvents lblCap11 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblCap12 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
End Class
