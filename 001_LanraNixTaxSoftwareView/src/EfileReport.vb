' Shows e-file or exported recipient rows for a payer chosen from a list, in a grid. The mode is
' set by whether the window caption contains "Exported", and the "Payers_Recipients" form type
' sets that caption. Picking a payer refills the grid, and Print loads the report view model
' before opening a modal report window.
Imports LanraNix.TaxSoftware.ViewModel

Public Class EfileReport
    Dim form As String
    Dim _VM As New EfileReportVm
    Dim _Viewer As New ReportContainerVM

    Sub New(ByVal FormType As String)
        InitializeComponent()
        form = FormType
        ' Must run after form is set, because both the caption and the payer query read it.
        CompanyList()
    End Sub
    Private Sub CompanyList()
        If form = "Payers_Recipients" Then
            Me.Text = "Exported Payers/Recipients"
        End If
        If Not Me.Text.Contains("Exported") Then
            ' The display and value members are set before DataSource because binding can raise
            ' SelectedIndexChanged, which reads SelectedValue to fill the grid.
            cboPayer.DisplayMember = "EntityName1"
            cboPayer.ValueMember = "Id"
            cboPayer.DataSource = _VM.GetFilterByFormType(form)
        Else
            cboPayer.DisplayMember = "PName"
            cboPayer.ValueMember = "PId"
            cboPayer.DataSource = _VM.GetExportedPayerList()
        End If

    End Sub
    Private Sub EfileList()
        If Not Me.Text.Contains("Exported") Then
            dgvEfile.DataSource = _VM.GetEmployeeEfileByFilter(form, cboPayer.SelectedValue.ToString())
        Else
            dgvEfile.DataSource = _VM.GetExportedRecipientList(cboPayer.SelectedValue.ToString)
        End If
    End Sub
    Private Sub cmdPrint_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint.Click
        If cboPayer.SelectedValue Is Nothing Then Exit Sub
        With _Viewer

            .StrTaxForm = form
            If Not Me.Text.Contains("Exported") Then
                .StrReport = "Efile"
            Else
                .StrReport = "Export"
            End If
            ' In exported mode the filter is the payer's PId; otherwise it is the payer's Id.
            .StrWhere = cboPayer.SelectedValue.ToString()
            .StrSort = ""
            .LoadReport()

        End With
        Dim Viewer As New ReportContainer
        Viewer.Form = String.Empty
        If Not Me.Text.Contains("Exported") Then
            ' The report name matches StrReport above.
            Viewer.Report = "Efile"
        Else
            Viewer.Report = "Export"
        End If
        Viewer.Copy = String.Empty
        Viewer.ShowDialog()
    End Sub


    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedIndexChanged
        Call EfileList()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub EfileReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
