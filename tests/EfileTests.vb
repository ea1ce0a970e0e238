Imports LanraNix.TaxSoftware.EfileService

''' <summary>The e-file account, the sign-in routes, e-filing forms and exporting payers, against the service stand-in.</summary>
Public Class EfileTests

    ''' <summary>A payer (filer 1) with two finished 1099-INT forms, each for its own recipient.</summary>
    Private Shared Sub PayerWithTwoForms()
        ' add names each value @p plus its index, so the first value binds to @p0 and the second
        ' to @p1; the SQL text must use those names in that order.
        Dim add = Sub(sql As String, values As Object())
                      DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, sql,
                          values.Select(Function(v, i) New System.Data.SQLite.SQLiteParameter("@p" & i, v)).ToArray())
                  End Sub
        ' The payer's tax id is stored encrypted, as the program stores it; entity 10 is the
        ' filer's entity, and the recipients take entities 11 and 12.
        add("INSERT INTO BusinessEntity (Id, TaxId, EntityName1, EntityName2, CompIsSelfComp) VALUES (10, @p0, 'Acme Bank', '', 0)", {DataEncryption.Encrypt("12-3456789")})
        add("INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 10)", {})
        ' Each pass i adds entity 10+i, recipient i under filer 1, and one finished 1099-INT of
        ' 100 for that recipient; for example, i = 2 gives entity 12, recipient 2 and a tax id
        ' ending in 2, and the e-file tests later expect the ids in this order.
        For i = 1 To 2
            add("INSERT INTO BusinessEntity (Id, TaxId, PersNameFirst, PersNameMiddle, PersNameLast, CompIsSelfComp) VALUES (@p0, @p1, @p2, '', 'Lee', 0)",
                {10 + i, DataEncryption.Encrypt("123-45-678" & i), "Ann" & i})
            add("INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (@p0, 1, @p1)", {i, 10 + i})
            add("INSERT INTO IrsFormData1099Int (RecipientId, InterestIncome, IsFinished) VALUES (@p0, 100, 1)", {i})
        Next
    End Sub

    ''' <summary>
    ''' The started main window (StartedHost) with its E-File menu opened; the copy's Preparer row
    ''' holds a product key of the shipped data, as a registration leaves it, and with inUse an
    ''' e-file account already in use on this copy (IsUsed).
    ''' </summary>
    Private Shared Function MainWindow(ByVal db As TestDatabase, ByVal started As StartedHost, Optional ByVal inUse As Boolean = True) As MdiHost
        ' The update comes before the menu click, so the E-File menu opens with the key and the
        ' IsUsed value (1 or 0 from inUse) already stored in every Preparer row.
        db.Execute("UPDATE Preparer SET ProductKey = '2233 2019 TEST', ProductName = 'LSL', IsUsed = " & If(inUse, 1, 0))
        started.Host.mnuEfile.PerformClick()
        Return started.Host
    End Function

    ''' <summary>Works a dialog once it runs its own message loop, so the dialogs it opens are answered in turn.</summary>
    Private Shared Function Later(ByVal work As Action(Of Form)) As Action(Of Form)
        ' BeginInvoke queues work on the dialog, so it runs once the dialog's modal loop pumps
        ' messages and not inside the Dialogs timer tick; any dialog that work opens is then found
        ' by a later tick and gets the next queued answer.
        Return Sub(f) f.BeginInvoke(New Action(Sub() work(f)))
    End Function

    Private Shared Function NewAccount(ByVal email As String) As CreateOrGetAccountResponse
        ' Creates the account on the service with the same password that the wizard and the
        ' sign-in use; calling it again for an e-mail the wizard already registered returns that
        ' account, which is how tests compare its UserId with the stored one.
        Return New EfileServiceClient("https://localhost/WS/EfileService.svc").GetCreateOrGetAccountResponse("2233 2019 TEST", "LL", "", email, "abc123!x", "Ann", "Lee", "", "1 Main St", "", "Town", "NY", "10001", "5551234567", "", "")
    End Function

    ''' <summary>The wizard's three steps, from e-mail and password to the created account.</summary>
    Private Shared Sub CreateInThreeSteps(ByVal w As CreateAcount, ByVal email As String)
        ' Step one needs an e-mail, a password and a matching confirmation; the second click
        ' passes the name and address step, and the third completes creation, after which
        ' CreateAccountStep31 shows the outcome.
        w.CreateAccountStep11.txtEmail.Text = email
        w.CreateAccountStep11.txtPassword.Text = "abc123!x"
        w.CreateAccountStep11.txtConfirmPass.Text = "abc123!x"
        w.btnNextStep.PerformClick()
        With w.CreateAccountStep21
            .txtName1.Text = "Ann"
            .txtName2.Text = "Lee"
            .txtAddress1.Text = "1 Main St"
            .txtCity.Text = "Town"
            .txtZip.Text = "10001"
            .txtPhone.Text = "5551234567"
        End With
        w.btnNextStep.PerformClick()
        w.btnNextStep.PerformClick()
    End Sub

    <Fact>
    Public Sub AnAccountIsCreatedInThreeStepsAndTheEfileMenuFollowsIt()
        ' With inUse False, IsUsed is 0 and the account menu item opens the wizard; the first
        ' answer works the wizard, and OK closes the message shown after creation.
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started, inUse:=False)
            Dim steps As New List(Of String)
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim w = CType(f, CreateAcount)
                                                   CreateInThreeSteps(w, "ann@example.com")
                                                   steps.Add(w.CreateAccountStep31.Label6.Text)
                                                   w.btnPreStep.PerformClick()
                                               End Sub), DialogResult.OK)
                host.mnuEfileAccount.PerformClick()
                ' Texts(0) is the wizard itself, so index 1 is the message that follows creation.
                Assert.Contains("Your account is successfully created.", dialogs.Texts(1))
            End Using
            Assert.Equal({"Account Successfully Created!"}, steps)
            Dim preparer = db.Query("SELECT * FROM Preparer").Rows(0)
            Assert.Equal("ann@example.com", preparer("PreparerEmail"))
            ' Creation must store the e-mail, set both flags and store the UserId the service
            ' holds for that e-mail; reopening the menu then disables account creation and enables
            ' e-filing.
            Assert.True(CBool(preparer("IsAccountCreated")) AndAlso CBool(preparer("IsUsed")))
            Assert.Equal(NewAccount("ann@example.com").UserId.ToString(), preparer("UserId"))
            host.mnuEfile.PerformClick()
            Assert.False(host.mnuEfileAccount.Enabled)
            Assert.True(host.mnuElectronicFiling.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EnterClosesTheInvalidPasswordBoxAsOk()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started, inUse:=False)
            ' The account already exists, so step one with a different password leads to the
            ' Invalid Password box and not to step two.
            NewAccount("ann@example.com")
            Dim closedWith As DialogResult
            ' An exception in a handler ends the program (Mono's default); with this one the box stays open and is closed below.
            Dim keepRunning As Threading.ThreadExceptionEventHandler = Sub(s, e) Return
            AddHandler Application.ThreadException, keepRunning
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim w = CType(f, CreateAcount)
                                                   w.CreateAccountStep11.txtEmail.Text = "ann@example.com"
                                                   w.CreateAccountStep11.txtPassword.Text = "wrong123!x"
                                                   w.CreateAccountStep11.txtConfirmPass.Text = "wrong123!x"
                                                   w.btnNextStep.PerformClick()
                                                   ' Close runs only after PerformClick returns, that
                                                   ' is, after the box it opened has been answered by
                                                   ' the second entry.
                                                   w.Close()
                                               End Sub),
                                         Later(Sub(f)
                                                   ' Enter as the user presses it; a box still open a while later is closed, to fail below.
                                                   AddHandler f.FormClosed, Sub() closedWith = f.DialogResult
                                                   ' Xdotool sends a real Enter key to the focused
                                                   ' window, so the box must close as OK through its
                                                   ' own key handling; the 3000 ms timer sets Cancel
                                                   ' only if the box is still visible, which makes
                                                   ' closedWith differ from OK.
                                                   ProgramProcess.Xdotool("key Return")
                                                   Dim wait As New Timer With {.Interval = 3000, .Enabled = True}
                                                   AddHandler wait.Tick, Sub()
                                                                             ' The timer disposes itself on its first tick, so it
                                                                             ' fires only once.
                                                                             wait.Dispose()
                                                                             If f.Visible Then f.DialogResult = DialogResult.Cancel
                                                                         End Sub
                                               End Sub))
                host.mnuEfileAccount.PerformClick()
                Assert.StartsWith("Invalid Password", dialogs.Texts(1))
            End Using
            ' Removing the handler restores the default exception handling for later tests.
            RemoveHandler Application.ThreadException, keepRunning
            ' closedWith is set in FormClosed; if the box never closed, it keeps its default
            ' value, which is not OK and also fails.
            Assert.Equal(DialogResult.OK, closedWith)
        End Using
    End Sub

    <Fact>
    Public Sub SigningInLinksTheAccountAndOpensTheEfileWindow()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            ' With IsUsed 1, E-File opens the sign-in dialog; signing in with the service
            ' account's password must open exactly one EfileForms child, leave the host enabled
            ' and store that account's UserId.
            Dim account = NewAccount("ann@example.com")
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim login = CType(f, LoginIn)
                                                   login.txtEmail.Text = "ann@example.com"
                                                   login.txtPassword.Text = "abc123!x"
                                                   login.btLogIn.PerformClick()
                                               End Sub))
                host.mnuElectronicFiling.PerformClick()
            End Using
            Assert.Single(host.MdiChildren.OfType(Of EfileForms)())
            Assert.True(host.Enabled)
            Dim preparer = db.Query("SELECT * FROM Preparer").Rows(0)
            Assert.Equal(account.UserId.ToString(), preparer("UserId"))
            Assert.True(CBool(preparer("IsAccountCreated")))
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefusedWithItsMessage()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            NewAccount("ann@example.com")
            Dim shown As String = Nothing
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim login = CType(f, LoginIn)
                                                   login.txtEmail.Text = "ann@example.com"
                                                   login.txtPassword.Text = "wrong123!x"
                                                   login.btLogIn.PerformClick()
                                                   ' txtError is read before Close because the refusal
                                                   ' appears in the dialog itself, not in a message
                                                   ' box; no child window opens and UserId stays NULL.
                                                   shown = login.txtError.Text
                                                   login.Close()
                                               End Sub))
                host.mnuElectronicFiling.PerformClick()
            End Using
            Assert.StartsWith("Invalid password entered.", shown)
            Assert.Empty(host.MdiChildren)
            Assert.True(IsDBNull(db.Query("SELECT UserId FROM Preparer").Rows(0)("UserId")))
        End Using
    End Sub

    ''' <summary>From the export menu an unknown e-mail opens the wizard, which ends on the export route and closes.</summary>
    <Fact>
    Public Sub AnUnknownEmailLeadsToAccountCreation()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            Dim wizard As New List(Of String)
            ' Signing in with an e-mail the service does not know must open the wizard prefilled
            ' with that e-mail; on the export route its last button reads Upload
            ' Payers/Recipients.
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim login = CType(f, LoginIn)
                                                   login.txtEmail.Text = "new@example.com"
                                                   login.txtPassword.Text = "abc123!x"
                                                   login.btLogIn.PerformClick()
                                               End Sub),
                                         Later(Sub(f)
                                                   Dim w = CType(f, CreateAcount)
                                                   wizard.Add(w.CreateAccountStep11.txtEmail.Text)
                                                   CreateInThreeSteps(w, "new@example.com")
                                                   wizard.Add(w.btnNextStep.Text)
                                                   ' After btnPreStep the wizard must already be
                                                   ' hidden, and the recorded False checks this; it is
                                                   ' disposed only when still visible, so a failing run
                                                   ' does not leave a modal window open.
                                                   w.btnPreStep.PerformClick()
                                                   wizard.Add(w.Visible.ToString())
                                                   If w.Visible Then w.Dispose()
                                               End Sub), DialogResult.OK)
                host.mnuExportPayerList.PerformClick()
            End Using
            Assert.Equal({"new@example.com", "Upload Payers/Recipients", "False"}, wizard)
            Assert.True(host.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingOrMalformedEmailIsRefused()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            Using dialogs As New Dialogs(Later(Sub(f)
                                                   Dim login = CType(f, LoginIn)
                                                   login.txtPassword.Text = "abc123!x"
                                                   login.txtEmail.Text = ""
                                                   login.btLogIn.PerformClick()
                                                   ' An empty and then a malformed e-mail each raise a
                                                   ' box, answered by the two OK entries; with the
                                                   ' sign-in dialog that makes three texts, and the
                                                   ' second is the e-mail message.
                                                   login.txtEmail.Text = "ann@example"
                                                   login.btLogIn.PerformClick()
                                                   login.Close()
                                               End Sub), DialogResult.OK, DialogResult.OK)
                host.mnuElectronicFiling.PerformClick()
                Assert.Equal(3, dialogs.Texts.Count)
                Assert.Contains("Please enter a valid email address.", dialogs.Texts(1))
            End Using
            ' Refusals must neither store a UserId nor write the service settings file under the
            ' E-file folder.
            Assert.True(IsDBNull(db.Query("SELECT UserId FROM Preparer").Rows(0)("UserId")))
            Assert.False(IO.File.Exists(IO.Path.Combine(db.Folder, "E-file", "EfileService.xml")))
        End Using
    End Sub

    ''' <summary>Signs in through the menu item's LoginIn with the account of NewAccount.</summary>
    Private Shared Function SignIn() As Action(Of Form)
        Return Later(Sub(f)
                         Dim login = CType(f, LoginIn)
                         login.txtEmail.Text = "ann@example.com"
                         login.txtPassword.Text = "abc123!x"
                         login.btLogIn.PerformClick()
                     End Sub)
    End Function

    <Fact>
    Public Sub TwoFinishedFormsOfAPayerAreEfiledAndThenListedAsEfiled()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            PayerWithTwoForms()
            NewAccount("ann@example.com")
            Using dialogs As New Dialogs(SignIn(), DialogResult.OK)
                host.mnuElectronicFiling.PerformClick()
                Dim f = host.MdiChildren.OfType(Of EfileForms)().Single()
                ' Choosing 1099-INT lists the payer's two finished forms as the two items to
                ' e-file.
                f.cboForm.SelectedItem = "1099-INT"
                Assert.Equal(2, f.RecipientsToEfile.Items.Count)
                f.RecipientsToEfile.SetItemChecked(0, True)
                f.RecipientsToEfile.SetItemChecked(1, True)
                ' E-filing both moves them to the e-filed list, shows a message reporting 2 of 2
                ' received, sets IsEFile on both rows and opens one ReportContainer.
                f.btnEfile.PerformClick()
                Assert.Equal(0, f.RecipientsToEfile.Items.Count)
                Assert.Equal(2, f.RecipientsEfiled.Items.Count)
                Assert.Contains("2 of 2 received", dialogs.Texts(1))
            End Using
            Assert.Equal(2, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int WHERE IsEFile = 1").Rows(0)("n"))
            ' ReportContainerVm.Dt is shared state read after the dialogs end; its TIN column
            ' holds plain tax ids in recipient order, so the report decrypts what
            ' PayerWithTwoForms stored encrypted.
            Assert.Equal({"123-45-6781", "123-45-6782"}, ReportContainerVm.Dt.Rows.Cast(Of DataRow)().Select(Function(r) r("TIN").ToString()))
            Assert.Single(host.MdiChildren.OfType(Of ReportContainer)())
        End Using
    End Sub

    <Fact>
    Public Sub PayersAndRecipientsAreExportedToTheEfileSite()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = MainWindow(db, started)
            PayerWithTwoForms()
            NewAccount("ann@example.com")
            Using dialogs As New Dialogs(SignIn(), DialogResult.OK)
                host.mnuExportPayerList.PerformClick()
                Dim f = host.MdiChildren.OfType(Of EfileForms)().Single()
                ' With MultiplePayer the list shows payers, so the one filer is the only item;
                ' switching to SinglePayer afterwards shows the two recipients that were exported
                ' with it.
                f.MultiplePayer.Checked = True
                Assert.Equal(1, f.RecipientsToEfile.Items.Count)
                f.RecipientsToEfile.SetItemChecked(0, True)
                f.btnEfile.PerformClick()
                Assert.Equal(0, f.RecipientsToEfile.Items.Count)
                Assert.Equal(1, f.RecipientsEfiled.Items.Count)
                Assert.Contains("2 of 2 received", dialogs.Texts(1))
                f.SinglePayer.Checked = True
                Assert.Equal(2, f.RecipientsEfiled.Items.Count)
            End Using
            ' The export leaves one TempExportPayer row per recipient, in Id order, with the
            ' recipients' tax ids in plain text.
            Assert.Equal({"123-45-6781", "123-45-6782"}, db.Query("SELECT RFIN FROM TempExportPayer ORDER BY Id").Rows.Cast(Of DataRow)().Select(Function(r) r("RFIN").ToString()))
            Assert.Equal(2, ReportContainerVm.Dt.Rows.Count)
        End Using
    End Sub
End Class
