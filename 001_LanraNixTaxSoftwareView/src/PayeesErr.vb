Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' View Import Error List: the rows the last import of each payer and form refused, chosen from
''' the drop-down list.
''' </summary>
Public Class PayeesErr
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private _errorLists As DataTable

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
    End Sub

    ''' <summary>
    ''' Fills the drop-down with one entry per error list, in row order, so an entry's index is also
    ''' its row index in _errorLists. Selecting the first entry loads its grid; with no lists, the
    ''' grid stays empty.
    ''' </summary>
    Private Sub PayeesErr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _errorLists = _BaseExcelImport.GetErrorLists()
        For Each row As DataRow In _errorLists.Rows
            cboErrorList.Items.Add(row("P_NAME").ToString() & " - " & row("FormType").ToString() & " (" & row("ImportDate").ToString() & ")")
        Next
        If cboErrorList.Items.Count > 0 Then cboErrorList.SelectedIndex = 0
    End Sub

    Private Sub cboErrorList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboErrorList.SelectedIndexChanged
        ' Relies on that matching order: the chosen row supplies the payer Id and form type passed
        ' to GetErrors.
        Dim list = _errorLists.Rows(cboErrorList.SelectedIndex)
        dgvErrors.DataSource = _BaseExcelImport.GetErrors(CInt(list("FilerId")), list("FormType").ToString())
        dgvErrors.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
