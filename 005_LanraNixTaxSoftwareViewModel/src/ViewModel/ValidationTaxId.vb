Imports System.Data.SQLite
Imports System.Text.RegularExpressions
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Checks of a formatted SSN or EIN.
    ''' </summary>
    Public Class ValidationTaxId
        Inherits _BaseVM

        ''' <summary>
        ''' SSN "123-45-6789": not area 000 or 666, group 00 or serial 0000, not 123-45-6789,
        ''' 219-09-9999, 078-05-1120, not one digit repeated; isFormLink applies the W-2 rule (no area
        ''' 900-999) as well. EIN "12-3456789": its prefix is in lkupEinValidPrefix.
        ''' </summary>
        Public Shared Function isValidTaxId(taxId As String, isSsn As Boolean, isFormLink As Boolean) As Boolean
            If taxId Is Nothing Then Return False
            If isSsn Then
                If Not Regex.IsMatch(taxId, "^\d{3}-\d{2}-\d{4}$") Then Return False
                Dim area = taxId.Substring(0, 3)
                If area = "000" OrElse area = "666" OrElse taxId.Substring(4, 2) = "00" OrElse taxId.Substring(7) = "0000" Then Return False
                If {"123-45-6789", "219-09-9999", "078-05-1120"}.Contains(taxId) Then Return False
                If taxId.Replace("-", "").Distinct().Count() = 1 Then Return False
                Return Not (isFormLink AndAlso area.StartsWith("9"))
            End If
            If Not Regex.IsMatch(taxId, "^\d{2}-\d{7}$") Then Return False
            Return GetTable(QueryBuilder.GetEinPrefix(), {New SQLiteParameter("@EinPrefix", taxId.Substring(0, 2))}).Rows.Count > 0
        End Function
    End Class
End Namespace
