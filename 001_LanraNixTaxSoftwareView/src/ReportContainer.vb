' Shows a tax-form report in a local ReportViewer. It picks the RDLC layout file from the report
' kind and form type and feeds it data held in shared tables on ReportContainerVM. On load,
' ViewReport copies those tables into DataSetReports as Table1 and Table2 and picks which one the
' binding source exposes. It then calls GetReport, which sets cr1 to a layout path and decrypts
' identifier columns in the copies before the viewer refreshes. The button switches between paired
' layouts (payer/payee lists, main/continuation pages of 1095 forms) by rewriting cr1 and its own
' caption, then reruns ViewReport; cr1 and that caption carry state from one run to the next.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class ReportContainer
    Private _vm As ReportContainerVM
    ''' <summary>
    ''' Created anew by every ViewReport run and emptied when the form closes.
    ''' </summary>
    Private _dataset1 As DataSet
    ''' <summary>
    ''' Path of the layout file to render. Left empty, GetReport fills in a default; for the master
    ''' report and 1095-B/C it keeps a non-empty value, which is how a layout picked with the button
    ''' survives the next ViewReport.
    ''' </summary>
    Public cr1 As String = String.Empty
    Public cr2 As String
    ''' <summary>
    ''' Layout folder with a trailing backslash, set by GetReport and reused by the button handler,
    ''' which relies on the load-time run having set it.
    ''' </summary>
    Public ReportPath As String
    ''' <summary>
    ''' Form, Report, Copy, Continuation, PrintLayout and Page are read when the form loads, so the
    ''' caller must set them before showing it; Report and Form select the layout, and a non-empty
    ''' Copy skips layout selection.
    ''' </summary>
    Public Form As String
    Public Report As String
    Public Copy As String
    Public Format As String
    Public Continuation As String
    Public PrintLayout As String
    Public Page As String
    Public IsMethod As Integer
    Public StateFiling As Boolean
    Public TopMargin As Integer
    Public BottomMargin As Integer
    Public LeftMargin As Integer
    Public RightMargin As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ReportContainer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ViewReport()
    End Sub

    ''' <summary>
    ''' Rebuilds the viewer's data and layout from scratch each time, so it can be called again
    ''' after the button changes cr1.
    ''' </summary>
    Private Sub ViewReport()
        Dim dt2 As DataTable = Nothing
        Try

            _dataset1 = New DataSet
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportBindingSource.DataSource = Nothing

            ' Tables from an earlier run are removed first, because adding a table whose name is
            ' already in the DataSet throws a DuplicateNameException; the copies are expected to
            ' carry these two names, since the removals and the DataMember values depend on them.
            If Me.DataSetReports.Tables.Contains("Table1") Then Me.DataSetReports.Tables.Remove("Table1")
            If Me.DataSetReports.Tables.Contains("Table2") Then Me.DataSetReports.Tables.Remove("Table2")

            ' A copy is bound rather than the shared table, so the in-place decryption in
            ' GetReport changes only this copy; the shared data stays as it was and each rerun
            ' decrypts a fresh copy once.
            Dim dt As DataTable = ReportContainerVM.Dt.Copy
            Me.DataSetReports.Tables.Add(dt)

            If ReportContainerVM.Dt2 IsNot Nothing Then
                dt2 = ReportContainerVM.Dt2.Copy
                Me.DataSetReports.Tables.Add(dt2)
            End If

            Me.ReportBindingSource.DataSource = Me.DataSetReports

            ' Table2 is chosen only when it exists and has rows, otherwise Table1. The button
            ' state tested here is what the previous GetReport run or click left, because
            ' GetReport runs later in this method.
            If ReportContainerVM.Dt2 IsNot Nothing Then
                If dt2.Rows.Count > 0 Then
                    ' Table2 is used for a 1095-B2 or 1095-C2 form, or when the caption is "View
                    ' Payer List" or "View Main ...". Those captions are set after the payee list
                    ' or the continuation page has been chosen, so they mean that one is showing.
                    If btReport.Visible = True AndAlso (btReport.Text = "View Payer List" OrElse btReport.Text.StartsWith("View Main")) OrElse Form = "1095-B2" OrElse Form = "1095-C2" Then
                        Me.ReportBindingSource.DataMember = "Table2"
                    Else
                        Me.ReportBindingSource.DataMember = "Table1"
                    End If
                Else
                    Me.ReportBindingSource.DataMember = "Table1"
                End If
            Else
                Me.ReportBindingSource.DataMember = "Table1"
            End If
            ' The name "DataSetReports" must match the dataset name the RDLC layouts refer to, or
            ' the viewer finds no data for them.
            Dim datasource As New Microsoft.Reporting.WinForms.ReportDataSource("DataSetReports", ReportBindingSource)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(datasource)
            ' For summary reports a caption still holding a "Cont." or list text is cleared so
            ' GetReport can set the default caption for the current form; a "View Main ..."
            ' caption, set after the continuation page was picked, is kept. Example: 1095-B with
            ' "View Part IV Cont." is cleared, then GetReport restores that caption and leaves cr1
            ' as it is.
            If Me.Report = "Summary Report" Then
                If btReport.Text.Contains("Cont.") OrElse btReport.Text.Contains("List") Then
                    Me.btReport.Text = String.Empty
                End If
            End If
            ' Runs after binding, so the decryption lands in the tables the viewer is already
            ' bound to, and before the layout path is applied, so cr1 holds this run's choice.
            GetReport(Report, Form, Copy, Continuation, PrintLayout, Page)
            ReportViewer1.LocalReport.ReportPath = cr1
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Any failure, such as a missing layout file or an absent Table2 in the decryption
            ' steps, is shown as a message and the viewer is left without a rendered report.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reports")

        End Try
    End Sub

    ''' <summary>
    ''' Puts a layout path into cr1 and sets the window title and the button's visibility and
    ''' caption for the report kind, then decrypts identifier columns in the bound copies. The
    ''' parameters are only read here.
    ''' </summary>
    Private Sub GetReport(ByRef report As String, Optional ByRef form As String = "", Optional ByRef copy As String = "", Optional ByRef continuation As String = "", Optional ByRef printLayout As String = "", Optional ByRef page As String = "")
        Dim rvm As New ReportContainerVM
        ' Example: if ReportFolder were "Reports", this gives "<application folder>\Reports\", to
        ' which each layout file name is appended.
        ReportPath = System.IO.Path.Combine(My.Application.Info.DirectoryPath, ReportContainerVM.ReportFolder & "\")

        ' A non-empty copy skips every layout choice, so cr1 keeps whatever it held before; the
        ' decryption below still runs.
        If copy = "" Then
            Select Case report
                Case "Master Database Report"
                    Me.btReport.Visible = True
                    ' The master report and the 1095-B/C summaries set cr1 only when it is empty,
                    ' because the button can switch their layouts; the other cases overwrite cr1
                    ' every time.
                    If cr1 = String.Empty Then
                        cr1 = ReportPath & "PayerList.rdlc"
                    End If
                    Me.Text = "View Master Reports"
                Case "Payer/Recipient Report"
                    Me.btReport.Visible = False
                    cr1 = ReportPath & "PayerInfo.rdlc"
                    Me.Text = "View Payer/Recipient Reports"
                Case "Company/Employee Report"
                    Me.btReport.Visible = False
                    cr1 = ReportPath & "PayerInfo.rdlc"
                    Me.Text = "View Company/Employee Reports"
                Case "Summary Report"
                    Me.Text = "View Summary Reports"

                    Select Case form
                        Case "1098"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info1098.rdlc"
                        Case "1098-E"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info1098e.rdlc"
                        Case "1098-T"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info1098t.rdlc"
                        Case "1095-B"
                            Me.btReport.Visible = True
                            ' The caption is defaulted only when blank, so a caption set by a
                            ' click, such as "View Main 1095-B", stays.
                            If Me.btReport.Text = String.Empty Then
                                Me.btReport.Text = "View Part IV Cont."
                            End If
                            If cr1 = String.Empty Then
                                cr1 = ReportPath & "info1095B1.rdlc"
                            End If
                        Case "1095-C"
                            Me.btReport.Visible = True
                            If btReport.Text = String.Empty Then
                                btReport.Text = "View Part III Cont."
                            End If
                            If cr1 = String.Empty Then
                                cr1 = ReportPath & "info1095C1.rdlc"
                            End If
                        Case "1099-A"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99a.rdlc"
                        Case "1099-B"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99b.rdlc"
                        Case "1099-C"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99c.rdlc"
                        Case "1099-CAP"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99Cap.rdlc"
                        Case "1099-DIV"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99div.rdlc"
                        Case "1099-G"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99g.rdlc"
                        Case "1099-INT"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99int.rdlc"
                        Case "1099-LTC"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99ltc.rdlc"
                        Case "1099-MISC"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99misc.rdlc"
                        Case "1099-OID"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99oid.rdlc"
                        Case "1099-PATR"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99Patr.rdlc"
                        Case "1099-Q"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99q.rdlc"
                        Case "1099-R"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99r.rdlc"
                        Case "1099-S"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99s.rdlc"
                        Case "1099-SA"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info99Sa.rdlc"
                        Case "3921"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info3921.rdlc"
                        Case "3922"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info3922.rdlc"
                        Case "5498"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info5498.rdlc"
                        Case "5498-ESA"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info5498Esa.rdlc"
                        Case "5498-SA"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "info5498Sa.rdlc"
                        Case "W-2G"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "infoW2g.rdlc"
                        Case "W-2"
                            Me.btReport.Visible = False
                            cr1 = ReportPath & "infow2.rdlc"
                        ' Unlisted forms leave cr1, the caption and the button as they were.
                        Case Else
                            Exit Select
                    End Select

                Case "Totals Report"
                    Me.btReport.Visible = False
                    Me.Text = "View totals Reports"
                    Select Case form
                        Case "1098"
                            cr1 = ReportPath & "info1098totals.rdlc"
                        Case "1098-E"
                            cr1 = ReportPath & "info1098etotals.rdlc"
                        Case "1098-T"
                            cr1 = ReportPath & "info1098ttotals.rdlc"
                        Case "1099-A"
                            cr1 = ReportPath & "info99atotals.rdlc"
                        Case "1099-B"
                            cr1 = ReportPath & "info99btotals.rdlc"
                        Case "1099-C"
                            cr1 = ReportPath & "info99ctotals.rdlc"
                        Case "1099-CAP"
                            cr1 = ReportPath & "info99Captotals.rdlc"
                        Case "1099-DIV"
                            cr1 = ReportPath & "info99divtotals.rdlc"
                        Case "1099-G"
                            cr1 = ReportPath & "info99Gtotals.rdlc"
                        Case "1099-INT"
                            cr1 = ReportPath & "info99inttotals.rdlc"
                        Case "1099-LTC"
                            cr1 = ReportPath & "info99Ltctotals.rdlc"
                        Case "1099-MISC"
                            cr1 = ReportPath & "info99misctotals.rdlc"
                        Case "1099-OID"
                            cr1 = ReportPath & "info99Oidtotals.rdlc"
                        Case "1099-PATR"
                            cr1 = ReportPath & "info99Patrtotals.rdlc"
                        Case "1099-Q"
                            cr1 = ReportPath & "info99qtotals.rdlc"
                        Case "1099-R"
                            cr1 = ReportPath & "info99Rtotals.rdlc"
                        Case "1099-S"
                            cr1 = ReportPath & "info99stotals.rdlc"
                        Case "1099-SA"
                            cr1 = ReportPath & "info99Satotals.rdlc"
                        Case "3921"
                            cr1 = ReportPath & "info3921totals.rdlc"
                        Case "3922"
                            cr1 = ReportPath & "info3922totals.rdlc"
                        Case "5498"
                            cr1 = ReportPath & "info5498totals.rdlc"
                        Case "5498-ESA"
                            cr1 = ReportPath & "info5498Esatotals.rdlc"
                        Case "5498-SA"
                            cr1 = ReportPath & "info5498Satotals.rdlc"
                        Case "W-2G"
                            cr1 = ReportPath & "infoW2gtotals.rdlc"
                        Case "W-2"
                            cr1 = ReportPath & "infow3.rdlc"
                        Case Else
                            Exit Select
                    End Select
                Case "Error"
                    Me.btReport.Visible = False
                    Me.Text = "Import Error List"
                    cr1 = ReportPath & "ErrorList.rdlc"
                Case "Efile"
                    Me.btReport.Visible = False
                    Me.Text = "Efile List"
                    cr1 = ReportPath & "efilelist.rdlc"
                Case "Export"
                    Me.btReport.Visible = False
                    Me.Text = "Exported Payer/Recipients List"
                    cr1 = ReportPath & "exported.rdlc"
                ' Unlisted report kinds, LaserGenerated and Preprinted among them, choose no
                ' layout here.
                Case Else
                    Exit Select
            End Select
        End If
        ' Identifier columns in Table1 are decrypted for every report kind except these five; each
        ' column is touched only if the table has it, and a table with zero rows needs no work.
        If report <> "Error" And report <> "LaserGenerated" And report <> "Preprinted" And report <> "Efile" And
           report <> "Export" Then
            For i As Integer = 0 To Me.DataSetReports.Tables("Table1").Rows.Count - 1
                If Me.DataSetReports.Tables("Table1").Columns.Contains("R_SSN") Then
                    Me.DataSetReports.Tables("Table1").Rows(i)("R_SSN") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table1").Rows(i)("R_SSN").ToString)
                End If
                If Me.DataSetReports.Tables("Table1").Columns.Contains("FEDERALID") Then
                    Me.DataSetReports.Tables("Table1").Rows(i)("FEDERALID") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table1").Rows(i)("FEDERALID").ToString)
                End If
                If Me.DataSetReports.Tables("Table1").Columns.Contains("TaxId") Then
                    ' A TaxId of "***" is left as it is and not passed to Decrypt.
                    If Not Me.DataSetReports.Tables("Table1").Rows(i)("TaxId").Equals("***") Then
                        Me.DataSetReports.Tables("Table1").Rows(i)("TaxId") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table1").Rows(i)("TaxId").ToString)
                    End If
                End If
            Next
        End If
        ' The master report's second table, bound while the payee list is shown, has its R_SSN
        ' decrypted as well; this step expects Table2 to exist.
        If report = "Master Database Report" Then
            For i As Integer = 0 To Me.DataSetReports.Tables("Table2").Rows.Count - 1
                If Me.DataSetReports.Tables("Table2").Columns.Contains("R_SSN") Then
                    Me.DataSetReports.Tables("Table2").Rows(i)("R_SSN") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table2").Rows(i)("R_SSN").ToString)
                End If
            Next
        End If
        ' The 1095-B/C second table gets FEDERALID and R_SSN decrypted; here too Table2 must
        ' exist.
        If form = "1095-B" OrElse form = "1095-C" Then
            For i As Integer = 0 To Me.DataSetReports.Tables("Table2").Rows.Count - 1
                If Me.DataSetReports.Tables("Table2").Columns.Contains("FEDERALID") Then
                    Me.DataSetReports.Tables("Table2").Rows(i)("FEDERALID") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table2").Rows(i)("FEDERALID").ToString)
                End If
                If Me.DataSetReports.Tables("Table2").Columns.Contains("R_SSN") Then
                    Me.DataSetReports.Tables("Table2").Rows(i)("R_SSN") = DataEncryption.Decrypt(Me.DataSetReports.Tables("Table2").Rows(i)("R_SSN").ToString)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Switches between paired layouts keyed on the button caption. The new caption names the other
    ''' layout, and ViewReport then binds Table2 when the caption is "View Payer List" or starts
    ''' with "View Main".
    ''' </summary>
    Private Sub btReport_Click(sender As Object, e As EventArgs) Handles btReport.Click
        Dim PayeeList As String = "View Payee List"
        Dim PayerList As String = "View Payer List"
        Dim part1 As String = "View Part IV Cont."
        Dim part2 As String = "View Main 1095-B"
        Dim part3 As String = "View Part III Cont."
        Dim part4 As String = "View Main 1095-C"
        ' cr1 is cleared first, so a caption that matches no pair lets GetReport pick the default
        ' layout.
        cr1 = String.Empty
        ' Each pair uses If/ElseIf so a caption just set is not switched back in the same click,
        ' and the three pairs use distinct captions, so at most one fires. Example: "View Part IV
        ' Cont." sets cr1 to info1095B2.rdlc and the caption to "View Main 1095-B"; the next click
        ' restores info1095B1.rdlc.
        If btReport.Text = PayeeList Then
            cr1 = ReportPath & "PayeeList.rdlc"
            btReport.Text = PayerList
        ElseIf btReport.Text = PayerList Then
            cr1 = ReportPath & "PayerList.rdlc"
            btReport.Text = PayeeList
        End If
        If btReport.Text = part1 Then
            cr1 = ReportPath & "info1095B2.rdlc"
            btReport.Text = part2
        ElseIf btReport.Text = part2 Then
            cr1 = ReportPath & "info1095B1.rdlc"
            btReport.Text = part1
        End If
        If btReport.Text = part3 Then
            cr1 = ReportPath & "info1095C2.rdlc"
            btReport.Text = part4
        ElseIf btReport.Text = part4 Then
            cr1 = ReportPath & "info1095C1.rdlc"
            btReport.Text = part3
        End If
        ' GetReport keeps this non-empty cr1 for the master and 1095-B/C cases, because it sets
        ' their path only when cr1 is empty.
        Me.ViewReport()
    End Sub

    ''' <summary>
    ''' Empties each table still held by _dataset1 and removes it, looping until the collection has
    ''' no tables.
    ''' </summary>
    Private Sub ReportContainer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Do While _dataset1.Tables.Count > 0
            Dim curTable As DataTable = _dataset1.Tables(0)
            curTable.Clear()
            If _dataset1.Tables.CanRemove(curTable) Then
                _dataset1.Tables.Remove(curTable)
            End If
        Loop
    End Sub


    ''' <summary>
    ''' Handles CurrentChanged with an empty body.
    ''' </summary>
    Private Sub ReportBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles ReportBindingSource.CurrentChanged

    End Sub

    ''' <summary>
    ''' Handles the viewer's Load event with an empty body.
    ''' </summary>
    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
