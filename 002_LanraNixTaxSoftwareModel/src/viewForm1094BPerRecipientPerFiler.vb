' Carries one filer's names, address, phone, contact and form count, with COMPFEDID as a Long key.
' The FEDERALID property is kept apart from it as a String.
Imports System.ComponentModel.DataAnnotations

Public Class viewForm1094BPerRecipientPerFiler

    <Key>
    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property TotalFormCount As Integer
    Public Property ContactTitle As String
    Public Property CompContactName As String
    Public Property FILING As String
End Class
