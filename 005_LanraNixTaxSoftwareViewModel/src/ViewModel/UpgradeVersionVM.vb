' Writes an upgrade product key, with its group, e-file site and preparer email, to the database
' through one parameterized update built by QueryBuilder.
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Stores the XL upgrade key.
    ''' </summary>
    Public Class UpgradeVersionVM
        Inherits _BaseVM

        Public Sub UpdateProductKey(productKey As String, group As String, efileSite As String, email As String)
            ' The group argument binds to @ProductName and efileSite to @PartnerWebsite; these
            ' parameter names must match the placeholders of the update query.
            Execute(QueryBuilder.UpdateUpgradeProductKey(), {
                New SQLiteParameter("@ProductKey", productKey),
                New SQLiteParameter("@ProductName", group),
                New SQLiteParameter("@PartnerWebsite", efileSite),
                New SQLiteParameter("@PreparerEmail", email)})
        End Sub

    End Class

End Namespace
