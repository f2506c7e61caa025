' Stand-in for the partner e-file WCF client EfileServiceClient: accounts are kept in a local XML store, uploads go to an outbox folder.
Imports System.Configuration
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>Signs in to or creates an e-file account of the partner site at the given service URL, and takes uploads.
''' The accounts live in accounts.xml under the folder of appSetting "EfileServiceStore", else "E-file" beside the exe.</summary>
Public Class EfileServiceClient
    Private ReadOnly _site As String
    Private _state As ServiceModel.CommunicationState = ServiceModel.CommunicationState.Opened

    ''' <summary>Opened until Close or Abort; the stand-in holds no channel, so they only mark it closed.</summary>
    Public ReadOnly Property State As ServiceModel.CommunicationState
        Get
            Return _state
        End Get
    End Property

    Public Sub Close()
        _state = ServiceModel.CommunicationState.Closed
    End Sub

    Public Sub Abort()
        _state = ServiceModel.CommunicationState.Closed
    End Sub

    ''' <summary>serviceUrl is the full service address (partner site and service path).</summary>
    Public Sub New(serviceUrl As String)
        Dim uri As Uri = Nothing
        If Not Uri.TryCreate(serviceUrl, UriKind.Absolute, uri) Then
            Throw New ServiceModel.EndpointNotFoundException("There was no endpoint listening at '" & serviceUrl & "'.")
        End If
        _site = uri.GetLeftPart(UriPartial.Authority)
    End Sub

    ''' <summary>With empty contact fields this looks the email up and checks the password; with contact data it creates the account.</summary>
    Public Function GetCreateOrGetAccountResponse(productKey As String, productName As String, installGuid As String, email As String, password As String, firstName As String, lastName As String, company As String, address1 As String, address2 As String, city As String, state As String, zip As String, phone As String, phoneExt As String, fax As String) As CreateOrGetAccountResponse
        Dim response As New CreateOrGetAccountResponse With {.PasswordResetLink = _site & "/General/ForgotPassword.aspx"}
        If String.IsNullOrWhiteSpace(email) OrElse String.IsNullOrEmpty(password) Then Return response

        Dim storeFile = StorePath()
        Dim doc = If(File.Exists(storeFile), XDocument.Load(storeFile), New XDocument(New XElement("Accounts")))
        Dim account = doc.Root.Elements("Account").FirstOrDefault(Function(a) String.Equals(a.@Site, _site, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(a.@Email, email.Trim(), StringComparison.OrdinalIgnoreCase))

        If account IsNot Nothing Then
            response.AccountAlreadyExists = True
            response.UserId = CInt(account.@UserId)
            response.FreeFilingCredits = CInt(account.@FreeFilingCredits)
            response.CorrectPassword = (Hash(account.@Salt & password) = account.@PasswordHash)
            If response.CorrectPassword Then response.TokenPair = Token(account, installGuid)
            response.Successful = True
            Return response
        End If

        Dim contact = {firstName, lastName, company, address1, address2, city, state, zip, phone, phoneExt, fax}
        Dim credits As Integer
        If Not Integer.TryParse(ConfigurationManager.AppSettings("EfileFreeFilingCredits"), credits) Then credits = 5
        response.FreeFilingCredits = credits
        If contact.All(Function(c) String.IsNullOrEmpty(c)) Then
            response.Successful = True
            Return response
        End If

        Dim salt = Guid.NewGuid().ToString("N")
        Dim userId = doc.Root.Elements("Account").Select(Function(a) CInt(a.@UserId)).DefaultIfEmpty(1000).Max() + 1
        account = New XElement("Account",
            New XAttribute("Site", _site), New XAttribute("Email", email.Trim()), New XAttribute("UserId", userId),
            New XAttribute("Salt", salt), New XAttribute("PasswordHash", Hash(salt & password)),
            New XAttribute("FreeFilingCredits", credits), New XAttribute("ProductKey", If(productKey, "")),
            New XAttribute("ProductName", If(productName, "")), New XAttribute("InstallGuid", If(installGuid, "")),
            New XAttribute("FirstName", If(firstName, "")), New XAttribute("LastName", If(lastName, "")),
            New XAttribute("Company", If(company, "")), New XAttribute("Address1", If(address1, "")),
            New XAttribute("Address2", If(address2, "")), New XAttribute("City", If(city, "")),
            New XAttribute("State", If(state, "")), New XAttribute("Zip", If(zip, "")),
            New XAttribute("Phone", If(phone, "")), New XAttribute("PhoneExt", If(phoneExt, "")),
            New XAttribute("Fax", If(fax, "")))
        doc.Root.Add(account)
        Directory.CreateDirectory(Path.GetDirectoryName(storeFile))
        doc.Save(storeFile)

        response.UserId = userId
        response.TokenPair = Token(account, installGuid)
        response.AccountCreated = True
        response.Successful = True
        Return response
    End Function

    ''' <summary>Receives the tables of an upload (forms of one type, or "Payers_Recipients") for the account
    ''' userId of this site: they are written to the outbox folder beside the store, and the answer
    ''' counts their rows. An unknown account is refused.</summary>
    Public Function UploadForms(productKey As String, productName As String, installGuid As String, userId As String, formType As String, forms As DataSet) As UploadFormsResponse
        Dim storeFile = StorePath()
        Dim doc = If(File.Exists(storeFile), XDocument.Load(storeFile), New XDocument(New XElement("Accounts")))
        If Not doc.Root.Elements("Account").Any(Function(a) String.Equals(a.@Site, _site, StringComparison.OrdinalIgnoreCase) AndAlso a.@UserId = userId) Then
            Return New UploadFormsResponse With {.Message = "There is no e-file account " & userId & " at " & _site & "."}
        End If

        Dim outbox = Path.Combine(Path.GetDirectoryName(storeFile), "outbox")
        Directory.CreateDirectory(outbox)
        forms.WriteXml(Path.Combine(outbox, Date.Now.ToString("yyyyMMddHHmmssfff") & "_" & userId & "_" & formType & ".xml"), XmlWriteMode.WriteSchema)
        Dim count = forms.Tables.Cast(Of DataTable)().Sum(Function(t) t.Rows.Count)
        Return New UploadFormsResponse With {.Successful = True,
            .Message = count & If(formType = "Payers_Recipients", " payer/recipient record(s)", " " & formType & " form(s)") & " received by " & _site & "."}
    End Function

    Private Shared Function StorePath() As String
        Dim folder = ConfigurationManager.AppSettings("EfileServiceStore")
        If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "E-file")
        Return Path.Combine(folder, "accounts.xml")
    End Function

    Private Function Token(account As XElement, installGuid As String) As String
        Return "Token=" & Hash(account.@UserId & "|" & account.@PasswordHash & "|" & installGuid & "|" & _site)
    End Function

    Private Shared Function Hash(text As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(text))).Replace("-", "")
        End Using
    End Function
End Class
