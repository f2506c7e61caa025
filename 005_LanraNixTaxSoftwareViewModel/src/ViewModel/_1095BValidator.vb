Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Checks of a 1095-B before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class _1095BValidator
        Inherits _BaseVM

        Public Function Valid(ByVal vm As IrsForm1095BVM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            ' The payer rules of the 1095-B Excel import: an EIN, and a country of the ACA list.
            Dim payer = GetTable(QueryBuilder.GetPayerById(), {New SQLiteParameter("@FilerId", vm.currFilerId)})
            If payer.Rows.Count > 0 Then
                If IsTrue(payer.Rows(0)("IsTaxIdSSN")) Then
                    messages.Add("Validation payer SSN|rfin", "This Payer is setup with an SSN and Form 1095-B cannot be filed with an SSN; a payer EIN is required to file Form 1095-B.")
                End If
                If GetTable(QueryBuilder.GetACACountryName(), {New SQLiteParameter("@CountryCode", payer.Rows(0)("AddressCountryCode").ToString())}).Rows.Count = 0 Then
                    messages.Add("Validation payer country|rcountry", "ACA Forms can not be filed with this payer's country.")
                End If
            End If

            DateValid(vm.RecipientDob, "Line 3 Date of birth", "recipientdob", messages)
            For i = 0 To vm.Lines.Length - 1
                Dim line = IrsForm1095BVM.FirstLine + i
                DateValid(vm.Lines(i).Dob, "Line " & line & " (c) DOB", "dob" & line, messages)
            Next
            Return messages
        End Function

        ''' <summary>
        ''' An empty date passes; else it must be MM/DD/YYYY from 1900 to the end of the tax year.
        ''' </summary>
        Private Shared Sub DateValid(ByVal text As String, ByVal box As String, ByVal key As String, ByVal messages As Dictionary(Of String, String))
            If String.IsNullOrWhiteSpace(text) Then Return
            Dim value As Date
            If Not Date.TryParseExact(text.Trim(), "MM/dd/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, value) _
                OrElse value.Year < 1900 OrElse value > New Date(SoftwareTaxYear, 12, 31) Then
                messages.Add("Validation date of birth|" & key, box & " must be a date MM/DD/YYYY from 1900 to the end of " & SoftwareTaxYear & ".")
            End If
        End Sub

    End Class

End Namespace
