Imports LanraNix.TaxSoftware.ViewModel

''' <summary>Payers and recipients kept through ManagePayersAndRecipients, the Filer and StateId dialogs.</summary>
Public Class PayersTests

    ''' <summary>
    ''' Searches every control under parent through Dialogs.AllControls and casts the first whose
    ''' Name matches exactly. First throws when no control has the name, so a renamed control fails
    ''' the test loudly instead of yielding Nothing. A control of the wrong type fails in CType.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(Dialogs.AllControls(parent).First(Function(c) c.Name = name), T)
    End Function

    ''' <summary>
    ''' Goes through Find, so the named control must be a Button. PerformClick runs its Click
    ''' handlers on the calling thread, so the statement after Click runs only once those handlers
    ''' have returned.
    ''' </summary>
    Private Shared Sub Click(ByVal parent As Control, ByVal name As String)
        Find(Of Button)(parent, name).PerformClick()
    End Sub

    ''' <summary>An answer that fills the Filer dialog's boxes, picks SSN when asked, presses Save and cancels if it stays open.</summary>
    Private Shared Function FillAndSave(ByVal ssn As Boolean, ParamArray boxes() As String) As Action(Of Form)
        Return Sub(f As Form)
                   ' boxes is read in pairs: even indexes hold a control name and the next index
                   ' holds its text. For example, ("txtTaxId", "12-3456789") sets one box. The
                   ' count must be even, or the last pair reads past the end.
                   For i = 0 To boxes.Length - 1 Step 2
                       Find(Of Control)(f, boxes(i)).Text = boxes(i + 1)
                   Next
                   ' With ssn False nothing is touched, so the dialog keeps whatever tax id type
                   ' it opened with; the first test stores that payer with IsTaxIdSsn false.
                   If ssn Then Find(Of RadioButton)(f, "rdoSsn").Checked = True
                   ' Pressed after the answer returns, so a message box it opens can be answered in turn.
                   f.BeginInvoke(New MethodInvoker(Sub()
                                                       Click(f, "btnSave")
                                                       ' When Save leaves the dialog open, for instance
                                                       ' after a validator's message box, DialogResult is
                                                       ' still None. Setting Cancel closes the modal dialog
                                                       ' so ShowDialog returns and the test moves on
                                                       ' instead of waiting. With no pairs, as in
                                                       ' FillAndSave(False), Save is pressed on the values
                                                       ' the dialog loaded.
                                                       If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                                   End Sub))
               End Sub
    End Function

    ''' <summary>
    ''' Uses GetItemText so items bound to objects are compared by the text the list shows, not by
    ''' the objects themselves.
    ''' </summary>
    Private Shared Function Listed(ByVal screen As Form, ByVal list As String) As String()
        Dim box = Find(Of ListBox)(screen, list)
        Return box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)).ToArray()
    End Function

    Private Shared Sub SelectListed(ByVal screen As Form, ByVal list As String, ByVal text As String)
        Dim box = Find(Of ListBox)(screen, list)
        ' IndexOf gives -1 when the text is not listed, and SelectedIndex = -1 clears the
        ' selection instead of throwing, so a missing name leaves nothing selected.
        box.SelectedIndex = Array.IndexOf(Listed(screen, list), text)
    End Sub

    <Fact>
    Public Sub TwoPayersWithEinAndSsnAreListedAndTheirTaxIdsStoredEncrypted()
        Using db As New TestDatabase(), started As New StartedHost(db), answers As New Dialogs(
                FillAndSave(False, "txtPayerName", "Acme Supply", "txtTaxId", "123456789", "txtCity", "Springfield"),
                FillAndSave(True, "txtPayerName", "Jane Payer", "txtTaxId", "987-65-4321", "txtEmail", "jane@example.com"))
            ' Data > Manage Payers & Recipients opens the screen inside the main window.
            started.Host.mnuManageFilersAndRecipients.PerformClick()
            Dim screen = started.Host.MdiChildren.OfType(Of ManagePayersAndRecipients)().Single()
            ' Each click opens a Filer dialog answered by the next FillAndSave. The first payer is
            ' given nine bare digits as an EIN; the second is given a dashed SSN.
            Click(screen, "btnAddPayer")
            Click(screen, "btnAddPayer")

            Assert.Equal({"Acme Supply", "Jane Payer"}, Listed(screen, "lstPayers"))
            ' ORDER BY f.Id reads the payers in the order they were added, so rows(0) is the EIN
            ' payer and rows(1) the SSN payer.
            Dim rows = db.Query("SELECT b.TaxId, b.IsTaxIdSsn FROM Filer f JOIN BusinessEntity b ON b.Id = f.FilerEntityId ORDER BY f.Id").Rows
            Assert.Equal(2, rows.Count)
            ' The stored column must not hold the last digits in plain text, yet must decrypt to
            ' the id. The EIN typed as 123456789 decrypts to 12-3456789, so it is formatted before
            ' encryption, while the SSN keeps the dashes it was typed with.
            Assert.DoesNotContain("6789", rows(0)("TaxId").ToString())
            Assert.Equal("12-3456789", DataEncryption.Decrypt(rows(0)("TaxId").ToString()))
            Assert.False(CBool(rows(0)("IsTaxIdSsn")))
            Assert.DoesNotContain("4321", rows(1)("TaxId").ToString())
            Assert.Equal("987-65-4321", DataEncryption.Decrypt(rows(1)("TaxId").ToString()))
            Assert.True(CBool(rows(1)("IsTaxIdSsn")))
        End Using
    End Sub

    <Fact>
    Public Sub RecipientsAreAddedEditedAndDeletedUnderTheirPayer()
        ' The screen is built directly on a fresh MdiHostVm rather than through the menu. The five
        ' answers line up with the clicks below: the payer, two new recipients, the edit (only the
        ' last name changed), then Yes to the delete confirmation.
        Using db As New TestDatabase(), screen As New ManagePayersAndRecipients(New MdiHostVm()), answers As New Dialogs(
                FillAndSave(False, "txtPayerName", "Acme Supply", "txtTaxId", "12-3456789"),
                FillAndSave(True, "txtRecipientNameFirst", "Ann", "txtRecipientNameLast", "Smith", "txtTaxId", "111-22-3333"),
                FillAndSave(True, "txtRecipientNameFirst", "Bob", "txtRecipientNameLast", "Jones", "txtTaxId", "444-55-6666"),
                FillAndSave(True, "txtRecipientNameLast", "Smithson"),
                DialogResult.Yes)
            screen.Show()
            Click(screen, "btnAddPayer")
            Click(screen, "btnAddRecipient")
            Click(screen, "btnAddRecipient")
            ' The second recipient added is listed first, since its last name sorts earlier; the
            ' list does not keep the order of adding.
            Assert.Equal({"Bob Jones", "Ann Smith"}, Listed(screen, "lstRecipients"))

            SelectListed(screen, "lstRecipients", "Ann Smith")
            ' Edit acts on the selected recipient; the fourth answer changes only the last name,
            ' so the other boxes keep the values the dialog loaded.
            Click(screen, "btnEditRecipient")
            SelectListed(screen, "lstRecipients", "Bob Jones")
            Click(screen, "btnDeleteRecipient")

            Assert.Equal({"Ann Smithson"}, Listed(screen, "lstRecipients"))
            ' The last dialog recorded is the delete confirmation that the Yes answer closed.
            Assert.Contains("Delete Recipient", answers.Texts.Last())
            Dim rows = db.Query("SELECT b.PersNameLast, b.TaxId FROM Recipient r JOIN BusinessEntity b ON b.Id = r.RecipientEntityId").Rows
            Assert.Equal(1, rows.Count)
            ' Only the edited recipient is left, and its TaxId still decrypts to the SSN it was
            ' added with, so changing the last name left the stored id alone.
            Assert.Equal("111-22-3333", DataEncryption.Decrypt(rows(0)("TaxId").ToString()))
            ' Two entity rows remain, the payer's and the kept recipient's, so deleting a
            ' recipient also removes its BusinessEntity row.
            Assert.Equal(2, db.Query("SELECT COUNT(*) AS n FROM BusinessEntity").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub PayerWithEmptyNameOrMalformedEmailIsRefusedWithTheValidatorsMessage()
        ' Each FillAndSave is followed by OK, which answers the validator's message box that Save
        ' opens. Because the dialog then stays open, FillAndSave's deferred step cancels it.
        Using db As New TestDatabase(), screen As New ManagePayersAndRecipients(New MdiHostVm()), answers As New Dialogs(
                FillAndSave(False, "txtPayerName", "  ", "txtTaxId", "12-3456789"), DialogResult.OK,
                FillAndSave(False, "txtPayerName", "Acme Supply", "txtTaxId", "12-3456789", "txtEmail", "acme@@example"), DialogResult.OK)
            screen.Show()
            Click(screen, "btnAddPayer")
            Click(screen, "btnAddPayer")

            ' A name of only spaces counts as empty, so the check ignores blanks.
            Assert.Contains(answers.Texts, Function(t) t.Contains("Please enter the payer's name."))
            Assert.Contains(answers.Texts, Function(t) t.Contains("Please enter a valid e-mail address"))
            Assert.Empty(Listed(screen, "lstPayers"))
            ' No entity row was written, so validation refuses before anything reaches the
            ' database.
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM BusinessEntity").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub StateCodeWithoutStateIdOpensStateIdWhereOneIsAdded()
        Using db As New TestDatabase()
            ' Id 0 makes a new payer. Save's result is empty on success, after which payer.Id is
            ' the key the state lookups use.
            Dim payer = New FilerVm(New MdiHostVm(), 0, String.Empty) With {.EntityName1 = "Acme Supply", .TaxId = "12-3456789"}
            Assert.Empty(payer.Save())
            Dim states As New StateCodeVm()
            ' The single answer fills the StateId dialog, adds the entry with btnAdd and closes
            ' with btnClose.
            Using answers As New Dialogs(New Action(Of Form)(Sub(f As Form)
                                                                 Find(Of ComboBox)(f, "cboStateCode").Text = "CA"
                                                                 Find(Of TextBox)(f, "txtStateId").Text = "123-4567-8"
                                                                 Click(f, "btnAdd")
                                                                 Click(f, "btnClose")
                                                             End Sub))
                ' As the form controls do when a state box is left with a code the payer has no id for.
                If states.GetStateByStateCode("ca", payer.Id).Rows.Count = 0 Then
                    Using dialog As New StateId(payer.Id)
                        dialog.ShowDialog()
                    End Using
                End If
                ' The StateId dialog is the only one that opened, so Add raised no message box.
                Assert.Single(answers.Texts)
            End Using
            ' The code was typed as "CA" but is read back with "ca", so the stored row is found
            ' under the lower-case code; Trim drops any padding around the stored id.
            Assert.Equal("123-4567-8", states.GetStateByStateCode("ca", payer.Id).Rows(0)("StateID").ToString().Trim())
        End Using
    End Sub

    <Fact>
    Public Sub FilerDialogTellsTheFormControlsWhetherItSaved()
        Using db As New TestDatabase()
            Dim host As New MdiHostVm()
            Dim payer = New FilerVm(host, 0, String.Empty) With {.EntityName1 = "Acme Supply", .TaxId = "12-3456789",
                .KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Annual_944)}
            Assert.Empty(payer.Save())
            ' A new recipient saved, then a cancelled one, as the form controls open them.
            Using answers As New Dialogs(FillAndSave(False, "txtRecipientNameAlternate", "Widget LLC", "txtTaxId", "98-7654321"), DialogResult.Cancel)
                ' With CheckSave "save" the dialog saves itself. Switched to "return", SaveData
                ' reports the outcome: empty after a save and not empty after a cancel.
                Dim saved As New Filer(host, payer, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save"}
                saved.ShowDialog()
                saved.CheckSave = "return"
                Assert.Empty(saved.SaveData())
                Dim cancelled As New Filer(host, payer, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save"}
                Assert.Equal(DialogResult.Cancel, cancelled.ShowDialog())
                cancelled.CheckSave = "return"
                Assert.NotEmpty(cancelled.SaveData())
            End Using
            ' Only the saved recipient is under the payer; the cancelled dialog added nothing.
            Assert.Equal({"Widget LLC"}, payer.GetRecipients().Select(Function(r) r.FullRecipientName))
            ' The payer saved unchanged from its dialog keeps its kind of payer.
            Using answers As New Dialogs(FillAndSave(False))
                ' The dialog edits a FilerVm freshly loaded by id and is saved without changes.
                Dim edit As New Filer(host, New FilerVm(host, payer.Id, String.Empty), Nothing, Filer.EntityTypeEnum.FFiler)
                Assert.Equal(DialogResult.OK, edit.ShowDialog())
            End Using
            ' The kind of payer read back is unchanged, so saving through the dialog kept the
            ' stored value.
            Assert.Equal("944 (Annual)", New FilerVm(host, payer.Id, String.Empty).KindOfPayer)
            ' The host still lists one payer, so saving an existing payer did not add a second.
            Assert.Equal({"Acme Supply"}, host.Filers.Select(Function(f) f.FullPayerName))
        End Using
    End Sub
End Class
