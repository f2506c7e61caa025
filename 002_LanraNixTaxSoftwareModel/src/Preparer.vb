''' <summary>
''' Holds one preparer's identity, contact details and software settings as flat properties with no
''' logic.
''' </summary>
Public Class Preparer

  Public Property Id As Long
  ''' <summary>
  ''' This is nullable, so a preparer need not be tied to another entity.
  ''' </summary>
  Public Property PreparerEntityId As Integer?
  Public Property ProductKey As String
  Public Property SoftwareTitle As String
  Public Property ProductName As String
  Public Property PreparerFirstName As String
  Public Property PreparerLastName As String
  Public Property PreparerName2 As String
  Public Property PreparerAddress1 As String
  Public Property PreparerAddress2 As String
  Public Property PreparerCity As String
  Public Property PreparerState As String
  Public Property PreparerZipCode As String
  Public Property PreparerPhone As String
  Public Property PreparerPhoneExt As String
  Public Property PreparerFax As String
  Public Property PreparerEmail As String
  Public Property UserId As String


  Public Property PartnerWebsite As String
  ''' <summary>
  ''' These flags are Boolean? instead of Boolean, so each also has a Nothing state for unset, which
  ''' callers must handle separately from False.
  ''' </summary>
  Public Property IsAccountCreated As Boolean?
  Public Property hasTutorials As Boolean?
  Public Property IsEfileGuide As Boolean?
  Public Property IsTestPrint As Boolean?
  Public Property showEFileMessage As Boolean?
  Public Property isCorrectMessage As Boolean?
  Public Property IsEfilePromoted As Boolean?
  Public Property IsRegistered As Boolean?
  ''' <summary>
  ''' It is stored as a String, not a Guid, so its format is not checked here.
  ''' </summary>
  Public Property InstallGuid As String
  Public Property IsUsed As Boolean?

  Public Property ErrorLink As String
  Public Property IsEfilePopUp As Boolean?

End Class
