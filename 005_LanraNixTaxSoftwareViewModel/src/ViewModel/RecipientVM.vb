Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' A recipient (Recipient + BusinessEntity) of a payer.
    ''' </summary>
    Public Class RecipientVM
        Inherits BaseBusinessEntityVm

        Public Sub New()
        End Sub

        ''' <summary>
        ''' A new recipient of parentFiler for id 0, else recipient id.
        ''' </summary>
        Public Sub New(host As MdiHostVM, parentFiler As FilerVm, id As Integer)
            ParentFilerVm = parentFiler
            If id <> 0 Then
                Dim dt = GetTable(QueryBuilder.GetRecipientById(), {New SQLiteParameter("@RecipientId", id)})
                If dt.Rows.Count > 0 Then
                    LoadRecipient(dt.Rows(0))
                    If ParentFilerVm Is Nothing Then ParentFilerVm = New FilerVm(host, CInt(dt.Rows(0)("FilerId")))
                End If
            End If
        End Sub

        ''' <summary>
        ''' A recipient of parentFiler from a row of QueryBuilder.GetRecipientsOfPayer.
        ''' </summary>
        Friend Sub New(parentFiler As FilerVm, row As DataRow)
            ParentFilerVm = parentFiler
            LoadRecipient(row)
        End Sub

        Private Sub LoadRecipient(row As DataRow)
            Id = CInt(row("RecipientRowId"))
            LoadEntity(row)
            PersonNameFirst = row("PersNameFirst").ToString()
            PersonNameMiddle = row("PersNameMiddle").ToString()
            PersonNameLast = row("PersNameLast").ToString()
            PersonNameSuffix = row("PersNameSuffix").ToString()
            Email = row("EMail").ToString()
            ControlId = row("ControlId").ToString()
            Description = row("Description").ToString()
        End Sub

        Public Property ParentFilerVm As FilerVm
        Public Property ParentCompany As String
        Public Property PersonNameFirst As String
        Public Property PersonNameMiddle As String
        Public Property PersonNameLast As String
        Public Property PersonNameSuffix As String
        Public Property Email As String
        ''' <summary>
        ''' The account number.
        ''' </summary>
        Public Property ControlId As String
        ''' <summary>
        ''' "tin first last alt", trimmed.
        ''' </summary>
        Public Property Description As String

        ''' <summary>
        ''' The person's full name, or EntityName2 when there is no person name.
        ''' </summary>
        Public ReadOnly Property AllName As String
            Get
                Dim name = String.Join(" ", {PersonNameFirst, PersonNameMiddle, PersonNameLast, PersonNameSuffix}.
                                       Where(Function(p) Not String.IsNullOrWhiteSpace(p)))
                Return If(name = String.Empty, If(EntityName2, String.Empty), name)
            End Get
        End Property

        ''' <summary>
        ''' "TIN-name"; never Nothing.
        ''' </summary>
        Public ReadOnly Property TaxIdAndEntityName As String
            Get
                Return If(TaxId, String.Empty) & "-" & AllName
            End Get
        End Property

        ''' <summary>
        ''' EntityName2 or ""; never Nothing.
        ''' </summary>
        Public ReadOnly Property AvailableCompanyName As String
            Get
                Return If(EntityName2, String.Empty)
            End Get
        End Property

        ''' <summary>
        ''' The BusinessEntity rows of recipients whose TaxId is this encrypted TIN; never Nothing.
        ''' </summary>
        Public Function GetRecipientByTaxId(encryptedTaxId As String) As DataTable
            Return GetTable(QueryBuilder.GetRecipientByTaxId(), {New SQLiteParameter("@TaxId", encryptedTaxId)})
        End Function

        ''' <summary>
        ''' Saves the recipient under ParentFilerVm; refused without any name.
        ''' </summary>
        Public Overrides Function Update() As Dictionary(Of String, String)
            If AllName = String.Empty Then
                Return New Dictionary(Of String, String) From {{"Validation recipient name|rname", "Please enter the recipient's name."}}
            End If
            Dim parameters = EntityParameters()
            parameters.AddRange({New SQLiteParameter("@EMail", Email),
                                 New SQLiteParameter("@Description", Description),
                                 New SQLiteParameter("@PersNameFirst", PersonNameFirst),
                                 New SQLiteParameter("@PersNameMiddle", PersonNameMiddle),
                                 New SQLiteParameter("@PersNameLast", PersonNameLast),
                                 New SQLiteParameter("@PersNameSuffix", PersonNameSuffix),
                                 New SQLiteParameter("@ControlId", ControlId)})
            If Id = 0 Then
                parameters.Add(New SQLiteParameter("@FilerId", ParentFilerVm.Id))
                Id = CInt(GetTable(QueryBuilder.InsertRecipient(), parameters.ToArray()).Rows(0)("Id"))
            Else
                parameters.Add(New SQLiteParameter("@Id", Id))
                Execute(QueryBuilder.UpdateRecipient(), parameters.ToArray())
            End If
            Return New Dictionary(Of String, String)()
        End Function

        ''' <summary>
        ''' Deletes the recipient with all its forms.
        ''' </summary>
        Public Overrides Sub Delete()
            Execute(QueryBuilder.DeleteRecipient(), {New SQLiteParameter("@RecipientId", Id)})
        End Sub
    End Class
End Namespace
