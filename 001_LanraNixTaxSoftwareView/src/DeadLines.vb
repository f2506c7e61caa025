Imports LanraNix.TaxSoftware.ViewModel
Public Class DeadLines
    Private Property CurrMdiHostVm As New MdiHostVM
    Public Property SoftwareTitle As String = String.Empty
    ''' <summary>
    ''' Initializes a new instance of the <see cref="DeadLines"/> class.
    ''' </summary>
    ''' <param name="currentMdiHostVm">The current MDI host vm.</param>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CurrMdiHostVm = currentMdiHostVm
    End Sub

    ''' <summary>
    ''' Handles the Click event of the cmdClose control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Handles the Load event of the DeadLines control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub DeadLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim deadlinevm As DeadLinesVm = New DeadLinesVm(CurrMdiHostVm)
        ' LaserLink is tested before TFP, so a name containing both maps to "1"; any name matching
        ' neither falls through to "13".
        If (CType(deadlinevm, _BaseVM).SoftwareName).ToString.Contains("LaserLink") = True Then
            SoftwareTitle = "1"
        ElseIf (CType(deadlinevm, _BaseVM).SoftwareName).ToString.Contains("TFP") = True Then
            SoftwareTitle = "12"
        Else
            SoftwareTitle = "13"
        End If
        dgvDeadLines.DataSource = Nothing
        ' The same code drives the grid rows and DisplayNotes, so both must use identical values.
        deadlinevm.DisplayDeadLines(SoftwareTitle, dgvDeadLines)
        Call DisplayNotes(SoftwareTitle)
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Only "1", "12" and "13" change anything; any other value keeps the designer layout. Each
    ''' branch repositions the panels below the grid so the close button and form size fit the shown
    ''' content.
    ''' </summary>
    Private Sub DisplayNotes(ByVal softwareversion As String)
        If softwareversion = "1" Then
            dgvDeadLines.Size = New System.Drawing.Size(515, 340)
            gbDueDate.Location = New System.Drawing.Point(5, 345)
            gbNote.Location = New System.Drawing.Point(5, 385)
            gbNote.Size = New System.Drawing.Size(510, 115)
            lbIRA.Visible = True
            cmdClose.Location = New System.Drawing.Point(220, 505)
            Me.Size = New System.Drawing.Size(540, 575)
        End If
        If softwareversion = "12" Then
            dgvDeadLines.Size = New System.Drawing.Size(515, 310)
            gbDueDate.Location = New System.Drawing.Point(5, 315)
            gbNote.Location = New System.Drawing.Point(5, 355)
            gbNote.Size = New System.Drawing.Size(510, 60)
            ' Hidden because the 60-high notes panel would clip this label, which starts at y 62.
            lbIRA.Visible = False
            cmdClose.Location = New System.Drawing.Point(225, 420)
            Me.Size = New System.Drawing.Size(540, 490)
        End If
        If softwareversion = "13" Then
            dgvDeadLines.Size = New System.Drawing.Size(515, 150)
            gbDueDate.Location = New System.Drawing.Point(5, 155)
            ' Hiding the whole notes panel drops both footnotes, so the grid shrinks to 150.
            gbNote.Visible = False
            cmdClose.Location = New System.Drawing.Point(225, 210)
            Me.Size = New System.Drawing.Size(540, 285)
        End If
    End Sub

End Class
