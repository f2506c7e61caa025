<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FteCalculator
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
        Me.dgvMonths = New System.Windows.Forms.DataGridView()
        Me.colMonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFullTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPartTimeHours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblYearFte = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.dgvMonths, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvMonths
        '
        Me.dgvMonths.AllowUserToAddRows = False
        Me.dgvMonths.AllowUserToDeleteRows = False
        Me.dgvMonths.AllowUserToResizeRows = False
        Me.dgvMonths.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMonths.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMonth, Me.colFullTime, Me.colPartTimeHours, Me.colFte})
        Me.dgvMonths.Location = New System.Drawing.Point(12, 12)
        Me.dgvMonths.Name = "dgvMonths"
        Me.dgvMonths.RowHeadersVisible = False
        Me.dgvMonths.Size = New System.Drawing.Size(416, 320)
        Me.dgvMonths.TabIndex = 0
        '
        'colMonth
        '
        Me.colMonth.HeaderText = "Month"
        Me.colMonth.Name = "colMonth"
        Me.colMonth.ReadOnly = True
        Me.colMonth.Width = 85
        '
        'colFullTime
        '
        Me.colFullTime.HeaderText = "Full-time employees"
        Me.colFullTime.Name = "colFullTime"
        Me.colFullTime.Width = 125
        '
        'colPartTimeHours
        '
        Me.colPartTimeHours.HeaderText = "Part-time hours"
        Me.colPartTimeHours.Name = "colPartTimeHours"
        Me.colPartTimeHours.Width = 105
        '
        'colFte
        '
        Me.colFte.HeaderText = "FTE"
        Me.colFte.Name = "colFte"
        Me.colFte.ReadOnly = True
        Me.colFte.Width = 80
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(12, 345)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(160, 13)
        Me.lblYear.TabIndex = 1
        Me.lblYear.Text = "FTE for the year (monthly average):"
        '
        'lblYearFte
        '
        Me.lblYearFte.AutoSize = True
        Me.lblYearFte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblYearFte.Location = New System.Drawing.Point(200, 345)
        Me.lblYearFte.Name = "lblYearFte"
        Me.lblYearFte.Size = New System.Drawing.Size(35, 15)
        Me.lblYearFte.TabIndex = 2
        Me.lblYearFte.Text = "0.00"
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(353, 340)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'FteCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(440, 377)
        Me.Controls.Add(Me.dgvMonths)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.lblYearFte)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FteCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FTE Calculator"
        CType(Me.dgvMonths, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvMonths As System.Windows.Forms.DataGridView
    Friend WithEvents colMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFullTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPartTimeHours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents lblYearFte As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
