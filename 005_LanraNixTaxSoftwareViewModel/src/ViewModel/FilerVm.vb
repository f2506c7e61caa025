Imports System.ComponentModel
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' A payer (Filer + BusinessEntity) and its recipients.
    ''' </summary>
    Public Class FilerVm
        Inherits BaseBusinessEntityVm

        Public Sub New()
        End Sub

        ''' <summary>
        ''' A new payer for id 0, else payer id. The string of the three-argument form is always empty.
        ''' </summary>
        Public Sub New(host As MdiHostVM, id As Integer, Optional s As String = "")
            If id <> 0 Then
                GetPayerRecipientData(id)
            End If
        End Sub

        Public Property ContactPerson As String
        Public Property ContactEmail As String
        Public Property Fax As String
        ''' <summary>
        ''' The description text of a KindOfPayerEnum value.
        ''' </summary>
        Public Property KindOfPayer As String
        ''' <summary>
        ''' The description text of a KindOfEmployerEnum value.
        ''' </summary>
        Public Property KindOfEmployer As String
        Public Property LocationAndName As String
        Public Property Recipients As BindingList(Of RecipientVM) = New BindingList(Of RecipientVM)()

        Public ReadOnly Property CountOfRecipients As Integer
            Get
                Return Recipients.Count
            End Get
        End Property

        ''' <summary>
        ''' The payer's address, whose CountryCode is the payer's country.
        ''' </summary>
        Public ReadOnly Property CountryCode As AddressInfo
            Get
                Return EntityAddress
            End Get
        End Property

        ''' <summary>
        ''' (Re)loads this payer and its recipients.
        ''' </summary>
        Public Sub GetPayerRecipientData(filerId As Integer)
            GetData(filerId)
        End Sub

        ''' <summary>
        ''' Reloads this payer and its recipients; Nothing when it no longer exists.
        ''' </summary>
        Public Function GetData(filerId As Integer) As FilerVm
            Dim dt = GetTable(QueryBuilder.GetPayerById(), {New SQLiteParameter("@FilerId", filerId)})
            If dt.Rows.Count = 0 Then Return Nothing
            LoadPayer(dt.Rows(0))
            Recipients = New BindingList(Of RecipientVM)()
            For Each row As DataRow In GetTable(QueryBuilder.GetRecipientsOfPayer(), {New SQLiteParameter("@FilerId", filerId)}).Rows
                Recipients.Add(New RecipientVM(Me, row))
            Next
            Return Me
        End Function

        ''' <summary>
        ''' A payer from a row of QueryBuilder.GetPayers, without its recipients.
        ''' </summary>
        Friend Sub New(row As DataRow)
            LoadPayer(row)
        End Sub

        Private Sub LoadPayer(row As DataRow)
            Id = CInt(row("FilerRowId"))
            LoadEntity(row)
            ContactPerson = row("CompContactName").ToString()
            ContactEmail = row("CompContactEmail").ToString()
            Fax = row("Fax").ToString()
            KindOfPayer = row("CompKindOfPayer").ToString()
            KindOfEmployer = row("CompKindOfEmployer").ToString()
            LocationAndName = (OfficeLocationCode & " " & EntityName1).Trim()
        End Sub

        Public Overrides Function Update() As Dictionary(Of String, String)
            Dim parameters = EntityParameters()
            parameters.AddRange({New SQLiteParameter("@Fax", Fax),
                                 New SQLiteParameter("@CompContactName", ContactPerson),
                                 New SQLiteParameter("@CompContactEmail", ContactEmail),
                                 New SQLiteParameter("@CompKindOfPayer", KindOfPayer),
                                 New SQLiteParameter("@CompKindOfEmployer", KindOfEmployer)})
            If Id = 0 Then
                Id = CInt(GetTable(QueryBuilder.InsertPayer(), parameters.ToArray()).Rows(0)("Id"))
            Else
                parameters.Add(New SQLiteParameter("@Id", Id))
                Execute(QueryBuilder.UpdatePayer(), parameters.ToArray())
            End If
            LocationAndName = (OfficeLocationCode & " " & EntityName1).Trim()
            Return New Dictionary(Of String, String)()
        End Function

        ''' <summary>
        ''' Deletes the payer with its recipients and all their forms, its state IDs and payer-level forms.
        ''' </summary>
        Public Overrides Sub Delete()
            Execute(String.Join(vbCrLf, QueryBuilder.DeleteAllFormsByFiler(), QueryBuilder.DeleteRecipientNotesOfFiler(),
                                QueryBuilder.UpdateRecipientEntity(), QueryBuilder.DeletePayer()),
                    {New SQLiteParameter("@FilerId", Id)})
            Recipients = New BindingList(Of RecipientVM)()
        End Sub

        ''' <summary>
        ''' Type-ahead: selects the first item starting with the typed text and highlights the rest.
        ''' </summary>
        Public Sub AutoCompleteCombo_KeyUp(cbo As ComboBox, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Back, Keys.Delete, Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Home, Keys.End,
                     Keys.PageUp, Keys.PageDown, Keys.Tab, Keys.Enter, Keys.Escape, Keys.ShiftKey, Keys.ControlKey, Keys.Menu
                    Return
            End Select
            Dim typed = cbo.Text
            If typed = String.Empty Then Return
            Dim index = cbo.FindString(typed)
            If index >= 0 Then
                cbo.SelectedIndex = index
                cbo.SelectionStart = typed.Length
                cbo.SelectionLength = cbo.Text.Length - typed.Length
            End If
        End Sub

        ''' <summary>
        ''' Selects the item matching the text (exactly, else by its start); clears the combo otherwise.
        ''' </summary>
        Public Sub AutoCompleteCombo_Leave(cbo As ComboBox)
            If cbo.Text = String.Empty Then Return
            Dim index = cbo.FindStringExact(cbo.Text)
            If index < 0 Then index = cbo.FindString(cbo.Text)
            If index >= 0 Then
                cbo.SelectedIndex = index
            Else
                cbo.SelectedIndex = -1
                cbo.Text = String.Empty
            End If
        End Sub
    End Class
End Namespace
