' Lets a user record one state ID per state code for a single filer, using a read-only grid of
' saved entries, a state combo box and an ID text box. The filer id passed to the constructor is
' kept in Fid and on the view model, and every lookup, save and delete goes through that view
' model. The Save button's caption also serves as a mode flag: "Save" inserts a new record and
' "Update" changes the existing one. The caption is recomputed by looking up the chosen code for
' the filer after loading, selecting and saving. Each change ends with StateList reloading the
' grid.
Imports LanraNix.Utilities

Public Class StateId
    ''' <summary>
    ''' Holds the filer id and the values to write; its properties are set just before each save,
    ''' update or delete call.
    ''' </summary>
    Private _VM As New LanraNix.TaxSoftware.ViewModel.StateCodeVM
    Private Fid As Integer
    Public Sub New(ByVal FilerId As Integer)

        InitializeComponent()
        Fid = FilerId
        _VM.FilerId = FilerId

        StateList()


    End Sub
    Private Sub State_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim result As DataSet
        Dim state As DataTable
        Dim connString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        ' The combo's state codes come from a SQLite query run with the connection string named
        ' TaxSoftwareConnection.
        result = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetUsStateCodeList)
        If result.Tables(0) IsNot Nothing AndAlso result.Tables(0).Rows.Count > 0 Then
            ' Display and value use the same column, so cboState.Text is exactly the code passed
            ' to the lookups.
            cboState.DisplayMember = "StateOrProvinceCode"
            cboState.ValueMember = "StateOrProvinceCode"
            cboState.DataSource = result.Tables(0)
            ' Leaves no state chosen, so the user must pick one; Save rejects an empty code.
            cboState.SelectedIndex = -1
        End If

        GrideList.AllowUserToAddRows = False
        state = _VM.GetStateByStateCode(cboState.Text.Trim, Fid)
        If state.Rows.Count > 0 Then
            BtSave.Text = "Update"
        Else
            BtSave.Text = "Save"
        End If
        GrideList.ClearSelection()

    End Sub
    ''' <summary>
    ''' Column 0 holds the record id that Delete parses, and column 3 is hidden too. Columns 1 and 2
    ''' are the code and ID that a grid click copies into the editors.
    ''' </summary>
    Private Sub StateList()
        GrideList.ReadOnly = True
        GrideList.DataSource = _VM.GetStateCode()
        GrideList.Columns(0).Visible = False
        GrideList.Columns(3).Visible = False
        If GrideList.Rows.Count < 1 Then
            btDelete.Enabled = False
        Else
            btDelete.Enabled = True
        End If

    End Sub

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click

        Me.Close()

    End Sub
    'Save State ID
    Private Sub BtSave_Click(sender As System.Object, e As System.EventArgs) Handles BtSave.Click


        If cboState.Text.Trim = String.Empty Then
            MsgBox("Please select a State Code.", , "State ID")
        Else

            _VM.StateID = txtStateId.Text.Trim
            _VM.StateCode = cboState.Text.Trim
            _VM.FilerId = Fid
            ' The Save branch leaves the caption unchanged, so at most one branch runs per click.
            ' Both branches then refresh the tax forms through UpdateStateIdTaxForms.
            If BtSave.Text = "Save" Then
                _VM.SaveStateCode()
                _VM.UpdateStateIdTaxForms()

            End If
            If BtSave.Text = "Update" Then
                _VM.UpdateStateCode()
                _VM.UpdateStateIdTaxForms()
            End If
            Dim vStateId As DataTable
            ' The code is looked up again so that a first save switches the caption to "Update".
            vStateId = _VM.GetStateByStateCode(cboState.Text.Trim, Fid)
            If vStateId.Rows.Count > 0 Then
                BtSave.Text = "Update"
            Else
                BtSave.Text = "Save"
            End If
        End If

        ' The grid is reloaded even when validation fails.
        StateList()

    End Sub

    Private Sub btDelete_Click(sender As System.Object, e As System.EventArgs) Handles btDelete.Click
        Dim vStateId As DataTable
        vStateId = _VM.GetStateCode
        Dim dataRowState As DataGridViewCell
        dataRowState = GrideList.CurrentRow.Cells(0)
        If vStateId.Rows.Count > 0 Then
            ' The id comes from hidden column 0 of the current row; for example, "12" gives SId
            ' 12.
            _VM.SId = Int32.Parse(GrideList.CurrentRow.Cells(0).Value.ToString)
            _VM.Delete()
            ' The caption and ID follow the state still chosen in the combo box, as on choosing it.
            cboState_SelectedIndexChanged(cboState, EventArgs.Empty)
        End If
        StateList()
    End Sub

    Private Sub txtStateId_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtStateId.KeyPress

    End Sub

    Private Sub cboState_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboState.KeyPress

    End Sub

    Private Sub cboState_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboState.SelectedIndexChanged

        Dim vStateId As DataTable
        vStateId = _VM.GetStateByStateCode(cboState.Text.Trim, Fid)
        If vStateId.Rows.Count > 0 Then

            BtSave.Text = "Update"
            txtStateId.Text = vStateId.Rows(0)("StateID").ToString.Trim
        Else
            BtSave.Text = "Save"

            txtStateId.Text = ""

        End If
    End Sub

    Private Sub cboState_Click(sender As System.Object, e As System.EventArgs) Handles cboState.Click

    End Sub

    Private Sub GrideList_Click(sender As System.Object, e As System.EventArgs) Handles GrideList.Click
        ' Binds the combo with the same query as Load if it has no data source yet, without Load's
        ' row-count check.
        If cboState.DataSource Is Nothing Then
            Dim result As DataSet
            Dim connString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            result = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetUsStateCodeList)
            cboState.DisplayMember = "StateOrProvinceCode"
            cboState.ValueMember = "StateOrProvinceCode"
            cboState.DataSource = result.Tables(0)
        End If
        If GrideList.Rows.Count > 0 Then
            ' Setting Text to a listed code selects it and raises SelectedIndexChanged, which
            ' reads the ID from the database. The next line then overwrites it with the grid's
            ' value.
            cboState.Text = GrideList.CurrentRow.Cells(1).Value.ToString.Trim
            txtStateId.Text = GrideList.CurrentRow.Cells(2).Value.ToString.Trim
        End If

    End Sub
End Class
