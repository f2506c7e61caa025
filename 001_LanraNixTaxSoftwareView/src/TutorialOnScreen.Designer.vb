<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TutorialOnScreen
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

    Public WithEvents tabTutorial As System.Windows.Forms.TabControl
    Public WithEvents TabACAguide As System.Windows.Forms.TabControl
    Friend WithEvents chkDoNotShow As System.Windows.Forms.CheckBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents tutPage0 As System.Windows.Forms.TabPage
    Friend WithEvents tutLabel0 As System.Windows.Forms.Label
    Friend WithEvents tutPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tutLabel1 As System.Windows.Forms.Label
    Friend WithEvents tutPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tutLabel2 As System.Windows.Forms.Label
    Friend WithEvents tutPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tutLabel3 As System.Windows.Forms.Label
    Friend WithEvents tutPage4 As System.Windows.Forms.TabPage
    Friend WithEvents tutLabel4 As System.Windows.Forms.Label
    Friend WithEvents acaPage0 As System.Windows.Forms.TabPage
    Friend WithEvents acaLabel0 As System.Windows.Forms.Label
    Friend WithEvents acaPage1 As System.Windows.Forms.TabPage
    Friend WithEvents acaLabel1 As System.Windows.Forms.Label
    Friend WithEvents acaPage2 As System.Windows.Forms.TabPage
    Friend WithEvents acaLabel2 As System.Windows.Forms.Label
    Friend WithEvents acaPage3 As System.Windows.Forms.TabPage
    Friend WithEvents acaLabel3 As System.Windows.Forms.Label
    Friend WithEvents acaPage4 As System.Windows.Forms.TabPage
    Friend WithEvents acaLabel4 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tabTutorial = New System.Windows.Forms.TabControl()
        Me.TabACAguide = New System.Windows.Forms.TabControl()
        Me.chkDoNotShow = New System.Windows.Forms.CheckBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.tutPage0 = New System.Windows.Forms.TabPage()
        Me.tutLabel0 = New System.Windows.Forms.Label()
        Me.tutPage1 = New System.Windows.Forms.TabPage()
        Me.tutLabel1 = New System.Windows.Forms.Label()
        Me.tutPage2 = New System.Windows.Forms.TabPage()
        Me.tutLabel2 = New System.Windows.Forms.Label()
        Me.tutPage3 = New System.Windows.Forms.TabPage()
        Me.tutLabel3 = New System.Windows.Forms.Label()
        Me.tutPage4 = New System.Windows.Forms.TabPage()
        Me.tutLabel4 = New System.Windows.Forms.Label()
        Me.acaPage0 = New System.Windows.Forms.TabPage()
        Me.acaLabel0 = New System.Windows.Forms.Label()
        Me.acaPage1 = New System.Windows.Forms.TabPage()
        Me.acaLabel1 = New System.Windows.Forms.Label()
        Me.acaPage2 = New System.Windows.Forms.TabPage()
        Me.acaLabel2 = New System.Windows.Forms.Label()
        Me.acaPage3 = New System.Windows.Forms.TabPage()
        Me.acaLabel3 = New System.Windows.Forms.Label()
        Me.acaPage4 = New System.Windows.Forms.TabPage()
        Me.acaLabel4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'tutLabel0
        '
        Me.tutLabel0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tutLabel0.Name = "tutLabel0"
        Me.tutLabel0.Padding = New System.Windows.Forms.Padding(8)
        Me.tutLabel0.Text = "Welcome. These steps walk you through preparing your forms. Use the tabs to move from step to step."
        '
        'tutPage0
        '
        Me.tutPage0.Controls.Add(Me.tutLabel0)
        Me.tutPage0.Name = "tutPage0"
        Me.tutPage0.Text = "Welcome"
        Me.tutPage0.UseVisualStyleBackColor = True
        '
        'tutLabel1
        '
        Me.tutLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tutLabel1.Name = "tutLabel1"
        Me.tutLabel1.Padding = New System.Windows.Forms.Padding(8)
        Me.tutLabel1.Text = "Step 1: Open Payers & Recipients > Manage Payers & Recipients. Add each payer, then the recipients of that payer."
        '
        'tutPage1
        '
        Me.tutPage1.Controls.Add(Me.tutLabel1)
        Me.tutPage1.Name = "tutPage1"
        Me.tutPage1.Text = "Payers && Recipients"
        Me.tutPage1.UseVisualStyleBackColor = True
        '
        'tutLabel2
        '
        Me.tutLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tutLabel2.Name = "tutLabel2"
        Me.tutLabel2.Padding = New System.Windows.Forms.Padding(8)
        Me.tutLabel2.Text = "Step 2: Check each payer's and recipient's name, tax ID and address. The IRS matches forms by tax ID."
        '
        'tutPage2
        '
        Me.tutPage2.Controls.Add(Me.tutLabel2)
        Me.tutPage2.Name = "tutPage2"
        Me.tutPage2.Text = "Review"
        Me.tutPage2.UseVisualStyleBackColor = True
        '
        'tutLabel3
        '
        Me.tutLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tutLabel3.Name = "tutLabel3"
        Me.tutLabel3.Padding = New System.Windows.Forms.Padding(8)
        Me.tutLabel3.Text = "Step 3: Open the Tax Forms menu and choose a form. Select a payer on the left, then enter the form of each recipient."
        '
        'tutPage3
        '
        Me.tutPage3.Controls.Add(Me.tutLabel3)
        Me.tutPage3.Name = "tutPage3"
        Me.tutPage3.Text = "Tax Forms"
        Me.tutPage3.UseVisualStyleBackColor = True
        '
        'tutLabel4
        '
        Me.tutLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tutLabel4.Name = "tutLabel4"
        Me.tutLabel4.Padding = New System.Windows.Forms.Padding(8)
        Me.tutLabel4.Text = "Step 4: Open Print Forms > Print Tax Forms to print the recipient copies and the IRS copies, or e-file them from the E-File menu."
        '
        'tutPage4
        '
        Me.tutPage4.Controls.Add(Me.tutLabel4)
        Me.tutPage4.Name = "tutPage4"
        Me.tutPage4.Text = "Print"
        Me.tutPage4.UseVisualStyleBackColor = True
        '
        'tabTutorial
        '
        Me.tabTutorial.Controls.AddRange(New System.Windows.Forms.Control() {Me.tutPage0, Me.tutPage1, Me.tutPage2, Me.tutPage3, Me.tutPage4})
        Me.tabTutorial.Location = New System.Drawing.Point(8, 8)
        Me.tabTutorial.Name = "tabTutorial"
        Me.tabTutorial.SelectedIndex = 0
        Me.tabTutorial.Size = New System.Drawing.Size(420, 200)
        '
        'acaLabel0
        '
        Me.acaLabel0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaLabel0.Name = "acaLabel0"
        Me.acaLabel0.Padding = New System.Windows.Forms.Padding(8)
        Me.acaLabel0.Text = "Welcome. These steps walk you through preparing your ACA forms. Use the tabs to move from step to step."
        '
        'acaPage0
        '
        Me.acaPage0.Controls.Add(Me.acaLabel0)
        Me.acaPage0.Name = "acaPage0"
        Me.acaPage0.Text = "Welcome"
        Me.acaPage0.UseVisualStyleBackColor = True
        '
        'acaLabel1
        '
        Me.acaLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaLabel1.Name = "acaLabel1"
        Me.acaLabel1.Padding = New System.Windows.Forms.Padding(8)
        Me.acaLabel1.Text = "Step 1: Open Companies & Employees > Manage Companies & Employees. Add each company, then its employees."
        '
        'acaPage1
        '
        Me.acaPage1.Controls.Add(Me.acaLabel1)
        Me.acaPage1.Name = "acaPage1"
        Me.acaPage1.Text = "Companies && Employees"
        Me.acaPage1.UseVisualStyleBackColor = True
        '
        'acaLabel2
        '
        Me.acaLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaLabel2.Name = "acaLabel2"
        Me.acaLabel2.Padding = New System.Windows.Forms.Padding(8)
        Me.acaLabel2.Text = "Step 2: Check each company's and employee's name, tax ID and address."
        '
        'acaPage2
        '
        Me.acaPage2.Controls.Add(Me.acaLabel2)
        Me.acaPage2.Name = "acaPage2"
        Me.acaPage2.Text = "Review"
        Me.acaPage2.UseVisualStyleBackColor = True
        '
        'acaLabel3
        '
        Me.acaLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaLabel3.Name = "acaLabel3"
        Me.acaLabel3.Padding = New System.Windows.Forms.Padding(8)
        Me.acaLabel3.Text = "Step 3: Open the Tax Forms menu and choose 1095-B or 1095-C. Select a company, then enter the form of each employee."
        '
        'acaPage3
        '
        Me.acaPage3.Controls.Add(Me.acaLabel3)
        Me.acaPage3.Name = "acaPage3"
        Me.acaPage3.Text = "1095 Forms"
        Me.acaPage3.UseVisualStyleBackColor = True
        '
        'acaLabel4
        '
        Me.acaLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaLabel4.Name = "acaLabel4"
        Me.acaLabel4.Padding = New System.Windows.Forms.Padding(8)
        Me.acaLabel4.Text = "Step 4: Open Print Forms > Print Tax Forms to print the employee copies and the 1094 transmittal, or e-file them from the E-File menu."
        '
        'acaPage4
        '
        Me.acaPage4.Controls.Add(Me.acaLabel4)
        Me.acaPage4.Name = "acaPage4"
        Me.acaPage4.Text = "Print"
        Me.acaPage4.UseVisualStyleBackColor = True
        '
        'TabACAguide
        '
        Me.TabACAguide.Controls.AddRange(New System.Windows.Forms.Control() {Me.acaPage0, Me.acaPage1, Me.acaPage2, Me.acaPage3, Me.acaPage4})
        Me.TabACAguide.Location = New System.Drawing.Point(8, 8)
        Me.TabACAguide.Name = "TabACAguide"
        Me.TabACAguide.SelectedIndex = 0
        Me.TabACAguide.Size = New System.Drawing.Size(420, 200)
        '
        'chkDoNotShow
        '
        Me.chkDoNotShow.AutoSize = True
        Me.chkDoNotShow.Location = New System.Drawing.Point(8, 216)
        Me.chkDoNotShow.Name = "chkDoNotShow"
        Me.chkDoNotShow.Text = "Do not show these instructions at start"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(352, 212)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.Text = "Close"
        '
        'TutorialOnScreen
        '
        Me.ClientSize = New System.Drawing.Size(436, 244)
        Me.Controls.Add(Me.tabTutorial)
        Me.Controls.Add(Me.TabACAguide)
        Me.Controls.Add(Me.chkDoNotShow)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TutorialOnScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(20, 120)
        Me.TopMost = True
        Me.Text = "On-Screen Instructions"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
