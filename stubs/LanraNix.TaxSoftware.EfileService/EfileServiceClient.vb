' STAND-IN: this project replaces the maker's e-file web service (the WCF service on the e-file
' site that LoginIn, CreateAcount and EfileForms call), which can't be reached here. It is not that
' service: it keeps the e-file accounts, the install links and the submissions in one local XML file
' and answers every call from that file. Only the members the program calls exist.
'
' Address: New(url) takes the service address the program builds from its settings (the e-file site
' followed by MdiHostVm.Webservice). The address must name this machine (localhost, a loopback
' address or the machine's name); any other host fails as an endpoint nobody listens at, as the real
' client does when the site can't be reached. The file is EfileService.xml in the folder named by the
' program's setting EfileServiceFolder (|DataDirectory| is resolved as the database's connection
' string resolves it; without the setting, the E-file folder beside the program).
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.Text

''' <summary>The client of the e-file service: account sign-in/creation and uploads.</summary>
Public Class EfileServiceClient
    ''' <summary>Free e-filed forms a new account gets; each accepted form uses one.</summary>
    Private Const FreeFilingsPerAccount As Integer = 10
    Private Shared ReadOnly FileLock As New Object()
    Private ReadOnly _url As String

    Public Sub New(ByVal endpointUrl As String)
        _url = endpointUrl
    End Sub

    ''' <summary>
    ''' Finds the account of the e-mail. An existing account has its password checked; a right
    ''' password links the install and returns a sign-in token. An unknown e-mail with the
    ''' contact fields filled creates the account; without them it only reports that there is
    ''' no account yet and how many free filings a new one gets.
    ''' </summary>
    Public Function GetCreateOrGetAccountResponse(ByVal productKey As String, ByVal productName As String, ByVal installGuid As String,
                                                  ByVal email As String, ByVal password As String, ByVal firstName As String,
                                                  ByVal lastName As String, ByVal company As String, ByVal address1 As String,
                                                  ByVal address2 As String, ByVal city As String, ByVal state As String,
                                                  ByVal zip As String, ByVal phone As String, ByVal phoneExt As String,
                                                  ByVal fax As String) As CreateOrGetAccountResponse
        Dim response As New CreateOrGetAccountResponse()
        Using store = OpenStore()
            Dim account = store.Data.Tables("Account").AsEnumerable().FirstOrDefault(
                Function(r) String.Equals(r.Field(Of String)("Email"), Trim(email), StringComparison.OrdinalIgnoreCase))
            If account IsNot Nothing Then
                response.AccountAlreadyExists = True
                response.UserId = New Guid(account.Field(Of String)("UserId"))
                response.FreeFilingCredits = account.Field(Of Integer)("FreeFilingCredits")
                response.CorrectPassword = Hash(password, account.Field(Of String)("Salt")) = account.Field(Of String)("PasswordHash")
                If response.CorrectPassword Then
                    response.TokenPair = "token=" & NewToken()
                    store.Data.Tables("Token").Rows.Add(account("UserId"), response.TokenPair.Substring(6), DateTime.Now)
                    LinkInstall(store.Data, account.Field(Of String)("UserId"), installGuid)
                Else
                    response.PasswordResetLink = SiteOf() & "/General/ResetPassword.aspx?UID=" & response.UserId.ToString()
                End If
                response.Successful = True
            ElseIf String.IsNullOrWhiteSpace(firstName) Then
                response.FreeFilingCredits = FreeFilingsPerAccount
                response.Successful = True
            ElseIf {email, password, lastName, address1, city, state, zip, phone}.All(Function(s) Not String.IsNullOrWhiteSpace(s)) AndAlso
                   email.Contains("@") AndAlso Not String.IsNullOrWhiteSpace(productKey) Then
                Dim userId = Guid.NewGuid()
                Dim salt = NewToken()
                store.Data.Tables("Account").Rows.Add(userId.ToString(), Trim(email), salt, Hash(password, salt), productKey, productName,
                                                      firstName, lastName, company, address1, address2, city, state, zip, phone,
                                                      phoneExt, fax, FreeFilingsPerAccount, DateTime.Now)
                LinkInstall(store.Data, userId.ToString(), installGuid)
                response.UserId = userId
                response.FreeFilingCredits = FreeFilingsPerAccount
                response.AccountCreated = True
                response.Successful = True
            End If
            store.Save()
        End Using
        Return response
    End Function

    ''' <summary>
    ''' Files tax forms for an account: one row a form with its FormType, the payer's and the
    ''' recipient's TIN (PFIN, RFIN) and the form row's Id. A form is refused when a TIN is not
    ''' nine digits or the account has already filed that form; each accepted form uses a free
    ''' filing.
    ''' </summary>
    Public Function UploadForms(ByVal userId As String, ByVal installGuid As String, ByVal forms As DataTable) As UploadResponse
        Return Upload(userId, installGuid, "Forms", forms,
                      Function(r) "Form " & r("FormType").ToString() & " " & r("Id").ToString(),
                      Function(r) If(TinOk(r, "PFIN") AndAlso TinOk(r, "RFIN"), Nothing, "a payer or recipient TIN is not nine digits"))
    End Function

    ''' <summary>
    ''' Copies payers and their recipients to the account's e-file site: one row a recipient with
    ''' its Id, the payer's PFIN and PName, the recipient's RFIN, RName1 and RName2. A row is
    ''' refused when the payer's TIN is not nine digits or the payer has no name.
    ''' </summary>
    Public Function UploadPayersAndRecipients(ByVal userId As String, ByVal installGuid As String, ByVal rows As DataTable) As UploadResponse
        Return Upload(userId, installGuid, "PayersAndRecipients", rows,
                      Function(r) "Recipient " & r("Id").ToString(),
                      Function(r) If(TinOk(r, "PFIN") AndAlso Trim(r("PName").ToString()) <> "", Nothing, "the payer's TIN or name is missing"))
    End Function

    Private Function Upload(ByVal userId As String, ByVal installGuid As String, ByVal kind As String, ByVal rows As DataTable,
                            ByVal describe As Func(Of DataRow, String), ByVal fault As Func(Of DataRow, String)) As UploadResponse
        Dim response As New UploadResponse()
        Using store = OpenStore()
            Dim account = store.Data.Tables("Account").AsEnumerable().FirstOrDefault(Function(r) r.Field(Of String)("UserId") = userId)
            If account Is Nothing Then
                response.Message = "No e-file account is signed in on this computer. Please log in again."
                Return response
            End If
            Dim items = store.Data.Tables("SubmittedItem")
            Dim submissionId = Guid.NewGuid().ToString()
            Dim refused As New List(Of String)
            For Each row As DataRow In rows.Rows
                Dim itemKey = describe(row)
                Dim why = fault(row)
                If why Is Nothing AndAlso kind = "Forms" AndAlso items.AsEnumerable().Any(
                    Function(i) i.Field(Of String)("UserId") = userId AndAlso i.Field(Of String)("ItemKey") = itemKey) Then
                    why = "it was e-filed before"
                End If
                If why IsNot Nothing Then
                    refused.Add(itemKey & ": " & why)
                    Continue For
                End If
                items.Rows.Add(submissionId, userId, kind, itemKey, Tin(row, "PFIN"), Tin(row, "RFIN"))
                response.AcceptedIds.Add(CInt(row("Id")))
            Next
            If response.AcceptedIds.Count > 0 Then
                store.Data.Tables("Submission").Rows.Add(submissionId, userId, installGuid, kind, DateTime.Now, response.AcceptedIds.Count)
                If kind = "Forms" Then account("FreeFilingCredits") = Math.Max(0, account.Field(Of Integer)("FreeFilingCredits") - response.AcceptedIds.Count)
                store.Save()
            End If
            response.Message = response.AcceptedIds.Count & " of " & rows.Rows.Count & " received" &
                If(response.AcceptedIds.Count > 0, " (submission " & submissionId & ")", "") & "." &
                String.Concat(refused.Select(Function(s) vbNewLine & "Refused: " & s))
        End Using
        Return response
    End Function

    Private Shared Function Tin(ByVal row As DataRow, ByVal column As String) As String
        If Not row.Table.Columns.Contains(column) Then Return ""
        Return New String(row(column).ToString().Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function

    Private Shared Function TinOk(ByVal row As DataRow, ByVal column As String) As Boolean
        Return Tin(row, column).Length = 9
    End Function

    Private Shared Sub LinkInstall(ByVal data As DataSet, ByVal userId As String, ByVal installGuid As String)
        If String.IsNullOrEmpty(installGuid) Then Return
        Dim installs = data.Tables("Install")
        If Not installs.AsEnumerable().Any(Function(r) r.Field(Of String)("UserId") = userId AndAlso r.Field(Of String)("InstallGuid") = installGuid) Then
            installs.Rows.Add(userId, installGuid)
        End If
    End Sub

    Private Shared Function Hash(ByVal password As String, ByVal salt As String) As String
        Using sha = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(salt & ":" & password)))
        End Using
    End Function

    Private Shared Function NewToken() As String
        Dim bytes(15) As Byte
        Using rng = RandomNumberGenerator.Create()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToString(bytes).Replace("-", "")
    End Function

    ''' <summary>The site part of the address (scheme and host), as the reset link needs it.</summary>
    Private Function SiteOf() As String
        Return New Uri(_url).GetLeftPart(UriPartial.Authority)
    End Function

    ''' <summary>The service's file for this address; an address off this machine is not reachable.</summary>
    Private Function OpenStore() As Store
        Dim uri As Uri = Nothing
        If Not Uri.TryCreate(_url, UriKind.Absolute, uri) OrElse uri.Host = "" OrElse
           Not (uri.IsLoopback OrElse String.Equals(uri.Host, Environment.MachineName, StringComparison.OrdinalIgnoreCase)) Then
            Throw New EndpointNotFoundException("There was no endpoint listening at " & _url & ".")
        End If
        Dim folder = If(ConfigurationManager.AppSettings("EfileServiceFolder"), "|DataDirectory|E-file")
        Dim dataDirectory = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
        folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder.Replace("|DataDirectory|", dataDirectory.TrimEnd("/"c, "\"c) & "/"))
        Return New Store(Path.Combine(folder, "EfileService.xml"), FileLock)
    End Function

    ''' <summary>The service's data, read from its file and written back by Save, one caller at a time.</summary>
    Private NotInheritable Class Store
        Implements IDisposable
        Public ReadOnly Data As New DataSet("EfileService")
        Private ReadOnly _file As String
        Private ReadOnly _lock As Object

        Public Sub New(ByVal file As String, ByVal lock As Object)
            _file = file
            _lock = lock
            Threading.Monitor.Enter(_lock)
            AddTable("Account", "UserId", "Email", "Salt", "PasswordHash", "ProductKey", "ProductName", "FirstName", "LastName",
                     "Company", "Address1", "Address2", "City", "State", "Zip", "Phone", "PhoneExt", "Fax")
            Data.Tables("Account").Columns.Add("FreeFilingCredits", GetType(Integer))
            Data.Tables("Account").Columns.Add("Created", GetType(DateTime))
            AddTable("Install", "UserId", "InstallGuid")
            AddTable("Token", "UserId", "Token")
            Data.Tables("Token").Columns.Add("Issued", GetType(DateTime))
            AddTable("Submission", "SubmissionId", "UserId", "InstallGuid", "Kind")
            Data.Tables("Submission").Columns.Add("Received", GetType(DateTime))
            Data.Tables("Submission").Columns.Add("Items", GetType(Integer))
            AddTable("SubmittedItem", "SubmissionId", "UserId", "Kind", "ItemKey", "PayerTin", "RecipientTin")
            If IO.File.Exists(_file) Then Data.ReadXml(_file, XmlReadMode.IgnoreSchema)
        End Sub

        Private Sub AddTable(ByVal name As String, ParamArray columns() As String)
            Dim table = Data.Tables.Add(name)
            For Each c In columns
                table.Columns.Add(c, GetType(String))
            Next
        End Sub

        Public Sub Save()
            Directory.CreateDirectory(Path.GetDirectoryName(_file))
            Data.WriteXml(_file)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Threading.Monitor.Exit(_lock)
        End Sub
    End Class
End Class

''' <summary>The service's answer to GetCreateOrGetAccountResponse.</summary>
Public Class CreateOrGetAccountResponse
    Public Property AccountAlreadyExists As Boolean
    Public Property CorrectPassword As Boolean
    Public Property UserId As Guid
    Public Property TokenPair As String = ""
    Public Property PasswordResetLink As String = ""
    Public Property FreeFilingCredits As Integer
    Public Property AccountCreated As Boolean
    Public Property Successful As Boolean
End Class

''' <summary>The service's answer to an upload: the Ids of the rows it took, and what it says.</summary>
Public Class UploadResponse
    Public ReadOnly Property AcceptedIds As New List(Of Integer)
    Public Property Message As String = ""
End Class
