Partial Public Class BusinessEntityNote
    Public Property Id As Long
    ''' <summary>
    ''' Plain Long matching a BusinessEntity.Id; no navigation property ties the two together.
    ''' </summary>
    Public Property BusinessEntityId As Long
    Public Property Note As String
End Class
