' Stand-in for Microsoft ReportViewer's Microsoft.Reporting.WinForms.ReportViewer control (the package is not served here).
Imports System.Drawing.Printing
Imports System.IO

''' <summary>Shows the first bound data source in a grid, titled from the report file name, and prints it.</summary>
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly _grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
    Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 24, .Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Bold)}
    Private WithEvents _document As New PrintDocument
    Private _printRow As Integer
    Private _printBand As Integer

    Private _localReport As New LocalReport

    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return _localReport
        End Get
    End Property

    Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local
    Public Property ShowCredentialPrompts As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowExportButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowParameterPrompts As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True

    Public Sub New()
        Dim tools As New ToolStrip
        ' A preview leaves its own controller on the document under Mono, so Print sets the standard one.
        tools.Items.Add("Print", Nothing, Sub() Run(Sub()
                                                        _document.PrintController = New StandardPrintController()
                                                        _document.Print()
                                                    End Sub))
        tools.Items.Add("Print Preview", Nothing, Sub() Run(Sub()
                                                                Using preview As New PrintPreviewDialog With {.Document = _document}
                                                                    preview.ShowDialog(Me)
                                                                End Using
                                                            End Sub))
        Controls.Add(_grid)
        Controls.Add(_title)
        Controls.Add(tools)
    End Sub

    ''' <summary>Drops the data sources and report name and empties the grid.</summary>
    Public Sub Reset()
        _localReport = New LocalReport
        ProcessingMode = ProcessingMode.Local
        _grid.DataSource = Nothing
        _title.Text = String.Empty
    End Sub

    ''' <summary>Binds the grid to the first data source with a value and sets the title from the report file name.</summary>
    Public Sub RefreshReport()
        Dim source = LocalReport.DataSources.FirstOrDefault(Function(d) d.Value IsNot Nothing)
        _grid.DataSource = If(source Is Nothing, Nothing, source.Value)
        If Not String.IsNullOrEmpty(LocalReport.ReportPath) Then
            _title.Text = Path.GetFileNameWithoutExtension(LocalReport.ReportPath.Replace("\"c, "/"c))
        ElseIf Not String.IsNullOrEmpty(LocalReport.ReportEmbeddedResource) Then
            Dim name = Path.GetFileNameWithoutExtension(LocalReport.ReportEmbeddedResource)
            _title.Text = name.Substring(name.LastIndexOf("."c) + 1)
        Else
            _title.Text = String.Empty
        End If
        _document.DocumentName = _title.Text
    End Sub

    Private Sub Run(action As Action)
        Try
            action()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Document_BeginPrint(sender As Object, e As PrintEventArgs) Handles _document.BeginPrint
        _printRow = 0
        _printBand = 0
    End Sub

    ''' <summary>
    ''' Draws the title, then the rows of one band of columns (as many as fit the page width at
    ''' three quarters of their width on screen) under their headers; the next band follows on the
    ''' next page once every row is printed. Heights are taken at 100 dpi, the page's unit.
    ''' </summary>
    Private Sub Document_PrintPage(sender As Object, e As PrintPageEventArgs) Handles _document.PrintPage
        Const scale As Single = 0.75F
        Dim g = e.Graphics
        Dim bounds = e.MarginBounds
        Dim bands As New List(Of List(Of DataGridViewColumn))
        For Each column In _grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex)
            If bands.Count = 0 OrElse (bands.Last().Sum(Function(c) c.Width) + column.Width) * scale > bounds.Width Then bands.Add(New List(Of DataGridViewColumn))
            bands.Last().Add(column)
        Next
        Dim rows = _grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Using font As New Font(_grid.Font.FontFamily, 6.0F), bold As New Font(font, FontStyle.Bold), titleFont As New Font(_title.Font.FontFamily, 12.0F, FontStyle.Bold)
            Dim y As Single = bounds.Top
            DrawText(g, _title.Text, titleFont, New RectangleF(bounds.Left, y, bounds.Width, titleFont.GetHeight(100.0F)), StringFormat.GenericDefault)
            y += titleFont.GetHeight(100.0F) + 4
            Dim lineHeight = bold.GetHeight(100.0F) + 2
            Dim format As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.NoClip}
            Dim columns = If(bands.Count = 0, New List(Of DataGridViewColumn), bands(_printBand))
            Dim x As Single = bounds.Left
            For Each column In columns
                DrawText(g, column.HeaderText, bold, New RectangleF(x, y, column.Width * scale, lineHeight), format)
                x += column.Width * scale
            Next
            y += lineHeight
            Do While _printRow < rows.Count AndAlso y + lineHeight <= bounds.Bottom
                x = bounds.Left
                For Each column In columns
                    DrawText(g, Convert.ToString(rows(_printRow).Cells(column.Index).FormattedValue), font, New RectangleF(x, y, column.Width * scale, lineHeight), format)
                    x += column.Width * scale
                Next
                y += lineHeight
                _printRow += 1
            Loop
        End Using
        If _printRow >= rows.Count Then
            _printRow = 0
            _printBand += 1
        End If
        e.HasMorePages = _printBand < bands.Count
        If Not e.HasMorePages Then _printBand = 0
    End Sub

    ''' <summary>
    ''' Draws text as a filled path in page units: Mono's printer places plain text at another scale
    ''' than lines (points for hundredths of an inch), which pushed the last columns off the page.
    ''' </summary>
    Private Shared Sub DrawText(g As Graphics, text As String, font As Font, area As RectangleF, format As StringFormat)
        Using path As New Drawing2D.GraphicsPath()
            path.AddString(text, font.FontFamily, CInt(font.Style), font.SizeInPoints * 100 / 72, area, format)
            g.FillPath(Brushes.Black, path)
        End Using
    End Sub
End Class
