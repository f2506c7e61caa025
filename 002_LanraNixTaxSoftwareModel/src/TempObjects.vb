' Plain property-bag classes with no behaviour of their own, holding flat values for a business
' entity, an e-file list row, an export row, a recipient, a filer, a template mapping and state
' records; nothing here validates, links or fills them, so consistency between fields depends on
' the code that populates them.
Imports System.ComponentModel.DataAnnotations

Public Class TempBusinessEntity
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
  ''' Nullable, so the flag can be left unknown, and callers must treat Nothing apart from False.
  ''' </summary>
  Public Property IsTaxIdSSN As Nullable(Of Boolean)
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
End Class

Public Class TempEfileList
  Public Property TIN As String
  Public Property FirstName As String
  Public Property LastName As String
  Public Property CompanyName As String
  Public Property EntityName1 As String
  Public Property EntityName2 As String
  Public Property FormType As String
End Class


Public Class TempExportPayer
  Public Property PId As Long
  Public Property Id As Long
  Public Property PFIN As String
  Public Property PName As String
  Public Property RFIN As String
  Public Property RName1 As String
  Public Property RName2 As String
End Class
Public Class TempRecipient
  Public Property Id As Long
  ''' <summary>
  ''' These id fields and the BusinessEntity and Filer objects below are independent properties, so
  ''' setting one does not update the other, and code that changes a link must keep both in step.
  ''' </summary>
  Public Property RecipientEntityId As Long
  Public Property FilerId As Long
  Public Property FilerRecipientNumber As String
  ''' <summary>
  ''' Overridable lets a derived class replace these reference properties, which stay Nothing until
  ''' assigned.
  ''' </summary>
  Public Overridable Property BusinessEntity As BusinessEntity
  Public Overridable Property Filer As Filer
End Class
Public Class TempFiler
  Public Property Id As Long

  Public Property FilerEntityId As Long
  Public Overridable Property BusinessEntity As BusinessEntity

End Class
Public Class TemplateRelation
  Public Property FormDBName As String
  Public Property FormType As String
  Public Property ExcelName As String
  Public Property FormBoxName As String
End Class
Public Class TempStateId
  Public Property Id As Long

  Public Property StateCode As String
  Public Property StateID As String
  ''' <summary>
  ''' This is a nullable Integer, unlike the Long ids elsewhere, so a record may have no filer, and
  ''' a Long id above Integer.MaxValue cannot be stored here without overflow.
  ''' </summary>
  Public Property FilerID As Nullable(Of Integer)

End Class
Public Class TempStateData
  Public Property StateCode As String
  Public Property StateId As String
  Public Property StateWages As Nullable(Of Decimal)
  Public Property StateTax As Nullable(Of Decimal)
  Public Property LocalWages As Nullable(Of Decimal)
  Public Property LocalTax As Nullable(Of Decimal)
  ''' <summary>
  ''' Each original state or local value has a matching Correct or Corrected field, so one record
  ''' carries both the reported and the corrected figures, and Nothing in a decimal field is
  ''' distinct from zero.
  ''' </summary>
  Public Property StateCodeCorrect As String
  Public Property StateIdCorrect As String
  Public Property StateWagesCorrected As Nullable(Of Decimal)
  Public Property StateTaxCorrected As Nullable(Of Decimal)
  Public Property LocalWagesCorrected As Nullable(Of Decimal)
  Public Property LocalTaxCorrected As Nullable(Of Decimal)
  Public Property FilerId As Long
  ''' <summary>
  ''' Nullable, so a record with no correction year can be told apart from one that has a year set.
  ''' </summary>
  Public Property YearCorrected As Nullable(Of Long)
End Class
