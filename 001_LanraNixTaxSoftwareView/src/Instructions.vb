' Lets the user pick an IRS form and opens its PDF instructions from the Instructions folder under
' the application directory. On Load, SelectTaxForm shows one of three option panels based on the
' view model's SoftwareVersion, moves the others aside, resizes the form, and then checks a
' default option from SelectedIrsForm. cmdDisplay_Click reads only visible panels to choose the
' file name. SelectedIrsForm must therefore be set before the form loads.
Imports LanraNix.TaxSoftware.Enums
Friend Class Instructions
  Inherits System.Windows.Forms.Form
  ''' <summary>
  ''' Read only once, in SelectTaxForm during Load, so setting it after the form is shown has no
  ''' effect.
  ''' </summary>
  Public Property SelectedIrsForm As IrsFormType

  Public Sub New()
    InitializeComponent()
    ' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
    ' out of the client area; setting the client size again keeps the designed one.
    ClientSize = ClientSize
  End Sub

#Region "Events..."

  Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
    ' After Dispose this instance cannot be shown again; callers need a new one.
    ' Closed first: under Mono only closing gives the main window back from ShowDialog.
    Me.Close()
    Me.Dispose()

  End Sub

  Private Sub cmdDisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisplay.Click
    ' If no visible panel has a checked option, this stays empty and Process.Start receives the
    ' Instructions folder path itself.
    Dim sSource As String = String.Empty

    ' The panels are tested in order, so a later visible panel would overwrite sSource; when
    ' settings exist, SelectTaxForm leaves at most one panel visible.
    If pnLaserLink.Visible = True Then
      If opt1098.Checked Then
        sSource = "i1098.pdf"
      ElseIf opt1098ET.Checked Then
        sSource = "i1098e and 1098t.pdf"
      ElseIf opt1099AC.Checked Then
        sSource = "i1099a and 1099c.pdf"
      ElseIf opt1099B.Checked Then
        sSource = "i1099b.pdf"
      ElseIf opt1099CAP.Checked Then
        sSource = "i1099cap.pdf"
      ElseIf opt1099DIV.Checked Then
        sSource = "i1099div.pdf"
      ElseIf opt1099G.Checked Then
        sSource = "i1099g.pdf"
      ElseIf opt1099INT.Checked Then
        sSource = "i1099int.pdf"
      ElseIf opt1099LTC.Checked Then
        sSource = "i1099ltc.pdf"
      ElseIf opt1099MISC.Checked Then
        sSource = "i1099msc.pdf"
      ElseIf opt1099PATR.Checked Then
        sSource = "i1099patr.pdf"
      ElseIf opt1099Q.Checked Then
        sSource = "i1099q.pdf"
      ElseIf opt1099R.Checked Then
        sSource = "i1099r and 5498.pdf"
      ElseIf opt1099S.Checked Then
        sSource = "i1099s.pdf"
      ElseIf opt5498.Checked Then
        ' 1099-R and 5498 share one combined file, as W-2/W-3 and W-2c/W-3c do below.
        sSource = "i1099r and 5498.pdf"
      ElseIf opt5498ESA.Checked Then
        sSource = "i5498esa.pdf"
      ElseIf optSA.Checked Then
        sSource = "i1099sa.pdf"
      ElseIf opt1096.Checked Then
        ' Form 1096 has no file of its own here and opens i1099gi.pdf.
        sSource = "i1099gi.pdf"
      ElseIf optW2W3.Checked Then
        sSource = "iw2-w3-w2c-w3c.pdf"
      ElseIf optW2CW3C.Checked Then
        sSource = "iw2-w3-w2c-w3c.pdf"
      ElseIf opt1095B.Checked Then
        sSource = "i109495b.pdf"
      ElseIf opt1095C.Checked Then
        sSource = "i109495c.pdf"
      ElseIf opt3921.Checked Then
        sSource = "i3921.pdf"
      ElseIf optW2G.Checked Then
        sSource = "iw2g.pdf"
      End If
    End If

    If pnTFP.Visible = True Then
      If opt1098TFP.Checked Then
        sSource = "i1098.pdf"
      ElseIf opt1098tTFP.Checked Then
        sSource = "i1098e and 1098t.pdf"
      ElseIf opt1099cTFP.Checked Then
        sSource = "i1099a and 1099c.pdf"
      ElseIf opt1099bTFP.Checked Then
        sSource = "i1099b.pdf"
      ElseIf opt1099divTFP.Checked Then
        sSource = "i1099div.pdf"
      ElseIf opt1099intTFP.Checked Then
        sSource = "i1099int.pdf"
      ElseIf opt1099miscTFP.Checked Then
        sSource = "i1099msc.pdf"
      ElseIf opt1099rTFP.Checked Then
        sSource = "i1099r and 5498.pdf"
      ElseIf opt1099sTFP.Checked Then
        sSource = "i1099s.pdf"
      ElseIf opt1096TFP.Checked Then
        sSource = "i1099gi.pdf"
      ElseIf optw2TFP.Checked Then
        sSource = "iw2-w3-w2c-w3c.pdf"
      End If
    End If

    If pnlACA.Visible = True Then
      If optACA1095B.Checked = True Then
        sSource = "i109495b.pdf"
      ElseIf optACA1095C.Checked = True Then
        sSource = "i109495c.pdf"
      End If
    End If

    Const cSripterReportsFolderName As String = "Instructions"
    ' Backslash separators are hard-coded, so an application folder C:\App with 1099-B checked
    ' gives C:\App\Instructions\i1099b.pdf, which opens in the system's associated viewer.
    Process.Start(My.Application.Info.DirectoryPath & "\" & cSripterReportsFolderName _
                              & "\" & sSource) ' Opens the instruction file from the application folder.
    Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Layout and preselection run at Load rather than in New, so SelectedIrsForm can still be set
  ''' after construction.
  ''' </summary>
  Private Sub frmInstructions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    SelectTaxForm()
  End Sub

  Private Sub SelectTaxForm()

    ' With an empty settings string, no branch runs and the panels keep their designer layout and
    ' visibility.
    If Not _CurrMdiHostVM.GetApplicationSettings = String.Empty Then
      If _CurrMdiHostVM.SoftwareVersion = ApplicationPermissionEnum.LaserLink Then
        Me.pnLaserLink.Enabled = True
        Me.pnLaserLink.Visible = True
        ' The active panel moves to Left 10, and the inactive ones move to Left 540, at the right
        ' edge of the 545-wide form.
        Me.pnLaserLink.Left = 10
        Me.pnTFP.Enabled = False
        Me.pnTFP.Visible = False
        Me.pnTFP.Left = 540
        Me.pnlACA.Enabled = False
        Me.pnlACA.Visible = False
        Me.pnlACA.Left = 540
        ' The message and button panels move up to sit under the active panel, and the height
        ' shrinks to match: 374 for LaserLink, 274 for TFP and 270 for ACA.
        Me.pnMessage.Top = 240
        Me.pnButtons.Top = 294
        Me.Size = New System.Drawing.Size(545, 374)
      ElseIf _CurrMdiHostVM.SoftwareVersion = ApplicationPermissionEnum.TFP Then
        Me.pnTFP.Enabled = True
        Me.pnTFP.Visible = True
        Me.pnTFP.Left = 10
        Me.pnLaserLink.Enabled = False
        Me.pnLaserLink.Visible = False
        Me.pnLaserLink.Left = 540
        Me.pnlACA.Enabled = False
        Me.pnlACA.Visible = False
        Me.pnlACA.Left = 540
        Me.pnMessage.Top = 140
        Me.pnButtons.Top = 194
        Me.Size = New System.Drawing.Size(545, 274)
      ElseIf _CurrMdiHostVM.SoftwareVersion = ApplicationPermissionEnum.ACA Then
        ' Only the ACA branch changes the caption; the other branches keep the designer's text.
        Me.Text = "Affordable Care Act Form Instructions"
        Me.pnlACA.Enabled = True
        Me.pnlACA.Visible = True
        Me.pnlACA.Left = 10
        Me.pnLaserLink.Left = 540
        Me.pnTFP.Left = 540
        Me.pnLaserLink.Enabled = False
        Me.pnTFP.Enabled = False
        Me.pnLaserLink.Visible = False
        Me.pnTFP.Visible = False
        Me.pnMessage.Top = 125
        Me.pnButtons.Top = 190
        Me.Size = New System.Drawing.Size(540, 270)

      End If
    End If

    ' Every case checks an option that cmdDisplay reads under the LaserLink panel, whichever panel
    ' is active.
    Select Case Me.SelectedIrsForm
      Case IrsFormType.F1099MISC : Me.opt1099MISC.Checked = True
      Case IrsFormType.F1099W2 : Me.optW2W3.Checked = True
      Case IrsFormType.F1098 : Me.opt1098.Checked = True
      Case IrsFormType.F1098e : Me.opt1098ET.Checked = True
      Case IrsFormType.F1099INT : Me.opt1099INT.Checked = True
      Case IrsFormType.F1099ACA : Me.opt1099AC.Checked = True
      Case IrsFormType.F1099B : Me.opt1099B.Checked = True
      Case IrsFormType.F1099DIV : Me.opt1099DIV.Checked = True
      Case IrsFormType.F1099S : Me.opt1099S.Checked = True
      Case IrsFormType.F1099_R : Me.opt1099R.Checked = True
      ' W-2c/W-3c checks optW2W3 instead of optW2CW3C; both options open the same file.
      Case IrsFormType.F1099W2CW3C : Me.optW2W3.Checked = True
      Case IrsFormType.F1096 : Me.opt1096.Checked = True
      Case Else
        ' Any other form type, including ones with no option of their own, falls back to
        ' 1099-MISC.
        Me.opt1099MISC.Checked = True
    End Select

  End Sub


  Private Sub lbAdobeReader_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbAdobeReader.LinkClicked
    ' Opens the reader download page in the default browser, for users who cannot open the PDF
    ' files.
    Process.Start("http://get.adobe.com/reader")
  End Sub

#End Region


#Region "Properties..."
  ''' <summary>
  ''' Each form instance creates its own view model and reads its settings from there.
  ''' </summary>
  Private Property _CurrMdiHostVM As New ViewModel.MdiHostVM


#End Region 'Properties...

End Class
