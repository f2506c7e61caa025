Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Data of the report viewer. Callers set the Str* inputs and call LoadReport on an instance;
    ''' ReportContainer reads the Shared Dt (Table1) and Dt2 (Table2).
    ''' </summary>
    Public Class ReportContainerVM
        Inherits _BaseVM

        ''' <summary>Folder beside the exe that holds the .rdlc layouts.</summary>
        Public Shared ReadOnly ReportFolder As String = "Reports"

        Public Shared Property Dt As DataTable
        Public Shared Property Dt2 As DataTable

        Public Property StrTaxForm As String
        Public Property StrReport As String
        ''' <summary>The payer id (Filer.Id, or TempExportPayer.PId for "Export").</summary>
        Public Property StrWhere As String
        Public Property StrSort As String
        ''' <summary>The recipient id of a Summary Report; empty or "0" for every recipient.</summary>
        Public Property StrRecipient As String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Fills Dt (and Dt2 for the payee list and the 1095 continuation pages, else Nothing) for
        ''' StrReport. Tax IDs stay encrypted, as ReportContainer decrypts them, except for "Efile",
        ''' whose list it shows as it is.
        ''' </summary>
        Public Sub LoadReport()
            Dim payer = Function() {New SQLiteParameter("@FilerId", CInt(Val(StrWhere))), New SQLiteParameter("@RecipientId", CInt(Val(StrRecipient)))}
            Dim second As DataTable = Nothing
            Select Case StrReport
                Case "Master Database Report"
                    Dt = GetTable(QueryBuilder.GetPayerListReport(), Nothing)
                    second = GetTable(QueryBuilder.GetPayeeListReport(), Nothing)
                Case "Payer/Recipient Report", "Company/Employee Report"
                    Dt = GetTable(QueryBuilder.GetPayerRecipientReport(StrSort), payer())
                    If StrSort = "TIN" Then
                        Dt.Columns.Add("SortTin")
                        For Each row As DataRow In Dt.Rows
                            row("SortTin") = DataEncryption.Decrypt(row("R_SSN").ToString())
                        Next
                        Dt.DefaultView.Sort = "SortTin"
                        Dt = Dt.DefaultView.ToTable()
                        Dt.Columns.Remove("SortTin")
                    End If
                Case "Summary Report"
                    Dt = GetTable(QueryBuilder.GetSummaryReport(StrTaxForm), payer())
                    If StrTaxForm = "1095-B" OrElse StrTaxForm = "1095-C" Then
                        second = GetTable(QueryBuilder.GetSummaryContinuationReport(StrTaxForm), payer())
                    End If
                Case "Totals Report"
                    If StrTaxForm = "W-2" Then
                        Dt = GetTable(QueryBuilder.GetW3DataForPrint(CInt(Val(StrWhere)), String.Empty, String.Empty), Nothing)
                    Else
                        Dt = GetTable(QueryBuilder.GetTotalsReport(StrTaxForm), payer())
                    End If
                Case "Efile"
                    Dt = New EfileReportVm().GetEmployeeEfileByFilter(StrTaxForm, StrWhere)
                Case "Export"
                    Dt = New EfileReportVm().GetExportedRecipientList(StrWhere)
            End Select
            Dt.TableName = "Table1"
            If second IsNot Nothing Then second.TableName = "Table2"
            Dt2 = second
        End Sub

    End Class

End Namespace
