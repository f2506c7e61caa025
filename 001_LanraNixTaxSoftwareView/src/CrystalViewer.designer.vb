<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrystalViewer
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
        Me.btReport = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btReport
        '
        Me.btReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btReport.AutoSize = True
        Me.btReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReport.Location = New System.Drawing.Point(574, 12)
        Me.btReport.Name = "btReport"
        Me.btReport.Size = New System.Drawing.Size(116, 30)
        Me.btReport.TabIndex = 1
        Me.btReport.TabStop = False
        Me.btReport.Text = "View Payee List"
        Me.btReport.UseVisualStyleBackColor = True
        Me.btReport.Visible = False
        '
        'CrystalViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 456)
        Me.Controls.Add(Me.btReport)
        Me.MinimizeBox = False
        Me.Name = "CrystalViewer"
        Me.ShowIcon = False
        Me.Text = "Viewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btReport As System.Windows.Forms.Button
End Class
