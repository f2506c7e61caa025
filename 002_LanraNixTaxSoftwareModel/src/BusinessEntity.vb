''' <summary>
''' One row per payer and per recipient. TaxId holds encrypted text.
''' </summary>
Partial Public Class BusinessEntity
    ''' <summary>
    ''' Long key. BusinessEntityNote.BusinessEntityId stores a matching Long, and neither class has
    ''' a navigation property to the other, so that number is the only link between a note and its
    ''' entity.
    ''' </summary>
    Public Property Id As Long
    Public Property EntityName1 As String
    Public Property EntityName2 As String
    Public Property EntityType As String
    Public Property Description As String
    Public Property AddressStreetLine1 As String
    Public Property AddressStreetLine2 As String
    Public Property AddressCity As String
    Public Property AddressStateOrProvince As String
    Public Property AddressPostalCode As String
    Public Property AddressCountryCode As String
    Public Property Phone As String
    Public Property Fax As String
    Public Property EMail As String
    Public Property TaxId As String
    ''' <summary>
    ''' This has three states rather than two: True, False, or Nothing when never set. Readers must
    ''' handle Nothing before treating it as a Boolean.
    ''' </summary>
    Public Property IsTaxIdSSN As Nullable(Of Boolean)
    ''' <summary>
    ''' Comp-prefixed and Pers-prefixed fields share one row, and nothing here stops both groups
    ''' from being filled, so callers decide which group applies.
    ''' </summary>
    Public Property CompOfficeCode As String
    Public Property CompContactName As String
    Public Property CompContactEmail As String
    Public Property CompKindOfPayer As String
    Public Property CompKindOfEmployer As String
    Public Property CompIsSelfComp As Nullable(Of Boolean)
    Public Property PersNameLast As String
    Public Property PersNameFirst As String
    Public Property PersNameMiddle As String
    Public Property PersNameSuffix As String
    Public Property ControlId As String
    Public Property StateId As String
    ''' <summary>
    ''' Inverse sides of the BusinessEntity navigations of Filer, Recipient, TempFiler and TempRecipient.
    ''' </summary>
    Public Overridable Property Filers() As ICollection(Of Filer) = New HashSet(Of Filer)
    ''' <summary>
    ''' Each collection starts as an empty HashSet, so items can be added to a new entity without a
    ''' null check.
    ''' </summary>
    Public Overridable Property Recipients() As ICollection(Of Recipient) = New HashSet(Of Recipient)
    Public Overridable Property TempFilers() As ICollection(Of TempFiler) = New HashSet(Of TempFiler)
    Public Overridable Property TempRecipients() As ICollection(Of TempRecipient) = New HashSet(Of TempRecipient)
End Class
