<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StateId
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
        Me.btDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.btClose = New System.Windows.Forms.Button()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GrideList = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.GrideList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btDelete
        '
        Me.btDelete.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btDelete.Location = New System.Drawing.Point(12, 264)
        Me.btDelete.Name = "btDelete"
        Me.btDelete.Size = New System.Drawing.Size(75, 23)
        Me.btDelete.TabIndex = 0
        Me.btDelete.Text = "Delete"
        Me.btDelete.UseVisualStyleBackColor = False
        '
        'BtSave
        '
        Me.BtSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtSave.Location = New System.Drawing.Point(93, 264)
        Me.BtSave.Name = "BtSave"
        Me.BtSave.Size = New System.Drawing.Size(75, 23)
        Me.BtSave.TabIndex = 1
        Me.BtSave.Text = "Save"
        Me.BtSave.UseVisualStyleBackColor = False
        '
        'btClose
        '
        Me.btClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btClose.Location = New System.Drawing.Point(174, 264)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(75, 23)
        Me.btClose.TabIndex = 2
        Me.btClose.Text = "Close"
        Me.btClose.UseVisualStyleBackColor = False
        '
        'cboState
        '
        Me.cboState.BackColor = System.Drawing.Color.White
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.Location = New System.Drawing.Point(12, 20)
        Me.cboState.MaxDropDownItems = 15
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(54, 21)
        Me.cboState.TabIndex = 3
        '
        'txtStateId
        '
        Me.txtStateId.Location = New System.Drawing.Point(72, 20)
        Me.txtStateId.MaxLength = 20
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.Size = New System.Drawing.Size(177, 20)
        Me.txtStateId.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GrideList)
        Me.Panel1.Location = New System.Drawing.Point(12, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(237, 210)
        Me.Panel1.TabIndex = 5
        '
        'GrideList
        '
        Me.GrideList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GrideList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrideList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrideList.GridColor = System.Drawing.SystemColors.Control
        Me.GrideList.Location = New System.Drawing.Point(0, 0)
        Me.GrideList.Name = "GrideList"
        Me.GrideList.ShowEditingIcon = False
        Me.GrideList.Size = New System.Drawing.Size(237, 210)
        Me.GrideList.TabIndex = 0
        '
        'StateId
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Menu
        Me.ClientSize = New System.Drawing.Size(260, 299)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtStateId)
        Me.Controls.Add(Me.cboState)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.BtSave)
        Me.Controls.Add(Me.btDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(39, 165)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StateId"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "State ID"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrideList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btDelete As System.Windows.Forms.Button
    Friend WithEvents BtSave As System.Windows.Forms.Button
    Friend WithEvents btClose As System.Windows.Forms.Button
    Friend WithEvents txtStateId As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GrideList As System.Windows.Forms.DataGridView
    Public WithEvents cboState As System.Windows.Forms.ComboBox
End Class
