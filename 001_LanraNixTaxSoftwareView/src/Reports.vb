Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Report chooser: the report kind, payer, recipient, form and sort. Preview fills the
''' ReportContainerVM and shows the ReportContainer.
''' </summary>
Public Class Reports
    Private ReadOnly _currMdiHostVm As MdiHostVM

    ''' <summary>
    ''' The forms with a summary layout in ReportContainer; the first two (the 1095s) have no totals.
    ''' </summary>
    Private Shared ReadOnly SummaryForms As String() = {"1095-B", "1095-C", "1098", "1098-E", "1098-T", "1099-A", "1099-B",
        "1099-C", "1099-CAP", "1099-DIV", "1099-G", "1099-INT", "1099-LTC", "1099-MISC", "1099-OID", "1099-PATR", "1099-Q",
        "1099-R", "1099-S", "1099-SA", "3921", "3922", "5498", "5498-ESA", "5498-SA", "W-2G", "W-2"}

    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource so the list is bound with those
    ''' members from the start. cboSort needs at least one designer item, or setting SelectedIndex 0
    ''' throws.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        cboPayer.DisplayMember = "LocationAndName"
        cboPayer.ValueMember = "Id"
        cboPayer.DataSource = _currMdiHostVm.Filers
        cboSort.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Enables the choices the selected report needs. The host calls it directly after setting
    ''' cboReports.Text.
    ''' </summary>
    Public Sub cboReports_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboReports.SelectedValueChanged
        ' Enables choices by report name. Summary Report uses recipient and tax form, Totals
        ' Report uses tax form only, and Master Database Report needs no payer; only the
        ' Payer/Recipient and Company/Employee reports can be sorted. The form list is rebuilt
        ' each time: Summary gets all 27 forms (2 in ACA), Totals the 25 without the 1095s, and
        ' the others none, which leaves cboTaxForms.Text empty.
        Dim report As String = cboReports.Text
        Dim summary As Boolean = report = "Summary Report"
        Dim totals As Boolean = report = "Totals Report"
        pnlPayer.Enabled = report <> "Master Database Report"
        pnlRecipient.Enabled = summary
        cboRecipient.Enabled = summary
        pnlTaxForm.Enabled = summary OrElse totals
        cboTaxForms.Enabled = summary OrElse totals
        cboSort.Enabled = report = "Payer/Recipient Report" OrElse report = "Company/Employee Report"
        cboTaxForms.Items.Clear()
        If summary Then
            ' The ACA edition keeps the 1095 forms only.
            cboTaxForms.Items.AddRange(SummaryForms.Take(If(_currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA, 2, SummaryForms.Length)).ToArray())
        ElseIf totals Then
            cboTaxForms.Items.AddRange(SummaryForms.Skip(2).ToArray())
        End If
        If cboTaxForms.Items.Count > 0 Then cboTaxForms.SelectedIndex = 0
        ' Any named report can be previewed, since cmdPreview_Click checks for missing choices.
        cmdPreview.Enabled = report <> String.Empty
    End Sub

    ''' <summary>
    ''' Lists the payer's recipients, after "All Recipients" (Id 0).
    ''' </summary>
    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedIndexChanged
        ' Rebuilt on each payer change. Row Id 0 stands for every recipient, and a missing payer
        ' leaves only that row.
        Dim recipients As New DataTable
        recipients.Columns.Add("Id", GetType(Integer))
        recipients.Columns.Add("Name", GetType(String))
        recipients.Rows.Add(0, "All Recipients")
        Dim payer = TryCast(cboPayer.SelectedItem, FilerVm)
        If payer IsNot Nothing Then
            ' A new FilerVm built from the payer's Id loads that payer's recipients; the Filers
            ' entry supplies only the Id.
            For Each recipient In New FilerVm(_currMdiHostVm, payer.Id).Recipients
                recipients.Rows.Add(recipient.Id, recipient.TaxIdAndEntityName)
            Next
        End If
        cboRecipient.DisplayMember = "Name"
        cboRecipient.ValueMember = "Id"
        cboRecipient.DataSource = recipients
    End Sub

    Private Sub cmdPreview_Click(sender As Object, e As EventArgs) Handles cmdPreview.Click
        ' Each choice is required only while its panel is enabled, so a Master Database Report
        ' needs no payer.
        If pnlPayer.Enabled AndAlso cboPayer.SelectedValue Is Nothing Then
            MsgBox("Please select a payer.", MsgBoxStyle.Information, Me.Text)
            Return
        End If
        If pnlTaxForm.Enabled AndAlso cboTaxForms.Text = String.Empty Then
            MsgBox("Please select a tax form.", MsgBoxStyle.Information, Me.Text)
            Return
        End If
        Try
            ' Convert.ToString turns a missing payer into an empty string. A disabled recipient
            ' panel sends "0", the same Id as All Recipients.
            Dim vm As New ReportContainerVM With {.StrReport = cboReports.Text, .StrTaxForm = cboTaxForms.Text,
                .StrWhere = Convert.ToString(cboPayer.SelectedValue), .StrSort = cboSort.Text,
                .StrRecipient = If(pnlRecipient.Enabled, Convert.ToString(cboRecipient.SelectedValue), "0")}
            ' The report is loaded before the viewer opens, so a load error is shown by the Catch
            ' below and no viewer appears.
            vm.LoadReport()
            Using viewer As New ReportContainer With {.Report = cboReports.Text, .Form = cboTaxForms.Text, .Copy = String.Empty}
                viewer.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reports")
        End Try
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
