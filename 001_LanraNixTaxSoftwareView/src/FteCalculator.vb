Imports System.Globalization

''' <summary>
''' ACA full-time-equivalent employee calculator. A month's FTE count is its full-time employees
''' plus its part-time hours divided by 120; the year's is the average of the twelve months.
''' </summary>
Public Class FteCalculator
    Private Const PartTimeHoursPerFte As Decimal = 120D

    Private Sub FteCalculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For monthNumber = 1 To 12
            dgvMonths.Rows.Add(CultureInfo.CurrentCulture.DateTimeFormat.GetMonthName(monthNumber))
        Next
    End Sub

    ''' <summary>
    ''' Recomputes the month whose count or hours changed, then the year.
    ''' </summary>
    Private Sub dgvMonths_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMonths.CellValueChanged
        If e.RowIndex < 0 OrElse (e.ColumnIndex <> colFullTime.Index AndAlso e.ColumnIndex <> colPartTimeHours.Index) Then Return
        Dim row = dgvMonths.Rows(e.RowIndex)
        Dim fte = Number(row.Cells(colFullTime.Index).Value) + Number(row.Cells(colPartTimeHours.Index).Value) / PartTimeHoursPerFte
        row.Cells(colFte.Index).Value = fte.ToString("0.00")
        Dim yearFte = dgvMonths.Rows.Cast(Of DataGridViewRow)().Sum(Function(r) Number(r.Cells(colFte.Index).Value)) / 12
        lblYearFte.Text = yearFte.ToString("0.00")
    End Sub

    ''' <summary>
    ''' The number typed in a cell; 0 for an empty or unreadable one.
    ''' </summary>
    Private Shared Function Number(value As Object) As Decimal
        Dim result As Decimal
        Decimal.TryParse(Convert.ToString(value), result)
        Return result
    End Function

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
