''' <summary>
''' The report DataSet of ReportContainer. It starts with an empty vwExcelErrors table, the
''' designer's DataMember; ReportContainer adds Table1 and Table2. The two nested tables are the
''' ones the DataSetReportsTableAdapters fill.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Partial Public Class DataSetReports
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "DataSetReports"
        Tables.Add(New DataTable("vwExcelErrors"))
    End Sub

    Partial Public Class viewForm1099PatrPerRecipientPerFilerDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("viewForm1099PatrPerRecipientPerFiler")
        End Sub
    End Class

    Partial Public Class IrsForm1099PatrTotalsDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("IrsForm1099PatrTotals")
        End Sub
    End Class
End Class
