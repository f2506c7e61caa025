Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Report chooser: the report kind, payer, recipient, form and sort. Preview fills the
''' ReportContainerVM and shows the ReportContainer.
''' </summary>
Public Class Reports
    Private ReadOnly _currMdiHostVm As MdiHostVM

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
    End Sub

    ''' <summary>
    ''' Enables the choices the selected report needs. The host calls it directly after setting
    ''' cboReports.Text.
    ''' </summary>
    Public Sub cboReports_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboReports.SelectedValueChanged
        Throw New NotImplementedException("Reports")
    End Sub

    Private Sub cmdPreview_Click(sender As Object, e As EventArgs) Handles cmdPreview.Click
        Throw New NotImplementedException("Reports")
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
