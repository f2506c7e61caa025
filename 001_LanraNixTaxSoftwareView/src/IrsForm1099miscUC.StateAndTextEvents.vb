' Checks the state-code and state-ID boxes against the state list stored for the current payer,
' and tidies the account number when the user leaves its box. Each Leave handler asks StateCodeVM
' for the rows matching the entered code and payerId, and uses the first row's StateID as the
' expected value. If a second-state code has no rows, the user is told, the code box is cleared,
' and a modal StateId form opens for the payer. The lookup then runs again.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Public Class IrsForm1099miscUC
    Inherits System.Windows.Forms.UserControl

    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave
        Dim sModel As New StateCodeVM
        ' Each check runs a new query, so the reference ID is always read from the current stored
        ' list.
        If sModel.GetStateByStateCode(txtStateCode1.Text, payerId).Rows.Count > 0 Then
            ' A blank ID passes. Only a non-blank ID that differs after trimming raises the
            ' warning, and the typed value is kept. `And` does not short-circuit, so the lookup
            ' runs even when the box is blank.
            If txtStateId1.Text.Trim <> "" And txtStateId1.Text.Trim <> sModel.GetStateByStateCode(txtStateCode1.Text, payerId).Rows(0).Item("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        ' If the code is blank, all lookups and the dialog are skipped.
        If txtStateCode2.Text.Trim <> "" Then
            Dim sModel As New StateCodeVM
            If sModel.GetStateByStateCode(txtStateCode2.Text, payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                ' The code is cleared before the dialog opens, so the check below runs with an
                ' empty code.
                txtStateCode2.Text = ""
                Dim stateIdFrm As New StateId(payerId)
                stateIdFrm.ShowDialog(Me)
            End If

            If sModel.GetStateByStateCode(txtStateCode2.Text, payerId).Rows.Count > 0 Then
                ' An ID the user already typed is never overwritten. Only an empty box is filled
                ' from the first stored row.
                If txtStateId2.Text.Trim = "" Then
                    txtStateId2.Text = sModel.GetStateByStateCode(txtStateCode2.Text, payerId).Rows(0).Item("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the first state's ID check, applied to the second state's code and ID.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave
        Dim sModel As New StateCodeVM
        If sModel.GetStateByStateCode(txtStateCode2.Text, payerId).Rows.Count > 0 Then
            If txtStateId2.Text.Trim <> "" And txtStateId2.Text.Trim <> sModel.GetStateByStateCode(txtStateCode2.Text, payerId).Rows(0).Item("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub


    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged

    End Sub

    Private Sub txtRecipientAddressLine1_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientAddressLine1.TextChanged

    End Sub
    Private Sub txtFilerAddressLine2_TextChanged(sender As Object, e As EventArgs) Handles txtFilerAddressLine2.TextChanged

    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtRecipientTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientTaxId.TextChanged

    End Sub

    Private Sub txtFilerFederalTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtFilerFederalTaxId.TextChanged

    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' Null or empty text is left unchanged. Other text is replaced by the result of
        ' StringUtil.AlphaNumericOnly each time focus leaves the box.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub txtFilerEntityName1_TextChanged(sender As Object, e As EventArgs) Handles txtFilerEntityName1.TextChanged

    End Sub

    Private Sub txtRents_TextChanged(sender As Object, e As EventArgs) Handles txtRents.TextChanged

    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub

    Private Sub txtNonEmployeeCompensation_TextChanged(sender As Object, e As EventArgs) Handles txtNonEmployeeCompensation.TextChanged

    End Sub
End Class
