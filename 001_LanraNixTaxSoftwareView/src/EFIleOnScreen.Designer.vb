<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EFIleOnScreen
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabACA = New System.Windows.Forms.TabControl()
        Me.efilePage0 = New System.Windows.Forms.TabPage()
        Me.efilePageLabel0 = New System.Windows.Forms.Label()
        Me.efilePage1 = New System.Windows.Forms.TabPage()
        Me.efilePageLabel1 = New System.Windows.Forms.Label()
        Me.efilePage2 = New System.Windows.Forms.TabPage()
        Me.efilePageLabel2 = New System.Windows.Forms.Label()
        Me.efilePage3 = New System.Windows.Forms.TabPage()
        Me.efilePageLabel3 = New System.Windows.Forms.Label()
        Me.acaPage0 = New System.Windows.Forms.TabPage()
        Me.acaPageLabel0 = New System.Windows.Forms.Label()
        Me.acaPage1 = New System.Windows.Forms.TabPage()
        Me.acaPageLabel1 = New System.Windows.Forms.Label()
        Me.acaPage2 = New System.Windows.Forms.TabPage()
        Me.acaPageLabel2 = New System.Windows.Forms.Label()
        Me.acaPage3 = New System.Windows.Forms.TabPage()
        Me.acaPageLabel3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'efilePageLabel0
        '
        Me.efilePageLabel0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.efilePageLabel0.Name = "efilePageLabel0"
        Me.efilePageLabel0.Padding = New System.Windows.Forms.Padding(8)
        Me.efilePageLabel0.Text = "Step 1: Choose the tax form to e-file, then Single Payer (one payer's recipients) or Multiple Payers (every form of the chosen payers)."
        '
        'efilePage0
        '
        Me.efilePage0.Controls.Add(Me.efilePageLabel0)
        Me.efilePage0.Name = "efilePage0"
        Me.efilePage0.Text = "Form"
        Me.efilePage0.UseVisualStyleBackColor = True
        '
        'efilePageLabel1
        '
        Me.efilePageLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.efilePageLabel1.Name = "efilePageLabel1"
        Me.efilePageLabel1.Padding = New System.Windows.Forms.Padding(8)
        Me.efilePageLabel1.Text = "Step 2: Choose the payer and select the recipients in the list on the left. Select All picks every one."
        '
        'efilePage1
        '
        Me.efilePage1.Controls.Add(Me.efilePageLabel1)
        Me.efilePage1.Name = "efilePage1"
        Me.efilePage1.Text = "Select"
        Me.efilePage1.UseVisualStyleBackColor = True
        '
        'efilePageLabel2
        '
        Me.efilePageLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.efilePageLabel2.Name = "efilePageLabel2"
        Me.efilePageLabel2.Padding = New System.Windows.Forms.Padding(8)
        Me.efilePageLabel2.Text = "Step 3: Click E-File. The forms are sent to your e-file account and move to the e-filed list on the right."
        '
        'efilePage2
        '
        Me.efilePage2.Controls.Add(Me.efilePageLabel2)
        Me.efilePage2.Name = "efilePage2"
        Me.efilePage2.Text = "E-file"
        Me.efilePage2.UseVisualStyleBackColor = True
        '
        'efilePageLabel3
        '
        Me.efilePageLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.efilePageLabel3.Name = "efilePageLabel3"
        Me.efilePageLabel3.Padding = New System.Windows.Forms.Padding(8)
        Me.efilePageLabel3.Text = "Step 4: Open E-File > Submit Forms In Progress to review, pay for and submit the forms at the e-file site."
        '
        'efilePage3
        '
        Me.efilePage3.Controls.Add(Me.efilePageLabel3)
        Me.efilePage3.Name = "efilePage3"
        Me.efilePage3.Text = "Submit"
        Me.efilePage3.UseVisualStyleBackColor = True
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.efilePage0, Me.efilePage1, Me.efilePage2, Me.efilePage3})
        '
        'acaPageLabel0
        '
        Me.acaPageLabel0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaPageLabel0.Name = "acaPageLabel0"
        Me.acaPageLabel0.Padding = New System.Windows.Forms.Padding(8)
        Me.acaPageLabel0.Text = "Step 1: Choose 1095-B or 1095-C, then Single Company or Multiple Companies."
        '
        'acaPage0
        '
        Me.acaPage0.Controls.Add(Me.acaPageLabel0)
        Me.acaPage0.Name = "acaPage0"
        Me.acaPage0.Text = "Form"
        Me.acaPage0.UseVisualStyleBackColor = True
        '
        'acaPageLabel1
        '
        Me.acaPageLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaPageLabel1.Name = "acaPageLabel1"
        Me.acaPageLabel1.Padding = New System.Windows.Forms.Padding(8)
        Me.acaPageLabel1.Text = "Step 2: Choose the company and select the employees in the list on the left. For 1095-C the company's 1094-C is sent with them."
        '
        'acaPage1
        '
        Me.acaPage1.Controls.Add(Me.acaPageLabel1)
        Me.acaPage1.Name = "acaPage1"
        Me.acaPage1.Text = "Select"
        Me.acaPage1.UseVisualStyleBackColor = True
        '
        'acaPageLabel2
        '
        Me.acaPageLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaPageLabel2.Name = "acaPageLabel2"
        Me.acaPageLabel2.Padding = New System.Windows.Forms.Padding(8)
        Me.acaPageLabel2.Text = "Step 3: Click E-File. The forms are sent to your e-file account and move to the e-filed list on the right."
        '
        'acaPage2
        '
        Me.acaPage2.Controls.Add(Me.acaPageLabel2)
        Me.acaPage2.Name = "acaPage2"
        Me.acaPage2.Text = "E-file"
        Me.acaPage2.UseVisualStyleBackColor = True
        '
        'acaPageLabel3
        '
        Me.acaPageLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.acaPageLabel3.Name = "acaPageLabel3"
        Me.acaPageLabel3.Padding = New System.Windows.Forms.Padding(8)
        Me.acaPageLabel3.Text = "Step 4: Open E-File > Submit Forms In Progress to complete the 1094-C, pay for and submit the forms at the e-file site."
        '
        'acaPage3
        '
        Me.acaPage3.Controls.Add(Me.acaPageLabel3)
        Me.acaPage3.Name = "acaPage3"
        Me.acaPage3.Text = "Submit"
        Me.acaPage3.UseVisualStyleBackColor = True
        Me.tabACA.Controls.AddRange(New System.Windows.Forms.Control() {Me.acaPage0, Me.acaPage1, Me.acaPage2, Me.acaPage3})
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(340, 540)
        Me.TabControl1.TabIndex = 0
        '
        'tabACA
        '
        Me.tabACA.Location = New System.Drawing.Point(350, 2)
        Me.tabACA.Name = "tabACA"
        Me.tabACA.SelectedIndex = 0
        Me.tabACA.Size = New System.Drawing.Size(340, 540)
        Me.tabACA.TabIndex = 1
        '
        'EFIleOnScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(346, 546)
        Me.Controls.Add(Me.tabACA)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "EFIleOnScreen"
        Me.Text = "E-file On-Screen Instructions"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabACA As System.Windows.Forms.TabControl
    Friend WithEvents efilePage0 As System.Windows.Forms.TabPage
    Friend WithEvents efilePageLabel0 As System.Windows.Forms.Label
    Friend WithEvents efilePage1 As System.Windows.Forms.TabPage
    Friend WithEvents efilePageLabel1 As System.Windows.Forms.Label
    Friend WithEvents efilePage2 As System.Windows.Forms.TabPage
    Friend WithEvents efilePageLabel2 As System.Windows.Forms.Label
    Friend WithEvents efilePage3 As System.Windows.Forms.TabPage
    Friend WithEvents efilePageLabel3 As System.Windows.Forms.Label
    Friend WithEvents acaPage0 As System.Windows.Forms.TabPage
    Friend WithEvents acaPageLabel0 As System.Windows.Forms.Label
    Friend WithEvents acaPage1 As System.Windows.Forms.TabPage
    Friend WithEvents acaPageLabel1 As System.Windows.Forms.Label
    Friend WithEvents acaPage2 As System.Windows.Forms.TabPage
    Friend WithEvents acaPageLabel2 As System.Windows.Forms.Label
    Friend WithEvents acaPage3 As System.Windows.Forms.TabPage
    Friend WithEvents acaPageLabel3 As System.Windows.Forms.Label
End Class
