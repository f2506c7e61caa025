Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Data of the e-file and export screen (EfileForms). The collect methods add their tables to
    ''' TableList (or TableListFor94C), which EfileProgress sends.
    ''' </summary>
    Public Class EfileFormsVM
        Inherits _BaseVM

        Public Const PayersAndRecipients As String = "Payers_Recipients"

        Public Sub New()
        End Sub

        ''' <summary>Product code sent to the service: LL, LLXL, TFP or ACA.</summary>
        Public Property CdSoftware As String
        Public Property TableList As List(Of DataTable)
        Public Property TableListFor94C As List(Of DataTable)
        Public Property oldpayer As String
        ''' <summary>Form type, or "Payers_Recipients" for an export.</summary>
        Public Property SelectedItem As String
        ''' <summary>Payer id of a single-payer run, else "".</summary>
        Public Property SelectedValue As String
        ''' <summary>"False" suppresses the export message.</summary>
        Public Property efileStatus As String
        ''' <summary>The partner site's box name of each column of the chosen form that has one.</summary>
        Public Property TemplateRelation As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' Payers (Id, EntityName1): 0 not exported, 1 exported, 2 all.
        ''' </summary>
        Public Function GetPayersToExport(ByVal mode As Integer) As DataTable
            Return GetTable(QueryBuilder.GetPayersToExport(mode), Nothing)
        End Function

        ''' <summary>
        ''' Reads the box names of the form's columns from TemplateRelation.
        ''' </summary>
        Public Sub UpdateTemplateRelation(ByVal formType As String)
            TemplateRelation = GetTable(QueryBuilder.GetTemplateRelation(), {New SQLiteParameter("@FormType", formType)}).Rows.Cast(Of DataRow)().
                ToDictionary(Function(r) r("FormDBName").ToString(), Function(r) r("FormBoxName").ToString(), StringComparer.OrdinalIgnoreCase)
        End Sub

        ''' <summary>
        ''' Payers (Id, EntityName1) with forms of the type: 0 not e-filed, 1 e-filed, 2 any.
        ''' </summary>
        Public Function GetFilerByFormType(ByVal formType As String, ByVal mode As Integer) As DataTable
            Return GetTable(QueryBuilder.GetPayerByFormType(formType, mode), Nothing)
        End Function

        ''' <summary>
        ''' The payer's forms of the type (fid = form id) not e-filed (0) or e-filed (1), labelled
        ''' "TIN-name" with the TIN decrypted, in the order sort names.
        ''' </summary>
        Public Function GetEmployeeByFormType(ByVal formType As String, ByVal isEfile As Integer, ByVal filerId As String, ByVal sort As String) As DataTable
            Return WithPlainTaxIds(GetTable(QueryBuilder.GetEmployeeByFormType(formType, CInt(filerId), isEfile, sort), Nothing))
        End Function

        ''' <summary>
        ''' The payer's recipients (fid = recipient id) not exported (0) or exported (1), labelled as
        ''' GetEmployeeByFormType.
        ''' </summary>
        Public Function GetEmployeeToExport(ByVal isExport As Integer, ByVal filerId As String, ByVal sort As String) As DataTable
            Return WithPlainTaxIds(GetTable(QueryBuilder.GetEmployeeToExport(CInt(filerId), isExport, sort), Nothing))
        End Function

        Public Sub CollectRecipientsToExport(ByVal recipientId As String)
            TableList.Add(GetTable(QueryBuilder.CollectRecipientsToExport(CInt(recipientId)), Nothing))
        End Sub

        Public Sub CollectRecipientsOfPayerToExport(ByVal filerId As String)
            TableList.Add(GetTable(QueryBuilder.CollectRecipientsOfPayerToExport(CInt(filerId)), Nothing))
        End Sub

        Public Sub GetTaxDataByFilerFor94C(ByVal formType As String, ByVal filerId As String)
            TableListFor94C.Add(GetTable(QueryBuilder.GetTaxData1094CByFiler(formType, CInt(filerId)), Nothing))
        End Sub

        ''' <summary>
        ''' Adds the form with row id formId.
        ''' </summary>
        Public Sub GetTaxDataByRecipient(ByVal formType As String, ByVal formId As String)
            TableList.Add(GetTable(QueryBuilder.GetTaxDataByRecipient(formType, CInt(formId)), Nothing))
        End Sub

        Public Sub GetTaxDataByFiler(ByVal formType As String, ByVal filerId As String, ByVal isEfile As Integer)
            TableList.Add(GetTable(QueryBuilder.GetTaxDataByFiler(formType, CInt(filerId), isEfile), Nothing))
        End Sub

        Public Sub GetRecipientToExport(ByVal recipientId As String)
            TableList.Add(GetTable(QueryBuilder.CollectRecipientsToExport(CInt(recipientId)), Nothing))
        End Sub

        Public Sub GetSinglePayerToExport(ByVal filerId As String, ByVal isExport As Integer)
            TableList.Add(GetTable(QueryBuilder.GetSinglePayerToExport(CInt(filerId), isExport), Nothing))
        End Sub

        Public Sub GetRecipientsOfPayersToExport(ByVal filerId As String, ByVal isExport As Integer)
            TableList.Add(GetTable(QueryBuilder.GetRecipientsOfPayersToExport(CInt(filerId), isExport), Nothing))
        End Sub

        ''' <summary>
        ''' Un-marks the business entity of every row (Id) as exported and drops it from the export
        ''' list.
        ''' </summary>
        Public Sub ResetExport(ByVal tables As List(Of DataTable))
            For Each row As DataRow In tables.SelectMany(Function(t) t.Rows.Cast(Of DataRow)())
                Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(row("Id")), 0), Nothing)
                Execute(QueryBuilder.DeleteTempExportData(CInt(row("Id"))), Nothing)
            Next
        End Sub

        ''' <summary>
        ''' Un-marks every form (row Id) of the type as e-filed.
        ''' </summary>
        Public Sub Reset(ByVal tables As List(Of DataTable), ByVal formType As String, ByVal payerId As String)
            For Each row As DataRow In tables.SelectMany(Function(t) t.Rows.Cast(Of DataRow)())
                Execute(QueryBuilder.UpdateFormToEfile(formType, CInt(row("Id")), 0, CInt(Val(payerId))), Nothing)
            Next
        End Sub

        Public Sub UpdateOptionToEfile(ByVal value As String)
            Execute(QueryBuilder.UpdateOptionToEfile(), {New SQLiteParameter("@OptionToEfile", value)})
        End Sub

        ''' <summary>
        ''' The collected tables as the partner site takes them: the 1094-C tables first, then one
        ''' table per form (or recipient list) named by SelectedItem, with plain tax IDs and the form
        ''' columns under their box names.
        ''' </summary>
        Public Function GetFormsToSend() As DataSet
            Dim forms As New DataSet("Forms")
            For Each table In If(TableListFor94C, New List(Of DataTable))
                forms.Tables.Add(ToSend(table, "1094-C", forms.Tables.Count, Nothing))
            Next
            For Each table In TableList
                forms.Tables.Add(ToSend(table, SelectedItem, forms.Tables.Count, TemplateRelation))
            Next
            Return forms
        End Function

        Private Shared Function ToSend(table As DataTable, name As String, index As Integer, boxNames As Dictionary(Of String, String)) As DataTable
            Dim copy = table.Copy()
            copy.TableName = name & "_" & (index + 1)
            For Each column In {"PFIN", "RFIN"}.Where(Function(c) copy.Columns.Contains(c))
                For Each row As DataRow In copy.Rows
                    row(column) = DataEncryption.Decrypt(row(column).ToString())
                Next
            Next
            For Each column As DataColumn In copy.Columns
                Dim box As String = Nothing
                If boxNames IsNot Nothing AndAlso boxNames.TryGetValue(column.ColumnName, box) AndAlso Not copy.Columns.Contains(box) Then column.ColumnName = box
            Next
            Return copy
        End Function

        ''' <summary>
        ''' After a successful upload: an export marks each recipient (Id) and its payer (PId) as
        ''' exported and records them in the export list; an e-file marks each form, and each 1094-C,
        ''' as e-filed.
        ''' </summary>
        Public Sub MarkSent()
            If SelectedItem = PayersAndRecipients Then
                For Each row As DataRow In TableList.SelectMany(Function(t) t.Rows.Cast(Of DataRow)())
                    Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(row("Id")), 1), Nothing)
                    Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(row("PId")), 1), Nothing)
                    Execute(QueryBuilder.DeleteTempExportData(CInt(row("Id"))), Nothing)
                    Execute(QueryBuilder.InsertTempExportPayer(), {
                        New SQLiteParameter("@PId", row("PId")), New SQLiteParameter("@Id", row("Id")),
                        New SQLiteParameter("@PFIN", DataEncryption.Decrypt(row("PFIN").ToString())), New SQLiteParameter("@PName", row("PName")),
                        New SQLiteParameter("@RFIN", DataEncryption.Decrypt(row("RFIN").ToString())),
                        New SQLiteParameter("@RName1", row("RName1")), New SQLiteParameter("@RName2", row("RName2"))})
                Next
                Return
            End If
            For Each row As DataRow In TableList.SelectMany(Function(t) t.Rows.Cast(Of DataRow)())
                Execute(QueryBuilder.UpdateFormToEfile(SelectedItem, CInt(row("Id")), 1, CInt(Val(SelectedValue))), Nothing)
            Next
            For Each row As DataRow In If(TableListFor94C, New List(Of DataTable)).SelectMany(Function(t) t.Rows.Cast(Of DataRow)())
                Execute(QueryBuilder.UpdateFormToEfile("1094-C", CInt(row("Id")), 1, CInt(row("FilerId"))), Nothing)
            Next
        End Sub

        ''' <summary>
        ''' Decrypts the TIN before the first "-" of each TaxIdAndEntityName label.
        ''' </summary>
        Private Shared Function WithPlainTaxIds(table As DataTable) As DataTable
            table.Columns("TaxIdAndEntityName").ReadOnly = False
            For Each row As DataRow In table.Rows
                Dim label = row("TaxIdAndEntityName").ToString()
                Dim dash = label.IndexOf("-"c)
                If dash > 0 Then row("TaxIdAndEntityName") = DataEncryption.Decrypt(label.Substring(0, dash)) & label.Substring(dash)
            Next
            Return table
        End Function

    End Class

End Namespace
