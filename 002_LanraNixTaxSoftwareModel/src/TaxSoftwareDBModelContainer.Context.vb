' Exposes a tax-form database through an Entity Framework 6 DbContext whose model comes from EDMX
' metadata named in the application's configured connection string rather than from code. Callers
' create the context, query or add entities through its typed DbSet properties, then call the
' inherited SaveChanges to write pending changes back. The sets cover business entities, filers,
' recipients and preparers, per-form data and totals, lookup tables, temporary working tables, and
' entity types whose names start with view or vw. Every set shares one change tracker per context
' instance, so entities loaded from one instance are not tracked by another.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure

''' <summary>
''' Inherits all querying, change tracking and saving from DbContext; the class itself only names
''' the connection and declares the entity sets, so mapping changes belong in the model metadata,
''' not here.
''' </summary>
Public Class TaxSoftwareDBModelContainer
    Inherits DbContext

    ''' <summary>
    ''' Takes no arguments, so each instance always binds to the same configured connection;
    ''' pointing it at another database means editing the configuration entry, not the call sites.
    ''' </summary>
    Public Sub New()
        ' The "name=" prefix makes DbContext look the key up in the application's connection
        ' string configuration and throw if no entry with that key exists, instead of treating the
        ' text as a database name. That entry must be an Entity Framework connection string
        ' carrying the model metadata, or the context falls back to building a model from code and
        ' reaches OnModelCreating below.
        MyBase.New("name=TaxSoftwareDBModelContainer")
    End Sub

    ''' <summary>
    ''' Entity Framework calls this only while building a model from the class's code, which does
    ''' not happen when the connection string supplies EDMX metadata.
    ''' </summary>
    Protected Overrides Sub OnModelCreating(ByVal modelBuilder As DbModelBuilder)
        ' Throwing here stops Entity Framework from quietly inferring a code-based model, and
        ' possibly a different schema, when the configured connection string lacks metadata; the
        ' exception surfaces that setup problem on first use of the context.
        Throw New UnintentionalCodeFirstException()
    End Sub

    ''' <summary>
    ''' Each set is an auto-property with a setter, which lets DbContext find and fill it when the
    ''' context is constructed, so callers can use it without assigning it first. Overridable lets a
    ''' derived class or test double replace a set.
    ''' </summary>
    Public Overridable Property ACACountries() As DbSet(Of ACACountry)
    Public Overridable Property BusinessEntities() As DbSet(Of BusinessEntity)
    Public Overridable Property BusinessEntityNotes() As DbSet(Of BusinessEntityNote)
    Public Overridable Property ErrorExcels() As DbSet(Of ErrorExcel)
    Public Overridable Property Filers() As DbSet(Of Filer)
    Public Overridable Property FormAlignments() As DbSet(Of FormAlignment)
    ''' <summary>
    ''' The IrsFormData sets hold one entity type per form; properties and keys come from the model
    ''' metadata, so adding a form means updating that model and adding a matching set here.
    ''' </summary>
    Public Overridable Property IrsFormData1094B() As DbSet(Of IrsFormData1094B)
    Public Overridable Property IrsFormData1094C() As DbSet(Of IrsFormData1094C)
    Public Overridable Property IrsFormData1095B() As DbSet(Of IrsFormData1095B)
    Public Overridable Property IrsFormData1095C() As DbSet(Of IrsFormData1095C)
    Public Overridable Property IrsFormData1096() As DbSet(Of IrsFormData1096)
    Public Overridable Property IrsFormData1098() As DbSet(Of IrsFormData1098)
    Public Overridable Property IrsFormData1098E() As DbSet(Of IrsFormData1098E)
    Public Overridable Property IrsFormData1098t() As DbSet(Of IrsFormData1098t)
    Public Overridable Property IrsFormData1099A() As DbSet(Of IrsFormData1099A)
    Public Overridable Property IrsFormData1099b() As DbSet(Of IrsFormData1099b)
    Public Overridable Property IrsFormData1099c() As DbSet(Of IrsFormData1099c)
    Public Overridable Property IrsFormData1099Cap() As DbSet(Of IrsFormData1099Cap)
    Public Overridable Property IrsFormData1099Div() As DbSet(Of IrsFormData1099Div)
    Public Overridable Property IrsFormData1099G() As DbSet(Of IrsFormData1099G)
    Public Overridable Property IrsFormData1099Int() As DbSet(Of IrsFormData1099Int)
    Public Overridable Property IrsFormData1099Ltc() As DbSet(Of IrsFormData1099Ltc)
    Public Overridable Property IrsFormData1099Misc() As DbSet(Of IrsFormData1099Misc)
    Public Overridable Property IrsFormData1099Oid() As DbSet(Of IrsFormData1099Oid)
    Public Overridable Property IrsFormData1099Patr() As DbSet(Of IrsFormData1099Patr)
    Public Overridable Property IrsFormData1099Q() As DbSet(Of IrsFormData1099Q)
    Public Overridable Property IrsFormData1099R() As DbSet(Of IrsFormData1099R)
    Public Overridable Property IrsFormData1099S() As DbSet(Of IrsFormData1099S)
    Public Overridable Property IrsFormData1099Sa() As DbSet(Of IrsFormData1099Sa)
    Public Overridable Property IrsFormData3921() As DbSet(Of IrsFormData3921)
    Public Overridable Property IrsFormData3922() As DbSet(Of IrsFormData3922)
    Public Overridable Property IrsFormData5498() As DbSet(Of IrsFormData5498)
    Public Overridable Property IrsFormData5498Esa() As DbSet(Of IrsFormData5498Esa)
    Public Overridable Property IrsFormData5498Sa() As DbSet(Of IrsFormData5498Sa)
    Public Overridable Property IrsFormDataW2() As DbSet(Of IrsFormDataW2)
    Public Overridable Property IrsFormDataW2c() As DbSet(Of IrsFormDataW2c)
    Public Overridable Property IrsFormDataW2g() As DbSet(Of IrsFormDataW2g)
    Public Overridable Property IrsFormDataW3() As DbSet(Of IrsFormDataW3)
    Public Overridable Property IrsFormDataW3c() As DbSet(Of IrsFormDataW3c)
    Public Overridable Property IrsFormW3c() As DbSet(Of IrsFormW3c)
    ''' <summary>
    ''' Sets named with the lkup prefix are kept together in the list; their contents and how other
    ''' entities refer to them are defined by the model, not by this class.
    ''' </summary>
    Public Overridable Property lkupCountries() As DbSet(Of lkupCountry)
    Public Overridable Property lkupEinValidPrefixes() As DbSet(Of lkupEinValidPrefix)
    Public Overridable Property lkupIrsForms() As DbSet(Of lkupIrsForm)
    Public Overridable Property lkupStateOrProvinces() As DbSet(Of lkupStateOrProvince)
    Public Overridable Property lkupTaxForms() As DbSet(Of lkupTaxForm)
    ''' <summary>
    ''' Every set is reached through the same context instance, so changes made to several sets are
    ''' saved together by one SaveChanges call.
    ''' </summary>
    Public Overridable Property LogEFiles() As DbSet(Of LogEFile)
    Public Overridable Property Preparers() As DbSet(Of Preparer)
    Public Overridable Property Recipients() As DbSet(Of Recipient)
    Public Overridable Property Settings() As DbSet(Of Setting)
    Public Overridable Property SoftwareProductKeys() As DbSet(Of SoftwareProductKey)
    Public Overridable Property StateCodes() As DbSet(Of StateCode)
    ''' <summary>
    ''' The Temp sets are ordinary entity sets here, and nothing in this class clears or scopes
    ''' their rows, so whatever lifetime they have is managed by the code that uses them.
    ''' </summary>
    Public Overridable Property TempBusinessEntities() As DbSet(Of TempBusinessEntity)
    Public Overridable Property TempFilers() As DbSet(Of TempFiler)
    Public Overridable Property TempRecipients() As DbSet(Of TempRecipient)
    Public Overridable Property TempStateIds() As DbSet(Of TempStateId)
    Public Overridable Property TempW3() As DbSet(Of TempW3)
    Public Overridable Property TempW3C() As DbSet(Of TempW3C)
    Public Overridable Property TempEfileLists() As DbSet(Of TempEfileList)
    Public Overridable Property TempExportPayers() As DbSet(Of TempExportPayer)
    Public Overridable Property TemplateRelations() As DbSet(Of TemplateRelation)
    Public Overridable Property TempStateDatas() As DbSet(Of TempStateData)
    Public Overridable Property UpdateControls() As DbSet(Of UpdateControl)
    ''' <summary>
    ''' The Totals sets use entity types separate from the matching IrsFormData types; this class
    ''' does not link them, so any agreement between a totals row and its form rows is kept by the
    ''' model or the calling code.
    ''' </summary>
    Public Overridable Property IrsForm1098eTotals() As DbSet(Of IrsForm1098eTotals)
    Public Overridable Property IrsForm1098Totals() As DbSet(Of IrsForm1098Totals)
    Public Overridable Property IrsForm1098tTotals() As DbSet(Of IrsForm1098tTotals)
    Public Overridable Property IrsForm1099aTotals() As DbSet(Of IrsForm1099aTotals)
    Public Overridable Property IrsForm1099bTotals() As DbSet(Of IrsForm1099bTotals)
    Public Overridable Property IrsForm1099CapTotals() As DbSet(Of IrsForm1099CapTotals)
    Public Overridable Property IrsForm1099cTotals() As DbSet(Of IrsForm1099cTotals)
    Public Overridable Property IrsForm1099DivTotals() As DbSet(Of IrsForm1099DivTotals)
    Public Overridable Property IrsForm1099GTotals() As DbSet(Of IrsForm1099GTotals)
    Public Overridable Property IrsForm1099IntTotals() As DbSet(Of IrsForm1099IntTotals)
    Public Overridable Property IrsForm1099LtcTotals() As DbSet(Of IrsForm1099LtcTotals)
    Public Overridable Property IrsForm1099miscTotals() As DbSet(Of IrsForm1099miscTotals)
    Public Overridable Property IrsForm1099OidTotals() As DbSet(Of IrsForm1099OidTotals)
    Public Overridable Property IrsForm1099PatrTotals() As DbSet(Of IrsForm1099PatrTotals)
    Public Overridable Property IrsForm1099QTotals() As DbSet(Of IrsForm1099QTotals)
    Public Overridable Property IrsForm1099rTotals() As DbSet(Of IrsForm1099rTotals)
    Public Overridable Property IrsForm1099SaTotals() As DbSet(Of IrsForm1099SaTotals)
    Public Overridable Property IrsForm1099sTotals() As DbSet(Of IrsForm1099sTotals)
    Public Overridable Property IrsForm3921Totals() As DbSet(Of IrsForm3921Totals)
    Public Overridable Property IrsForm3922Totals() As DbSet(Of IrsForm3922Totals)
    Public Overridable Property IrsForm5498esaTotals() As DbSet(Of IrsForm5498esaTotals)
    Public Overridable Property IrsForm5498SaTotals() As DbSet(Of IrsForm5498SaTotals)
    Public Overridable Property IrsForm5498Totals() As DbSet(Of IrsForm5498Totals)
    Public Overridable Property IrsFormW2gTotals() As DbSet(Of IrsFormW2gTotals)
    Public Overridable Property IrsFormW2Totals() As DbSet(Of IrsFormW2Totals)
    ''' <summary>
    ''' The sets whose types start with view are mapped like any other set, and whether their rows
    ''' can be inserted or updated depends on the model mapping, not on anything declared here.
    ''' </summary>
    Public Overridable Property viewForm1094BPerRecipientPerFiler() As DbSet(Of viewForm1094BPerRecipientPerFiler)
    Public Overridable Property viewForm1094CPerRecipientPerFiler() As DbSet(Of viewForm1094CPerRecipientPerFiler)
    Public Overridable Property viewForm1095BPerRecipientPerFiler() As DbSet(Of viewForm1095BPerRecipientPerFiler)
    Public Overridable Property viewForm1095CPerRecipientPerFiler() As DbSet(Of viewForm1095CPerRecipientPerFiler)
    Public Overridable Property viewForm1098ePerRecipientPerFiler() As DbSet(Of viewForm1098ePerRecipientPerFiler)
    Public Overridable Property viewForm1098PerRecipientPerFiler() As DbSet(Of viewForm1098PerRecipientPerFiler)
    Public Overridable Property viewForm1098tPerRecipientPerFiler() As DbSet(Of viewForm1098tPerRecipientPerFiler)
    Public Overridable Property viewForm1099aPerRecipientPerFiler() As DbSet(Of viewForm1099aPerRecipientPerFiler)
    Public Overridable Property viewForm1099bPerRecipientPerFiler() As DbSet(Of viewForm1099bPerRecipientPerFiler)
    Public Overridable Property viewForm1099CapPerRecipientPerFiler() As DbSet(Of viewForm1099CapPerRecipientPerFiler)
    Public Overridable Property viewForm1099cPerRecipientPerFiler() As DbSet(Of viewForm1099cPerRecipientPerFiler)
    Public Overridable Property viewForm1099divPerRecipientPerFiler() As DbSet(Of viewForm1099divPerRecipientPerFiler)
    Public Overridable Property viewForm1099gPerRecipientPerFiler() As DbSet(Of viewForm1099gPerRecipientPerFiler)
    Public Overridable Property viewForm1099intPerRecipientPerFiler() As DbSet(Of viewForm1099intPerRecipientPerFiler)
    Public Overridable Property viewForm1099LtcPerRecipientPerFiler() As DbSet(Of viewForm1099LtcPerRecipientPerFiler)
    Public Overridable Property viewForm1099miscPerRecipientPerFiler() As DbSet(Of viewForm1099miscPerRecipientPerFiler)
    Public Overridable Property viewForm1099OidPerRecipientPerFiler() As DbSet(Of viewForm1099OidPerRecipientPerFiler)
    Public Overridable Property viewForm1099PatrPerRecipientPerFiler() As DbSet(Of viewForm1099PatrPerRecipientPerFiler)
    Public Overridable Property viewForm1099qPerRecipientPerFiler() As DbSet(Of viewForm1099qPerRecipientPerFiler)
    Public Overridable Property viewForm1099rPerRecipientPerFiler() As DbSet(Of viewForm1099rPerRecipientPerFiler)
    Public Overridable Property viewForm1099SaPerRecipientPerFiler() As DbSet(Of viewForm1099SaPerRecipientPerFiler)
    Public Overridable Property viewForm1099sPerRecipientPerFiler() As DbSet(Of viewForm1099sPerRecipientPerFiler)
    Public Overridable Property viewForm3921PerRecipientPerFiler() As DbSet(Of viewForm3921PerRecipientPerFiler)
    Public Overridable Property viewForm3922PerRecipientPerFiler() As DbSet(Of viewForm3922PerRecipientPerFiler)
    Public Overridable Property viewForm5498EsaPerRecipientPerFiler() As DbSet(Of viewForm5498EsaPerRecipientPerFiler)
    Public Overridable Property viewForm5498PerRecipientPerFiler() As DbSet(Of viewForm5498PerRecipientPerFiler)
    Public Overridable Property viewForm5498SaPerRecipientPerFiler() As DbSet(Of viewForm5498SaPerRecipientPerFiler)
    Public Overridable Property viewFormW2CPerRecipientPerFiler() As DbSet(Of viewFormW2CPerRecipientPerFiler)
    Public Overridable Property viewFormW2gPerRecipientPerFiler() As DbSet(Of viewFormW2gPerRecipientPerFiler)
    Public Overridable Property viewFormW2PerRecipientPerFiler() As DbSet(Of viewFormW2PerRecipientPerFiler)
    ''' <summary>
    ''' These two sets mirror the TempFilers and TempRecipients sets by name but use their own
    ''' entity types, so they are queried separately.
    ''' </summary>
    Public Overridable Property viewTempFilers() As DbSet(Of viewTempFiler)
    Public Overridable Property viewTempRecipients() As DbSet(Of viewTempRecipient)
    ''' <summary>
    ''' The vw sets follow the same pattern as the view sets; their column shapes come from the
    ''' model, so a schema change needs the model refreshed before these types match again.
    ''' </summary>
    Public Overridable Property vwExcelErrors() As DbSet(Of vwExcelError)
    Public Overridable Property vwFilers() As DbSet(Of vwFiler)
    ''' <summary>
    ''' Last set in the list; after adding an entity type to the model, add its set in this list
    ''' too, since a type without a set here can only be reached through the inherited generic Set
    ''' method.
    ''' </summary>
    Public Overridable Property vwRecipients() As DbSet(Of vwRecipient)

End Class
