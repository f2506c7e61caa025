Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The product key and registration of the registration dialog. A key is valid when a
    ''' SoftwareProductKey row of the edition's group (LSL, TFP, ACA) holds it.
    ''' </summary>
    Public Class RegistrationVM
        Inherits _BaseVM

        Public Function ValidateProductKey(productKey As String, group As String) As Boolean
            If String.IsNullOrWhiteSpace(productKey) OrElse String.IsNullOrWhiteSpace(group) Then Return False
            Dim key = productKey.Replace(" ", "").Trim().ToUpperInvariant()
            Dim dt = GetTable(QueryBuilder.CountProductKey(), {New SQLiteParameter("@Key", key), New SQLiteParameter("@Group", group)})
            Return CLng(dt.Rows(0)(0)) > 0
        End Function

        ''' <summary>
        ''' Stores the key, the software title, the group and the email on the preparer.
        ''' </summary>
        Public Sub UpdateProductKey(productKey As String, softwareName As String, group As String, email As String)
            Execute(QueryBuilder.UpdateProductKey(), {
                New SQLiteParameter("@ProductKey", productKey),
                New SQLiteParameter("@SoftwareTitle", softwareName),
                New SQLiteParameter("@ProductName", group),
                New SQLiteParameter("@PreparerEmail", email)})
        End Sub

        ''' <summary>
        ''' True when the preparer holds a valid key of its group.
        ''' </summary>
        Public Function CheckProductKey() As Boolean
            Dim row = GetPreparerRow()
            If row Is Nothing Then Return False
            Return ValidateProductKey(row("ProductKey").ToString(), row("ProductName").ToString())
        End Function

        Public Sub HasRegistered()
            Execute(QueryBuilder.UpdateIsRegistered(), Nothing)
        End Sub

    End Class

End Namespace
