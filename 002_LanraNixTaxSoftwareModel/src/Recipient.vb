''' <summary>
''' Holds one recipient's record: its own key, the keys of the business entity and filer it belongs
''' to, a recipient number, and one collection per kind of form data. The Long key properties sit
''' beside the BusinessEntity and Filer references they match by name. Nothing in the class keeps
''' each pair in step, so code that changes one must also set the other. Every collection starts as
''' an empty HashSet, so a new instance can be enumerated or added to without a null check.
''' </summary>
Public Class Recipient
    Public Property Id() As Long
    Public Property RecipientEntityId() As Long
    Public Property FilerId() As Long
    Public Property FilerRecipientNumber() As String

    ''' <summary>
    ''' Overridable lets a derived type replace these accessors, for example to load the related
    ''' object on first access. The class itself sets neither reference, so both are Nothing until
    ''' assigned.
    ''' </summary>
    Public Overridable Property BusinessEntity() As BusinessEntity
    Public Overridable Property Filer() As Filer

    ''' <summary>
    ''' Each initial set is a HashSet, so adding an item already present (by its Equals) leaves the
    ''' count unchanged. The setter can still swap in any ICollection, including Nothing.
    ''' </summary>
    Public Overridable Property IrsFormData1098() As ICollection(Of IrsFormData1098) = New HashSet(Of IrsFormData1098)()
    Public Overridable Property IrsFormData1098t() As ICollection(Of IrsFormData1098t) = New HashSet(Of IrsFormData1098t)()
    Public Overridable Property IrsFormData1099A() As ICollection(Of IrsFormData1099A) = New HashSet(Of IrsFormData1099A)()
    Public Overridable Property IrsFormData1099b() As ICollection(Of IrsFormData1099b) = New HashSet(Of IrsFormData1099b)()
    Public Overridable Property IrsFormData1099c() As ICollection(Of IrsFormData1099c) = New HashSet(Of IrsFormData1099c)()
    Public Overridable Property IrsFormData1099Cap() As ICollection(Of IrsFormData1099Cap) = New HashSet(Of IrsFormData1099Cap)()
    Public Overridable Property IrsFormData1099Div() As ICollection(Of IrsFormData1099Div) = New HashSet(Of IrsFormData1099Div)()
    Public Overridable Property IrsFormData1099G() As ICollection(Of IrsFormData1099G) = New HashSet(Of IrsFormData1099G)()
    Public Overridable Property IrsFormData1099Int() As ICollection(Of IrsFormData1099Int) = New HashSet(Of IrsFormData1099Int)()
    Public Overridable Property IrsFormData1099Ltc() As ICollection(Of IrsFormData1099Ltc) = New HashSet(Of IrsFormData1099Ltc)()
    Public Overridable Property IrsFormData1099Oid() As ICollection(Of IrsFormData1099Oid) = New HashSet(Of IrsFormData1099Oid)()
    Public Overridable Property IrsFormData1099Patr() As ICollection(Of IrsFormData1099Patr) = New HashSet(Of IrsFormData1099Patr)()
    ''' <summary>
    ''' IrsFormData1099Patr1 holds the same element type as IrsFormData1099Patr but is a separate
    ''' set, so an item added to one does not appear in the other.
    ''' </summary>
    Public Overridable Property IrsFormData1099Patr1() As ICollection(Of IrsFormData1099Patr) = New HashSet(Of IrsFormData1099Patr)()
    Public Overridable Property IrsFormData1099Q() As ICollection(Of IrsFormData1099Q) = New HashSet(Of IrsFormData1099Q)()
    Public Overridable Property IrsFormData1099R() As ICollection(Of IrsFormData1099R) = New HashSet(Of IrsFormData1099R)()
    Public Overridable Property IrsFormData1099S() As ICollection(Of IrsFormData1099S) = New HashSet(Of IrsFormData1099S)()
    Public Overridable Property IrsFormData1099Sa() As ICollection(Of IrsFormData1099Sa) = New HashSet(Of IrsFormData1099Sa)()
    Public Overridable Property IrsFormData3922() As ICollection(Of IrsFormData3922) = New HashSet(Of IrsFormData3922)()
    Public Overridable Property IrsFormData5498() As ICollection(Of IrsFormData5498) = New HashSet(Of IrsFormData5498)()
    Public Overridable Property IrsFormData5498Esa() As ICollection(Of IrsFormData5498Esa) = New HashSet(Of IrsFormData5498Esa)()
    Public Overridable Property IrsFormData5498Sa() As ICollection(Of IrsFormData5498Sa) = New HashSet(Of IrsFormData5498Sa)()
    Public Overridable Property IrsFormDataW2() As ICollection(Of IrsFormDataW2) = New HashSet(Of IrsFormDataW2)()
    Public Overridable Property IrsFormDataW2c() As ICollection(Of IrsFormDataW2c) = New HashSet(Of IrsFormDataW2c)()
    Public Overridable Property IrsFormDataW2g() As ICollection(Of IrsFormDataW2g) = New HashSet(Of IrsFormDataW2g)()
End Class
