Imports System.ComponentModel
Imports System.Windows.Forms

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
            Throw New NotImplementedException("Payers: show a payer's details and its recipients")
        End Sub

        ''' <summary>
        ''' Reloads this payer; Nothing when it no longer exists.
        ''' </summary>
        Public Function GetData(filerId As Integer) As FilerVm
            Throw New NotImplementedException("Payers: show a payer's details and its recipients")
        End Function

        Public Overrides Function Update() As Dictionary(Of String, String)
            Throw New NotImplementedException("Payers: add or edit a payer")
        End Function

        Public Overrides Sub Delete()
            Throw New NotImplementedException("Payers: delete a payer")
        End Sub

        Public Sub AutoCompleteCombo_KeyUp(cbo As ComboBox, e As KeyEventArgs)
            Throw New NotImplementedException("Payers: add or edit a payer")
        End Sub

        Public Sub AutoCompleteCombo_Leave(cbo As ComboBox)
            Throw New NotImplementedException("Payers: add or edit a payer")
        End Sub
    End Class
End Namespace
