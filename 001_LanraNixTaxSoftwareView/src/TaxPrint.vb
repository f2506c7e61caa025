Imports System.Drawing.Printing
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Tax form printing: payer, recipients, form, copy and page orientation. The parameterless
''' constructor serves the default instance, which RollOverMsg reads. Each chosen form prints on a
''' page of its own as its labelled boxes (continued on the next page when they do not fit); the
''' preview shows the same pages.
''' </summary>
Public Class TaxPrint
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private ReadOnly _currentFiler As FilerVm
    Private ReadOnly _currentRecipient As RecipientVM
    Private ReadOnly _vm As New TaxPrintVM
    Private _printRows As New List(Of DataRow)
    Private _formIndex As Integer
    Private _boxIndex As Integer

    ''' <summary>
    ''' The texts drawn on the last page printed, in drawing order.
    ''' </summary>
    Friend ReadOnly Property PageTexts As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal currentFiler As FilerVm, ByVal currentRecipient As RecipientVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _currentFiler = currentFiler
        _currentRecipient = currentRecipient
        MdiParent = Application.OpenForms.OfType(Of MdiHost)().FirstOrDefault()
    End Sub

    Private Sub TaxPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Top = 0
        Left = 0
        ' The edition's forms, as its Tax Forms menu shows them.
        Dim forms As IEnumerable(Of String) = TaxPrintVM.Layouts.Keys
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then forms = MenuBuilder.AcaForms
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TFP Then forms = MenuBuilder.TfpForms
        cboTaxForm.Items.AddRange(forms.Where(AddressOf TaxPrintVM.Layouts.ContainsKey).ToArray())
        If _currMdiHostVm.Filers.Count = 0 Then _currMdiHostVm.GetFilers()
        cboPayer.DisplayMember = "LocationAndName"
        cboPayer.ValueMember = "Id"
        cboPayer.DataSource = _currMdiHostVm.Filers
        If _currentFiler IsNot Nothing Then cboPayer.SelectedItem = _currMdiHostVm.Filers.FirstOrDefault(Function(f) f.Id = _currentFiler.Id)
        If cboTaxForm.Items.Count > 0 Then cboTaxForm.SelectedIndex = 0
        AddHandler cboTaxForm.SelectedIndexChanged, AddressOf FormOrPayerChanged
        AddHandler cboPayer.SelectedIndexChanged, AddressOf FormOrPayerChanged
        FormOrPayerChanged(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The test-print steps, over this window, until the user turns them off.
    ''' </summary>
    Private Sub TaxPrint_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If New PopupMessage().CheckTestPrint() Then
            Dim notice As New RollOverMsg(_currMdiHostVm) With {.Text = "Test Print", .MdiParent = MdiParent}
            notice.picEfileMsg.Visible = False
            notice.pnlEfileACAmsg.Visible = False
            notice.Show()
        End If
    End Sub

    ''' <summary>
    ''' Lists the payer's forms of the chosen type, all checked, and the copies of the type.
    ''' </summary>
    Private Sub FormOrPayerChanged(sender As Object, e As EventArgs)
        lstRecipients.Items.Clear()
        cboCopy.Items.Clear()
        Dim filer = TryCast(cboPayer.SelectedItem, FilerVm)
        If cboTaxForm.SelectedItem Is Nothing OrElse filer Is Nothing Then Return
        For Each row As DataRow In _vm.LoadForms(cboTaxForm.Text, filer.Id, DataList.Forms1096).Rows
            lstRecipients.Items.Add(row("ItemText").ToString(), True)
        Next
        cboCopy.Items.AddRange(TaxPrintVM.Copies(cboTaxForm.Text))
        cboCopy.Enabled = cboCopy.Items.Count > 0
        If cboCopy.Enabled Then cboCopy.SelectedIndex = 0
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click, btnDeselectAll.Click
        For i = 0 To lstRecipients.Items.Count - 1
            lstRecipients.SetItemChecked(i, sender Is btnSelectAll)
        Next
    End Sub

    ''' <summary>
    ''' False when no form is checked, or when the user leaves the 1094-C notice with Update Form.
    ''' </summary>
    Friend Function ConfirmPrint() As Boolean
        If lstRecipients.CheckedIndices.Count = 0 Then
            MsgBox("Please select at least one form to print.", MsgBoxStyle.Information, Text)
            Return False
        End If
        If cboTaxForm.Text = "1094-C" Then
            Using notice As New Print1094Cmsg(_currMdiHostVm, TryCast(cboPayer.SelectedItem, FilerVm))
                notice.ShowDialog()
                Return notice.msgResult
            End Using
        End If
        Return True
    End Function

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click, btnPrint.Click
        If Not ConfirmPrint() Then Return
        Try
            pdTaxForms.DefaultPageSettings.Landscape = optLandscape.Checked
            If sender Is btnPreview Then
                ppdTaxForms.ShowDialog()
            Else
                ' A preview leaves its own controller on the document under Mono.
                pdTaxForms.PrintController = New StandardPrintController()
                pdTaxForms.Print()
            End If
        Catch ex As InvalidPrinterException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub pdTaxForms_BeginPrint(sender As Object, e As PrintEventArgs) Handles pdTaxForms.BeginPrint
        StartPrinting()
    End Sub

    Private Sub pdTaxForms_PrintPage(sender As Object, e As PrintPageEventArgs) Handles pdTaxForms.PrintPage
        e.HasMorePages = PrintNextPage(e.Graphics, e.MarginBounds)
    End Sub

    ''' <summary>
    ''' Starts the pages of the checked forms at the first one.
    ''' </summary>
    Friend Sub StartPrinting()
        _printRows = lstRecipients.CheckedIndices.Cast(Of Integer).Select(Function(i) _vm.Forms.Rows(i)).ToList()
        _formIndex = 0
        _boxIndex = 0
    End Sub

    ''' <summary>
    ''' Draws the next page: the title, then the form's boxes in three columns (wide boxes across
    ''' the page) from where the last page stopped. True while pages follow.
    ''' </summary>
    Friend Function PrintNextPage(ByVal g As Graphics, ByVal bounds As Rectangle) As Boolean
        PageTexts.Clear()
        If _formIndex >= _printRows.Count Then Return False
        Dim boxes = _vm.Boxes(_printRows(_formIndex))
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Using titleFont As New Font("Arial", 12, FontStyle.Bold), labelFont As New Font("Arial", 6.5!), valueFont As New Font("Arial", 9)
            Dim title = "Form " & _vm.FormType & "   " & cboCopy.Text & "   Tax year " & _BaseVM.SoftwareTaxYear & If(_boxIndex > 0, "   (continued)", "")
            DrawText(g, title, titleFont, New RectangleF(bounds.Left, bounds.Top, bounds.Width, 24))
            Dim cellWidth As Single = bounds.Width / 3.0!
            Dim column = 0
            Dim y As Single = bounds.Top + 30
            Dim first = _boxIndex
            Do While _boxIndex < boxes.Count
                Dim box = boxes(_boxIndex)
                If box.Wide AndAlso column > 0 Then
                    column = 0
                    y += 46
                End If
                Dim width = If(box.Wide, bounds.Width, cellWidth)
                Dim height = If(box.Wide, Math.Max(46, g.MeasureString(box.Value, valueFont, CInt(width) - 6).Height + 26), 46)
                If y + height > bounds.Bottom AndAlso _boxIndex > first Then Return True
                Dim cell As New RectangleF(bounds.Left + column * cellWidth, y, width, height)
                g.DrawRectangle(Pens.Black, cell.X, cell.Y, cell.Width, cell.Height)
                DrawText(g, box.Label, labelFont, New RectangleF(cell.X + 3, cell.Y + 2, cell.Width - 6, 22))
                DrawText(g, box.Value, valueFont, New RectangleF(cell.X + 3, cell.Y + 24, cell.Width - 6, cell.Height - 25))
                If box.Wide OrElse column = 2 Then
                    column = 0
                    y += height
                Else
                    column += 1
                End If
                _boxIndex += 1
            Loop
        End Using
        _formIndex += 1
        _boxIndex = 0
        Return _formIndex < _printRows.Count
    End Function

    ''' <summary>
    ''' Draws text as a path, in points at 100 page units an inch: Mono's printer places plain text
    ''' at another scale than lines.
    ''' </summary>
    Private Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal area As RectangleF)
        PageTexts.Add(text)
        Using path As New Drawing2D.GraphicsPath()
            path.AddString(text, font.FontFamily, CInt(font.Style), font.SizeInPoints * 100 / 72, area, StringFormat.GenericDefault)
            g.FillPath(Brushes.Black, path)
        End Using
    End Sub
End Class
