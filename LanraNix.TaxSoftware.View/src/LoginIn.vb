' Signs the preparer in to the e-file web site and then sends them where the calling menu asked.
' The constructor reads the first preparer row from the local SQLite database, keeps the product
' key and install GUID in public fields, and works out the partner site and the forgot-password
' address. The login click checks connectivity and input, rereads the same row, and asks the
' e-file service to create or fetch the account. For an existing account with the right password,
' it stores the returned user id in the database and, by the menu title given at construction,
' opens a site page in the browser or an e-file form in the host. A new account goes to the
' account-creation wizard instead, and unexpected exceptions are appended to a log file through a
' recursive inner-exception writer.
Imports System.ServiceModel
Imports System.IO
Imports System.Configuration
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel.Validation


''' <summary>
''' Login dialog: the constructor must finish loading the preparer row and the site values before
''' any button or key handler runs, because those handlers read the fields set there.
''' </summary>
Public Class LoginIn
    ''' <summary>
    ''' Read once in the constructor; the account call sends this stored value, not the product key
    ''' reread at click time.
    ''' </summary>
    Public ProductKey As String
    Public PartnerSite As String
    ''' <summary>
    ''' Forgot-password address that the link label opens, built in the constructor from the same
    ''' site choice as the login.
    ''' </summary>
    Public GetWebsite As String
    ''' <summary>
    ''' Install GUID as read at construction and sent to the account service; if the column is empty
    ''' this stays empty, even when the click path makes a fresh GUID for the database.
    ''' </summary>
    Public NewGuid As String
    ''' <summary>
    ''' Picks the destination after a successful login: "EfileProgress", "EfileSite",
    ''' "EfileSettings" and "ExportPayerList" have their own branches, and any other value opens the
    ''' e-file form.
    ''' </summary>
    Public MenuTitle As String
    ''' <summary>
    ''' Host view-model that supplies the site lookup, the web-service path, the connectivity check
    ''' and the software version that drives the PayerW wording.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVm
    ''' <summary>
    ''' Passed into every e-file form created here, and used as the MDI parent in the default
    ''' branch.
    ''' </summary>
    Private _host As Form


    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, host As Form, muneTitle As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The view-model must be stored before UpdatePartnerSite and GetEFile1Site are called on
        ' it below.
        _currMdiHostVm = currentMdiHostVm
        _host = host
        'This will update the partner site.
        _currMdiHostVm.UpdatePartnerSite()
        ' ConnectionStringSettings.ToString returns the connection string itself, so this is the
        ' raw SQLite connection string.
        Dim sConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        ' Only the first row of the preparer query is used; the constructor needs at least one
        ' row, or Rows(0) throws and the form cannot be created.
        Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(sConnectionString, Utilities.QueryBuilder.GetPreparer)
        ProductKey = ds.Tables(0).Rows(0)("ProductKey").ToString()
        NewGuid = ds.Tables(0).Rows(0)("InstallGuid").ToString()
        Dim EfilesiteWeb As String
        Dim GetSiteNameFromDb As String
        If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(ProductKey)) Then
            EfilesiteWeb = Replace(_currMdiHostVm.GetEFile1Site(ProductKey), "https://", "")
            GetWebsite = _currMdiHostVm.GetEFile1Site(ProductKey) & "/General/ForgotPassword.aspx"
        Else
            GetSiteNameFromDb = ds.Tables(0).Rows(0)("PartnerSite").ToString ' for building sites
            EfilesiteWeb = Replace(GetSiteNameFromDb, "https://", "")
            GetWebsite = "https://" & EfilesiteWeb & "/General/ForgotPassword.aspx"
        End If
        ' Split on an empty string returns a single empty element, so an empty site gives an empty
        ' PartnerSite and no error.
        PartnerSite = Split(EfilesiteWeb, ".")(0).ToString()

        ' The stored e-mail is prefilled but stays editable; the password box is masked.
        txtEmail.Text = ds.Tables(0).Rows(0)("PreparerEmail").ToString()
        txtEmail.ReadOnly = False
        txtPassword.UseSystemPasswordChar = True
        MenuTitle = muneTitle
    End Sub

    ''' <summary>
    ''' Runs its checks in a fixed order (connection, empty e-mail, e-mail format, empty password),
    ''' and each failure returns before any database write or service call.
    ''' </summary>
    Private Sub btLogIn_Click(sender As Object, e As EventArgs) Handles btLogIn.Click
        Dim dictMessages As New Dictionary(Of String, String)
        If Not _currMdiHostVm.HaveInternetConnection() Then
            MsgBox("Unable to connect to the Internet." & vbNewLine & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Return
        End If
        If Trim(txtEmail.Text) = "" Then
            MsgBox("Please enter a valid email address.", MsgBoxStyle.Information, "Email Required")
            Return
        End If
        ' EmailValid returns a dictionary of messages, where an empty dictionary means the address
        ' passed; the result is only shown once the password check has also passed.
        Dim rfv As New RecipientAndFilerValidator()
        dictMessages = rfv.EmailValid(txtEmail.Text)
        If Trim(txtPassword.Text) = "" Then
            MsgBox("Please enter a valid password.", MsgBoxStyle.Information, "Password Required")
            Return
        End If
        ' Format problems are listed in the modal MessagePresenter, and nothing else happens on
        ' this click.
        If dictMessages.Count > 0 Then
            Dim presenter = New MessagePresenter(dictMessages)
            presenter.ShowDialog()
        Else
            ' The row is reread at click time, so the site and product name reflect the database
            ' as it is now rather than at construction.
            Dim sConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(sConnectionString, Utilities.QueryBuilder.GetPreparer)
            Dim WebService As String = String.Empty
            Dim sSiteName As String
            If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())) Then
                sSiteName = _currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())
            Else
                sSiteName = "https://" & ds.Tables(0).Rows(0)("PartnerSite").ToString
            End If

            ' The service address is the site followed by the view-model's Webservice path, and
            ' stays empty when no site was found.
            If sSiteName <> String.Empty Then
                WebService = sSiteName & _currMdiHostVm.Webservice
            End If

            'Product Name is changed from LSL to LL, hence changing it here to LL
            If ds.Tables(0).Rows(0)("ProductName").ToString() = "LSL" Then
                ' This only changes the in-memory row sent to the service; no update is written
                ' back here. For example "LSL" becomes "LL", or "LLXL" when CheckXLversion returns
                ' True.
                ds.Tables(0).Rows(0)("ProductName") = "LL"
                If _currMdiHostVm.CheckXLversion() = True Then
                    ds.Tables(0).Rows(0)("ProductName") = "LLXL"
                End If
            End If

            ' This outer Try covers the service call, the database update and the wizard; each
            ' destination branch has its own Try, so its errors are reported there and do not
            ' reach these handlers.
            Try
                ' The client is built from the WebService string computed above, so an empty
                ' string reaches the client unchanged.
                Dim _efileSvc As New EfileServiceClient(WebService)

                ' The trailing empty strings fill the remaining request arguments;
                ' AccountAlreadyExists and CorrectPassword in the reply decide between the three
                ' outcomes below.
                Dim accountResponse As _
                        CreateOrGetAccountResponse = _efileSvc.GetCreateOrGetAccountResponse(ProductKey,
                                                                                             ds.Tables(0).Rows(0)("ProductName").ToString(), NewGuid, txtEmail.Text, txtPassword.Text,
                                                                                             "", "", "", "", "", "", "", "", "", "", "")
                If accountResponse.AccountAlreadyExists Then
                    If accountResponse.CorrectPassword Then
                        'Redirect to the appropriate page
                        Dim sGuid As String
                        ' The stored install GUID is kept when present; otherwise a new GUID is
                        ' made here, but it reaches only the database, because the service already
                        ' got NewGuid.
                        If String.IsNullOrEmpty(ds.Tables(0).Rows(0)("InstallGuid").ToString()) Then
                            sGuid = System.Guid.NewGuid().ToString()
                        Else
                            sGuid = ds.Tables(0).Rows(0)("InstallGuid").ToString()
                        End If

                        'updating data base with the install guid and the returned user id
                        Dim sqlParameter As SQLiteParameter() = New SQLiteParameter(5) {}
                        ' These five named parameters feed the UpdateGuid query; IsAccountCreated
                        ' is set True because the service confirmed an existing account.
                        sqlParameter(0) = New SQLiteParameter("@InstallGuid", sGuid)
                        sqlParameter(1) = New SQLiteParameter("@Userid", accountResponse.UserId.ToString())
                        ' The error link uses the click-time site, so it can differ from
                        ' GetWebsite if the site changed after construction.
                        sqlParameter(2) = New SQLiteParameter("@ErrorLink", sSiteName & "/General/ForgotPassword.aspx")
                        sqlParameter(3) = New SQLiteParameter("@UserEmail", txtEmail.Text)
                        sqlParameter(4) = New SQLiteParameter("@IsAccountCreated", True)
                        ' The user id returned by the service is stored before any destination
                        ' opens, so it is saved even if that destination fails.
                        Utilities.DbUtils.ExecuteSqLiteNonQuery(sConnectionString, Utilities.QueryBuilder.UpdateGuid, sqlParameter)
                        ' Runs after the update, so any database read it makes sees the new user
                        ' id and GUID.
                        _currMdiHostVm.CheckEfileInfoExist()
                        ' The dialog is hidden before the browser or form opens; the Close after
                        ' the Select Case ends it for every branch.
                        Me.Hide()
                        Select Case MenuTitle
                            Case "EfileProgress"
                                Try
                                    ' Opens the site's LoginAs page in the default browser with
                                    ' the user id, a ReturnUrl that picks the progress page, the
                                    ' service's TokenPair query text and fn=CSData.
                                    Process.Start(sSiteName & _
                                                      "/WS/LoginAs.aspx?UID=" &
                                                      accountResponse.UserId.ToString() &
                                                      "&ReturnUrl=%7e%2fSecure%2fFormsInProgress.aspx&" &
                                                      accountResponse.TokenPair & "&fn=CSData")
                                Catch ex As TimeoutException
                                    ' The same four-step catch ladder repeats in every branch:
                                    ' three known communication exceptions get a fixed message,
                                    ' and anything else is logged and reported as unknown.
                                    MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                                Catch ex As EndpointNotFoundException
                                    MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As CommunicationException
                                    MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As Exception
                                    Dim errorMessage As String = "Unknown Efiling Error."
                                    ' The log goes to efile.log in the E-file folder under the
                                    ' application base; that folder must already exist, since
                                    ' StreamWriter does not create directories. True appends, so
                                    ' earlier entries are kept.
                                    Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                    Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                                    sw.WriteLine(ex.Message)
                                    sw.WriteLine(ex.StackTrace)
                                    ' Each entry is written as message, stack trace and exception
                                    ' type, then the inner chain follows, each level with its type
                                    ' and message.
                                    sw.WriteLine(ex.GetType())
                                    sw.Flush()
                                    If ex.InnerException IsNot Nothing Then
                                        GetInnerExcetionMessage(ex.InnerException, sw)
                                    End If
                                    ' The writer is closed here by the caller and is not disposed
                                    ' inside the recursive helper.
                                    sw.Close()
                                    MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                                End Try
                            ' Same login link as the progress branch; only the ReturnUrl differs,
                            ' selecting the print-forms page.
                            Case "EfileSite"
                                Try
                                    Process.Start(sSiteName & _
                                             "/WS/LoginAs.aspx?UID=" &
                                             accountResponse.UserId.ToString() &
                                             "&ReturnUrl=%7e%2fSecure%2fPrintForms.aspx&" &
                                             accountResponse.TokenPair & "&fn=CSData")
                                Catch ex As TimeoutException
                                    MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                                Catch ex As EndpointNotFoundException
                                    MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As CommunicationException
                                    MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As Exception

                                    Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                    Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                                    sw.WriteLine(ex.Message)
                                    sw.WriteLine(ex.StackTrace)
                                    sw.WriteLine(ex.GetType())
                                    sw.Flush()
                                    If ex.InnerException IsNot Nothing Then
                                        GetInnerExcetionMessage(ex.InnerException, sw)
                                    End If
                                    sw.Close()
                                    MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
                                End Try
                            ' Same login link again, with the ReturnUrl selecting the
                            ' account-information page.
                            Case "EfileSettings"
                                Try
                                    Process.Start(sSiteName & _
                                          "/WS/LoginAs.aspx?UID=" &
                                          accountResponse.UserId.ToString() &
                                          "&ReturnUrl=%7e%2fSecure%2fUpdateAccountInfo.aspx&" &
                                          accountResponse.TokenPair & "&fn=CSData")
                                Catch ex As TimeoutException
                                    MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                                Catch ex As EndpointNotFoundException
                                    MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As CommunicationException
                                    MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As Exception
                                    Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                    Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                                    sw.WriteLine(ex.Message)
                                    sw.WriteLine(ex.StackTrace)
                                    sw.WriteLine(ex.GetType())
                                    sw.Flush()
                                    If ex.InnerException IsNot Nothing Then
                                        GetInnerExcetionMessage(ex.InnerException, sw)
                                    End If
                                    sw.Close()
                                    MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
                                End Try
                            ' Export reuses the e-file form rather than opening a browser,
                            ' relabelling it for export and hiding the tax-form list and form
                            ' combo.
                            Case "ExportPayerList"
                                Try
                                    Dim efileForm As New EfileForms(_currMdiHostVm, _host)
                                    efileForm.Text = "Export Payers & Recipients to E-file Site"
                                    efileForm.lbPayerList.Text = "Select to Export:"
                                    efileForm.labSelectToEfile.Text = "Select Recipients to Export"
                                    efileForm.labSelectEfiled.Text = "Recipients exported"
                                    efileForm.lbTaxFormList.Visible = False
                                    efileForm.cboForm.Visible = False
                                    efileForm.cboForm.Enabled = False
                                    ' With the tax-form controls hidden, the payer, sort and
                                    ' recipient controls are moved up and resized so no empty
                                    ' space is left; values are in pixels.
                                    efileForm.lbPayer.Location = New Point(12, 103)
                                    efileForm.cboPayer.Location = New Point(260, 101)
                                    efileForm.cboPayer.Size = New Size(243, 22)
                                    efileForm.cboSort.Location = New Point(12, 129)
                                    efileForm.labSelectToEfile.Location = New Point(12, 160)
                                    efileForm.labSelectEfiled.Location = New Point(268, 160)
                                    efileForm.RecipientsToEfile.Location = New Point(12, 178)
                                    efileForm.RecipientsToEfile.Size = New Size(243, 214)
                                    efileForm.RecipientsEfiled.Location = New Point(268, 178)
                                    efileForm.RecipientsEfiled.Size = New Size(243, 214)
                                    ' Only the button caption changes; what the button does is
                                    ' decided inside EfileForms.
                                    efileForm.btnEfile.Text = "Export"

                                    'changed the text for PayerW
                                    If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PayerW Then
                                        ' For PayerW the payer and recipient wording becomes
                                        ' company and employee wording; this runs after the export
                                        ' labels above, so it overwrites them.
                                        efileForm.Text = "Export Companies & Employees to E-file Site"
                                        efileForm.MultiplePayer.Text = "Multiple Companies"
                                        efileForm.SinglePayer.Text = "Single Company"
                                        efileForm.lbPayer.Text = "Select Company: "
                                        efileForm.cboPayer.Text = "Select Company"
                                        efileForm.labSelectToEfile.Text = "Select Employees to E-file"
                                        efileForm.labSelectEfiled.Text = "Employees E-filed"
                                        efileForm.labRecipentOrPayers.Text = "Employees"
                                        efileForm.labRecipentsOrPayers.Text = "Employees"
                                    End If
                                    ' Parented to the default MdiHost instance, while the default
                                    ' branch uses the host passed to the constructor.
                                    efileForm.MdiParent = My.Forms.MdiHost
                                    efileForm.Show()

                                Catch ex As TimeoutException
                                    MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                                Catch ex As EndpointNotFoundException
                                    MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As CommunicationException
                                    MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As Exception
                                    Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                    Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                                    sw.WriteLine(ex.Message)
                                    sw.WriteLine(ex.StackTrace)
                                    sw.WriteLine(ex.GetType())
                                    sw.Flush()
                                    If ex.InnerException IsNot Nothing Then
                                        GetInnerExcetionMessage(ex.InnerException, sw)
                                    End If
                                    sw.Close()
                                    MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
                                End Try
                            ' Any other menu title, including an empty one, opens the normal
                            ' e-file form without relabelling it for export.
                            Case Else
                                Try
                                    ''Open the Efile Form
                                    Dim efileForm As New EfileForms(_currMdiHostVm, _host)
                                    'changed the text for PayerW
                                    If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PayerW Then
                                        efileForm.MultiplePayer.Text = "Multiple Companies"
                                        efileForm.SinglePayer.Text = "Single Company"
                                        efileForm.lbPayer.Text = "Select Company: "
                                        efileForm.cboPayer.Text = "Select Company"
                                        efileForm.labSelectToEfile.Text = "Select Employees to E-file"
                                        efileForm.labSelectEfiled.Text = "Employees E-filed"
                                        efileForm.labRecipentOrPayers.Text = "Employees"
                                        efileForm.labRecipentsOrPayers.Text = "Employees"
                                    End If
                                    ' Parented to the host given to the constructor, so the form
                                    ' opens inside that window.
                                    efileForm.MdiParent = _host
                                    efileForm.Show()
                                Catch ex As TimeoutException
                                    MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                                Catch ex As EndpointNotFoundException
                                    MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As CommunicationException
                                    MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                                Catch ex As Exception
                                    Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                    Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                                    sw.WriteLine(ex.Message)
                                    sw.WriteLine(ex.StackTrace)
                                    sw.WriteLine(ex.GetType())
                                    sw.Flush()
                                    If ex.InnerException IsNot Nothing Then
                                        GetInnerExcetionMessage(ex.InnerException, sw)
                                    End If
                                    sw.Close()
                                    MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
                                End Try
                        End Select
                        ' Runs after every branch, including those that ended in an error message,
                        ' so this form never stays open after a correct password. Closed, not
                        ' disposed: under Mono a modal form disposed in its own loop leaves the main
                        ' window disabled; the opener disposes it.
                        Close()
                    Else
                        ' Wrong password: the form stays open for another try, nothing is written
                        ' to the database, and the red text points the user to the forgot-password
                        ' link.
                        txtError.Text = "Invalid password entered.  Re-enter the correct password or click Forgot Password to reset your password."
                        txtError.ForeColor = Color.Red
                    End If
                Else
                    'We are creating a new account
                    'Let us open the CreateAccount form
                    Dim createAccountForm As New CreateAcount(_currMdiHostVm)
                    ' From the export route the wizard ends on the export login.
                    If MenuTitle = "ExportPayerList" Then createAccountForm.GetLoginin = "getexport"
                    ' The trimmed e-mail is copied to the new form, which this hidden form opens
                    ' and outlives: under Mono, disposing a modal form before its loop ends breaks
                    ' the next dialog and leaves the main window disabled.
                    createAccountForm.CreateAccountStep11.txtEmail.Text = txtEmail.Text.Trim()
                    ' Child forms of the host are closed before the wizard opens, so it starts
                    ' with no e-file forms behind it.
                    My.Forms.MdiHost.CloseForms()
                    Hide()
                    createAccountForm.StartPosition = FormStartPosition.CenterScreen
                    ' ShowDialog blocks until the wizard closes; only after that does this form
                    ' close.
                    createAccountForm.ShowDialog()
                    Close()

                End If
            Catch ex As TimeoutException
                ' Also reached by a timeout in the account call or the database update, not only
                ' during form import.
                MsgBox("Your forms are in import queue. Visit " & sSiteName & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
            Catch ex As EndpointNotFoundException
                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
            Catch ex As CommunicationException
                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
            Catch ex As Exception
                ' Same log format as in the branches, but it covers failures in the account call,
                ' the database update and the wizard.
                Dim logDirectory As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                Dim sw As New StreamWriter(logDirectory & "\efile.log", True)
                sw.WriteLine(ex.Message)
                sw.WriteLine(ex.StackTrace)
                sw.WriteLine(ex.GetType())
                sw.Flush()
                If ex.InnerException IsNot Nothing Then
                    GetInnerExcetionMessage(ex.InnerException, sw)
                End If
                sw.Close()
                MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Walks the InnerException chain recursively, one level per call, so the depth equals the
    ''' chain length; inner levels log type before message and carry no stack trace.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As StreamWriter)
        sw.WriteLine(innerEx.GetType())
        sw.WriteLine(innerEx.Message)
        ' Each level is flushed before recursing, so the lines already written stay in the file if
        ' a deeper write fails.
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub

    ''' <summary>
    ''' Opens the forgot-password address worked out in the constructor; it is not recomputed if the
    ''' site changed later.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lbForgetPass.LinkClicked
        Process.Start(GetWebsite)
    End Sub

    Private Sub txtPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPassword.KeyPress
        ' Enter in the password box runs the full login, the same as a button click; the handler
        ' never reads its EventArgs, so passing Nothing is harmless.
        If e.KeyChar = ChrW(Keys.Return) Then
            btLogIn_Click(sender, Nothing)
        End If
    End Sub

    Private Sub txtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmail.KeyPress
        ' Enter in the e-mail box only moves focus to the password, so a login needs the password
        ' box.
        If e.KeyChar = ChrW(Keys.Return) Then
            txtPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the e-file form directly, with no connectivity check, credentials or service call,
    ''' using the same PayerW relabelling as the default branch, then closes this dialog.
    ''' </summary>
    Private Sub TestBtn_Click(sender As Object, e As EventArgs) Handles TestBtn.Click
        ''Open the Efile Form
        Dim efileForm As New EfileForms(_currMdiHostVm, _host)
        'changed the text for PayerW
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PayerW Then
            efileForm.MultiplePayer.Text = "Multiple Companies"
            efileForm.SinglePayer.Text = "Single Company"
            efileForm.lbPayer.Text = "Select Company: "
            efileForm.cboPayer.Text = "Select Company"
            efileForm.labSelectToEfile.Text = "Select Employees to E-file"
            efileForm.labSelectEfiled.Text = "Employees E-filed"
            efileForm.labRecipentOrPayers.Text = "Employees"
            efileForm.labRecipentsOrPayers.Text = "Employees"
        End If
        efileForm.MdiParent = _host
        efileForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empty: all setup happens in the constructor, before the form is shown.
    ''' </summary>
    Private Sub LoginIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
