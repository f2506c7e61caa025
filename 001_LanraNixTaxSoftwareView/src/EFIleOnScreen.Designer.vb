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
        Me.SuspendLayout()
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
End Class
