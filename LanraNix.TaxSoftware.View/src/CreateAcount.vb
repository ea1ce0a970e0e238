' Runs a three-step wizard that creates or looks up an e-file account through a remote e-file
' service and records the result in the local SQLite preparer data. The wizard's state is the pair
' of texts on btnPreStep and btnNextStep: each click handler reads that pair to decide which step
' is current, then changes the texts and the visible step panel to move on. CreateAccountStep11
' holds email and password, CreateAccountStep21 the contact details, and CreateAccountStep31 a
' read-only review that feeds the final service call. Each Next click re-reads the preparer row,
' so values written in one click, such as the install GUID, are seen by the next.
Imports System.Text.RegularExpressions
Imports System.Configuration
Imports LanraNix.TaxSoftware.EfileService
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.IO
Imports System.ServiceModel
Public Class CreateAcount

    Dim _changeCode As Int32
    ''' <summary>
    ''' Chooses where the flow ends. When it holds "getexport", a found account or a new one leads
    ''' to the export login instead of the e-filing login. It is set back to "getLoginin" after an
    ''' account is created, and to "getchange" when the wizard is closed.
    ''' </summary>
    Public GetLoginin As String = "getLoginin"

    ''' <summary>
    ''' Host view model that supplies the partner site lookup, the web service path, the e-file
    ''' prices and the XL check, and is handed on to the login forms this wizard opens.
    ''' </summary>
    Public ReadOnly _currMdiHostVm As ViewModel.MdiHostVm
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm)

        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm

    End Sub
    ''' <summary>
    ''' Returns True only for a non-blank string that matches the pattern; a pattern or match error
    ''' also yields False rather than an exception.
    ''' </summary>
    Private Function ViliadateEmail(ByVal email As String) As Boolean


        If String.IsNullOrWhiteSpace(email) Then
            Return False
        End If

        Dim expression As String
        expression = "^([0-9a-zA-Z]+[-._+&])*[0-9a-zA-Z]+@([-0-9a-zA-Z]+[.])+[a-zA-Z]{2,6}$"
        Try
            Dim re As New Regex(expression)

            If Not re.IsMatch(email) Then
                Return False
            End If

        Catch ex As Exception

            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Checks only the password; the email argument is not read. Input shorter than 8 characters is
    ''' rejected before the pattern runs.
    ''' </summary>
    Private Function viliadate(ByVal password As String, ByVal email As String) As Boolean
        If String.IsNullOrWhiteSpace(password) Or password.Length < 8 Then
            Return False
        End If

        Dim expression As String
        ' Three lookaheads require at least one digit, one letter, and one non-word character,
        ' underscore or pipe, and the whole string must be 8 to 14 characters. For example,
        ' "abc123!x" passes, "abcdefgh" fails for lack of a digit, and a 15-character string fails
        ' on length.
        expression = "^((?=.*\d)(?=.*[a-zA-Z])(?=.*[\W_|]).{8,14})$"
        Try
            Dim re As Regex = New Regex(expression)

            If Not re.IsMatch(password) Then
                Return False
            End If
        Catch ex As Exception

            Return False
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Advances the wizard by one step according to the current button texts. Step 1 validates the
    ''' credentials and asks the service whether the account exists. Step 2 checks the required
    ''' contact fields. Step 3 creates the account and stores its id. The Close state opens the
    ''' matching login form. Service and connection errors are caught and shown as messages, and any
    ''' other error is also logged to a file.
    ''' </summary>
    Private Sub btnNextStep_Click(sender As Object, e As EventArgs) Handles btnNextStep.Click
        Dim errorMessages As New Dictionary(Of String, String)

        Dim connectionString As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        ' The preparer query must return at least one row, because row 0 is read directly and this
        ' read sits outside the Try block.
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(connectionString, QueryBuilder.GetPreparer)
        Dim PartnerSite, webservicename As String

        webservicename = String.Empty

        If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())) Then
            PartnerSite = _currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())
        Else
            PartnerSite = "https://" + ds.Tables(0).Rows(0)("PartnerSite").ToString
        End If
        If PartnerSite <> String.Empty Then
            ' Base URL of the e-file service client; the partner site alone is also reused for the
            ' forgot-password link and the timeout message.
            webservicename = PartnerSite + _currMdiHostVm.Webservice
        End If


        Try
            Dim connectionString1 As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            Dim ds1 As DataSet = DbUtils.ExecuteSqLiteDataset(connectionString1, QueryBuilder.GetPreparer)
            ' Changes only the in-memory row, so the renamed product name ("LL", or "LLXL" when
            ' the XL check passes) is what gets sent to the service. The database keeps "LSL".
            If ds1.Tables(0).Rows(0)("ProductName").ToString = "LSL" Then
                ds1.Tables(0).Rows(0)("ProductName") = "LL"
                If _currMdiHostVm.CheckXLversion Then
                    ds1.Tables(0).Rows(0)("ProductName") = "LLXL"
                End If
            End If
            Dim EfilePrices As String
            ' Only an exact "ACA" product name uses the ACA price; the chosen price is later
            ' placed into the free-filings note shown after the account is created.
            If ds1.Tables(0).Rows(0)("ProductName").ToString = "ACA" Then
                EfilePrices = _currMdiHostVm.EfileAcaPrice
            Else
                EfilePrices = _currMdiHostVm.EfilePrice
            End If
            Dim efileCostResponse As EfileServiceClient = New EfileServiceClient(webservicename)
            Dim InstallGuidVariable As String
            ' Creates an install GUID on first use and saves it with the row's current user id and
            ' error link, the entered email, and IsAccountCreated False. Because every click
            ' re-reads the row, later steps reuse this same GUID instead of making a new one.
            If String.IsNullOrEmpty(ds1.Tables(0).Rows(0)("InstallGuid").ToString()) Then
                InstallGuidVariable = Guid.NewGuid.ToString()

                Dim parameters() As System.Data.SQLite.SQLiteParameter = {
                                                                        New SQLiteParameter("@InstallGuid", InstallGuidVariable),
                                                                        New SQLiteParameter("@Userid", ds1.Tables(0).Rows(0)("UserId").ToString()),
                                                                        New SQLiteParameter("@ErrorLink", ds1.Tables(0).Rows(0)("ErrorLink").ToString()),
                                                                        New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text),
                                                                         New SQLiteParameter("@IsAccountCreated", False),
                                                                         Nothing}
                DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdateGuid, parameters)
                _currMdiHostVm.UpdatePartnerSite()
            Else
                InstallGuidVariable = ds1.Tables(0).Rows(0)("InstallGuid").ToString()
            End If
            ' Step 1: email and password entry.
            If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                If String.IsNullOrWhiteSpace(CreateAccountStep11.txtEmail.Text) Then
                    MsgBox("Please enter a valid E-mail.", MsgBoxStyle.Critical, "E-file Account")
                Else
                    ' The password must equal its confirmation and be non-empty before the email
                    ' validator and the password rule are run.
                    If CreateAccountStep11.txtPassword.Text = CreateAccountStep11.txtConfirmPass.Text AndAlso Not String.IsNullOrEmpty(CreateAccountStep11.txtPassword.Text) Then
                        Dim valid As LanraNix.TaxSoftware.ViewModel.Validation.RecipientAndFilerValidator = New Validation.RecipientAndFilerValidator()
                        errorMessages = valid.EmailValid(CreateAccountStep11.txtEmail.Text)
                        ' Any email validation errors are shown together in one dialog, and the
                        ' click ends without calling the service.
                        If errorMessages.Count > 0 Then
                            Dim message As MessagePresenter = New MessagePresenter(errorMessages)
                            message.ShowDialog()
                            Exit Sub
                        End If
                        If (viliadate(CreateAccountStep11.txtPassword.Text, CreateAccountStep11.txtEmail.Text)) Then
                            ' Sends only the email and password with empty contact fields, so the
                            ' response tells whether an account already exists for this email and
                            ' whether the password is correct.
                            Dim efileAccountHeader As CreateOrGetAccountResponse = efileCostResponse.GetCreateOrGetAccountResponse(ds1.Tables(0).Rows(0)("ProductKey").ToString(), ds1.Tables(0).Rows(0)("ProductName").ToString(), InstallGuidVariable, CreateAccountStep11.txtEmail.Text, CreateAccountStep11.txtPassword.Text, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
                            If efileAccountHeader.AccountAlreadyExists Then
                                Dim resetPass As String
                                ' Existing account with the right password: marks the preparer as
                                ' used, stores the returned user id, uses the partner's
                                ' forgot-password page as the error link, and records the account
                                ' as created.
                                If efileAccountHeader.CorrectPassword Then
                                    resetPass = PartnerSite + "/General/ForgotPassword.aspx"
                                    Dim parameters() As System.Data.SQLite.SQLiteParameter = {
                                                     New SQLiteParameter("@IsUsed", True),
                                                     Nothing}
                                    DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdatePreparer, parameters)
                                    _currMdiHostVm.UpdatePartnerSite()
                                    Dim parameterss() As System.Data.SQLite.SQLiteParameter = {
                                                                    New SQLiteParameter("@InstallGuid", InstallGuidVariable),
                                                                    New SQLiteParameter("@Userid", efileAccountHeader.UserId.ToString()),
                                                                    New SQLiteParameter("@ErrorLink", resetPass),
                                                                    New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text),
                                                                     New SQLiteParameter("@IsAccountCreated", True),
                                                                     Nothing}
                                    DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdateGuid, parameterss)
                                    ' In export mode the wizard is hidden and the export login
                                    ' dialog opens at once; otherwise the wizard stays on step 1.
                                    If GetLoginin = "getexport" Then
                                        Me.Hide()
                                        Dim loginForm As LoginIn = New LoginIn(_currMdiHostVm, MdiHost, "ExportPayerList")
                                        loginForm.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                                        loginForm.StartPosition = FormStartPosition.CenterScreen
                                        loginForm.ShowDialog()
                                    End If
                                    If Not Me.IsDisposed Then Return
                                Else
                                    ' Existing account with the wrong password: the service's
                                    ' reset link is stored as the error link and shown in the
                                    ' InvalidMessage dialog.
                                    resetPass = efileAccountHeader.PasswordResetLink.ToString()

                                    Dim parameterss() As System.Data.SQLite.SQLiteParameter = {
                                                        New SQLiteParameter("@InstallGuid", InstallGuidVariable),
                                                        New SQLiteParameter("@Userid", efileAccountHeader.UserId.ToString()),
                                                        New SQLiteParameter("@ErrorLink", resetPass),
                                                        New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text),
                                                         New SQLiteParameter("@IsAccountCreated", True),
                                                         Nothing}
                                    DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdateGuid, parameterss)
                                    Dim invalidForm As New InvalidMessage(_currMdiHostVm)
                                    invalidForm.GetWebsite = efileAccountHeader.PasswordResetLink.ToString
                                    invalidForm.StartPosition = FormStartPosition.CenterParent
                                    invalidForm.ShowDialog()

                                End If
                            Else
                                ' No account yet: fills the state list from the enum descriptions,
                                ' keyed by enum value, and moves to step 2 with the email carried
                                ' over.
                                CreateAccountStep21.cbbState.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of LanraNix.TaxSoftware.Enums.UsaStateEnum)()
                                CreateAccountStep21.cbbState.DisplayMember = "Value"
                                CreateAccountStep21.cbbState.ValueMember = "Key"
                                CreateAccountStep11.Visible = False
                                CreateAccountStep21.Visible = True
                                CreateAccountStep21.txtEmail.Text = CreateAccountStep11.txtEmail.Text
                                ' The label's current text serves as the format string, so its {0}
                                ' is replaced by the free credits. For example, "First {0}
                                ' filings" with 10 credits becomes "First 10 filings". After the
                                ' first pass the placeholder is gone, so going back and forward
                                ' again does not change the text.
                                CreateAccountStep31.lblEfileCost.Text = String.Format(CreateAccountStep31.lblEfileCost.Text, efileAccountHeader.FreeFilingCredits.ToString())
                                btnPreStep.Text = "Back to Previous Step"
                            End If


                        Else
                            MsgBox("The password entered dose not meet the requirements. Please enter another password.", MsgBoxStyle.Information, "Invalid Password Entered")
                        End If
                    Else
                        MsgBox("The password entered dose not meet the requirements. Please enter another password.", MsgBoxStyle.Information, "Invalid Password Entered")
                    End If


                End If

            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                Dim msgWarm As String = String.Empty
                If String.IsNullOrEmpty(CreateAccountStep21.txtName1.Text) Then
                    msgWarm &= "*First Name is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtName2.Text) Then
                    msgWarm &= "*Last Name is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtAddress1.Text) Then
                    msgWarm &= "*Address Line 1 is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtCity.Text) Then
                    msgWarm &= "*City is required." & vbNewLine
                End If
                ' SelectedValue must be set; the state list is bound in step 1, before this panel
                ' is shown.
                If String.IsNullOrEmpty(CreateAccountStep21.cbbState.SelectedValue.ToString()) Then
                    msgWarm &= "*State is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtZip.Text) Then
                    msgWarm &= "*Zip is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtPhone.Text) Then
                    msgWarm &= "*Phone is required." & vbNewLine
                End If
                ' Only when no field is missing does the wizard move to step 3. The review labels
                ' are cleared and then refilled from step 2, and the state is shown as its key.
                If String.IsNullOrEmpty(msgWarm) Then
                    CreateAccountStep21.Visible = False
                    CreateAccountStep31.Visible = True

                    CreateAccountStep31.lbAddress1.Text = String.Empty
                    CreateAccountStep31.lbAddress2.Text = String.Empty
                    CreateAccountStep31.lbCity.Text = String.Empty
                    CreateAccountStep31.lbCompany.Text = String.Empty
                    CreateAccountStep31.lbEmail.Text = String.Empty
                    CreateAccountStep31.lbFax.Text = String.Empty
                    CreateAccountStep31.lbName1.Text = String.Empty
                    CreateAccountStep31.lbName2.Text = String.Empty
                    CreateAccountStep31.lbPhone.Text = String.Empty
                    CreateAccountStep31.lbPhoneExt.Text = String.Empty
                    CreateAccountStep31.lbState.Text = String.Empty
                    CreateAccountStep31.lbZip.Text = String.Empty
                    CreateAccountStep31.lblEfileCost.Visible = False
                    CreateAccountStep31.lbAddress1.Text = CreateAccountStep21.txtAddress1.Text
                    CreateAccountStep31.lbAddress2.Text = CreateAccountStep21.txtAddress2.Text
                    CreateAccountStep31.lbCity.Text = CreateAccountStep21.txtCity.Text
                    CreateAccountStep31.lbCompany.Text = CreateAccountStep21.txtCompany.Text
                    CreateAccountStep31.lbEmail.Text = CreateAccountStep21.txtEmail.Text
                    CreateAccountStep31.lbFax.Text = CreateAccountStep21.txtFax.Text
                    CreateAccountStep31.lbName1.Text = CreateAccountStep21.txtName1.Text
                    CreateAccountStep31.lbName2.Text = CreateAccountStep21.txtName2.Text
                    CreateAccountStep31.lbPhone.Text = CreateAccountStep21.txtPhone.Text
                    CreateAccountStep31.lbPhoneExt.Text = CreateAccountStep21.txtPhoneExt.Text
                    CreateAccountStep31.lbState.Text = CreateAccountStep21.cbbState.SelectedValue.ToString()
                    CreateAccountStep31.lbZip.Text = CreateAccountStep21.txtZip.Text
                    If ds1.Tables(0).Rows(0)("ProductName").ToString.Contains("ACA") Then
                        CreateAccountStep31.lblEfileCost.Visible = False
                    End If

                    ' This button text is what marks step 3 on the next click.
                    btnNextStep.Text = "Create Account"
                Else
                    MsgBox(msgWarm, MsgBoxStyle.Information, "Account Information")
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then


                Dim accCreated As CreateOrGetAccountResponse = efileCostResponse.GetCreateOrGetAccountResponse(ds1.Tables(0).Rows(0)("ProductKey").ToString(), ds1.Tables(0).Rows(0)("ProductName").ToString(), InstallGuidVariable, CreateAccountStep31.lbEmail.Text, CreateAccountStep11.txtPassword.Text, CreateAccountStep31.lbName1.Text, CreateAccountStep31.lbName2.Text, CreateAccountStep31.lbCompany.Text, CreateAccountStep31.lbAddress1.Text, CreateAccountStep31.lbAddress2.Text, CreateAccountStep31.lbCity.Text, CreateAccountStep31.lbState.Text, CreateAccountStep31.lbZip.Text, CreateAccountStep31.lbPhone.Text, CreateAccountStep31.lbPhoneExt.Text, CreateAccountStep31.lbFax.Text)
                ' Both flags must be true. Otherwise the note is cleared and the wizard stays on
                ' step 3 so the user can retry.
                If accCreated.AccountCreated AndAlso accCreated.Successful Then
                    Try
                        ' The price is joined into the format string itself, so it must not
                        ' contain braces. For example, with 10 credits the note reads "First 10
                        ' filings are free. After the 10th filing ...".
                        CreateAccountStep31.lblEfileCost.Text = String.Format("Note:  First {0} filings are free.  After the {0}th filing you will be charged " + EfilePrices + " per form for E-file Only.", accCreated.FreeFilingCredits.ToString())
                        CreateAccountStep31.lblEfileCost.Visible = True
                        ' Saves the new user id, the forgot-password link and IsAccountCreated
                        ' True, then marks the preparer as used. An error in these writes is
                        ' swallowed, so the success message below is still shown.
                        Dim parametersss() As System.Data.SQLite.SQLiteParameter = {
                                                        New SQLiteParameter("@InstallGuid", InstallGuidVariable),
                                                        New SQLiteParameter("@Userid", accCreated.UserId.ToString()),
                                                        New SQLiteParameter("@ErrorLink", PartnerSite + "/General/ForgotPassword.aspx"),
                                                        New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text),
                                                         New SQLiteParameter("@IsAccountCreated", True),
                                                         Nothing}


                        DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdateGuid, parametersss)
                        Dim parameters() As System.Data.SQLite.SQLiteParameter = {
                                                     New SQLiteParameter("@IsUsed", True),
                                                     Nothing}
                        DbUtils.ExecuteSqLiteNonQuery(connectionString1, QueryBuilder.UpdatePreparer, parameters)
                    Catch

                    End Try

                    MsgBox("Your account is successfully created.", MsgBoxStyle.Information, "Create E-file Account")
                    CreateAccountStep31.Label6.Text = "Account Successfully Created!"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    ' The export flow gets an upload button; any other flow gets e-filing.
                    ' btnPreStep then becomes "Close", which marks the finished state.
                    If GetLoginin = "getexport" Then
                        btnNextStep.Text = "Upload Payers/Recipients"
                    Else
                        btnNextStep.Text = "E-file My Forms"
                    End If

                    btnPreStep.Text = "Close"
                    GetLoginin = "getLoginin"
                Else
                    CreateAccountStep31.lblEfileCost.Text = String.Empty
                    MsgBox("Sorry, no permission to create the account now.", MsgBoxStyle.Information, "Create E-file Account")
                End If


            ElseIf btnPreStep.Text = "Close" Then
                GetLoginin = "getchange"
                Me.Hide()
                If btnNextStep.Text = "E-file My Forms" Then
                    ' GetLoginin is reset before the login dialog opens, so the flag does not stay
                    ' at "getchange" while e-filing login runs.
                    If Not Me.IsDisposed Then
                        GetLoginin = "getLoginin"
                        Dim loginForm As LoginIn = New LoginIn(_currMdiHostVm, MdiHost, "ElectronicFiling")
                        loginForm.StartPosition = FormStartPosition.CenterScreen
                        loginForm.ShowDialog()
                    End If

                ElseIf btnNextStep.Text = "Upload Payers/Recipients" Then
                    Dim loginForm As LoginIn = New LoginIn(_currMdiHostVm, MdiHost, "ExportPayerList")
                    loginForm.StartPosition = FormStartPosition.CenterScreen
                    loginForm.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                    loginForm.ShowDialog()
                End If


            End If

        Catch ex As TimeoutException
            Dim connectionString2 As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            Dim ds1 As DataSet = DbUtils.ExecuteSqLiteDataset(connectionString2, QueryBuilder.GetPreparer)
            MsgBox("Your forms are in import queue. Visit " + PartnerSite + " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
        Catch ex As EndpointNotFoundException
            MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As CommunicationException
            MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As Exception
            Dim logStr As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase + "E-file"
            Dim sw As StreamWriter = New StreamWriter(logStr + "\efile.log", True)
            sw.WriteLine(ex.Message)
            sw.WriteLine(ex.StackTrace)
            sw.WriteLine(ex.[GetType]())
            sw.Flush()
            If ex.InnerException IsNot Nothing Then
                GetInnerExcetionMessage(ex.InnerException, sw)
            End If
            sw.Close()
            sw = Nothing

            MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the type and message of each exception in the inner chain, recursing until
    ''' InnerException is Nothing, so the depth equals the length of the chain.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As StreamWriter)
        sw.WriteLine(innerEx.[GetType]())
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Next handler's states. On step 1 it cancels, on steps 2 and 3 it goes back one
    ''' panel and restores the button texts the Next handler expects, and in the finished state it
    ''' closes without opening a login form.
    ''' </summary>
    Private Sub btnPreStep_Click(sender As Object, e As EventArgs) Handles btnPreStep.Click

        If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            Close()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            btnPreStep.Text = "Cancel"
            CreateAccountStep11.Visible = True
            CreateAccountStep21.Visible = False
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
            btnNextStep.Text = "Continue to Next Step"
            CreateAccountStep21.Visible = True
            CreateAccountStep31.Visible = False
        ElseIf btnPreStep.Text = "Close" Then
            Close()
        End If


    End Sub

    Private Sub CreateAcount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
