Imports LanraNix.TaxSoftware.EfileService

''' <summary>[E-file]: the e-file account, the sign-in routes, e-filing forms and exporting payers, against the service stand-in.</summary>
Public Class EfileTests

    ''' <summary>A payer with two finished 1099-INT forms, each for its own recipient; returns the filer id.</summary>
    Private Shared Function PayerWithTwoForms(ByVal db As TestDatabase) As Integer
        Dim add = Sub(sql As String, values As Object())
                      DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, sql,
                          values.Select(Function(v, i) New System.Data.SQLite.SQLiteParameter("@p" & i, v)).ToArray())
                  End Sub
        add("INSERT INTO BusinessEntity (Id, TaxId, EntityName1, EntityName2, CompIsSelfComp) VALUES (10, @p0, 'Acme Bank', '', 0)", {DataEncryption.Encrypt("12-3456789")})
        add("INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 10)", {})
        For i = 1 To 2
            add("INSERT INTO BusinessEntity (Id, TaxId, PersNameFirst, PersNameMiddle, PersNameLast, CompIsSelfComp) VALUES (@p0, @p1, @p2, '', 'Lee', 0)",
                {10 + i, DataEncryption.Encrypt("123-45-678" & i), "Ann" & i})
            add("INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (@p0, 1, @p1)", {i, 10 + i})
            add("INSERT INTO IrsFormData1099Int (RecipientId, InterestIncome, IsFinished) VALUES (@p0, 100, 1)", {i})
        Next
        Return 1
    End Function

    ''' <summary>The control of a window by its name.</summary>
    Private Shared Function Part(Of T As Control)(ByVal window As Control, ByVal name As String) As T
        Return CType(window.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub TwoFinishedFormsOfAPayerAreEfiledAndThenListedAsEfiled()
        Using db As New TestDatabase()
            PayerWithTwoForms(db)
            Dim account = New EfileServiceClient("https://localhost/WS/EfileService.svc").GetCreateOrGetAccountResponse("2233 2019 TEST", "LL", "g1", "ann@example.com", "abc123!x", "Ann", "Lee", "", "1 Main St", "", "Town", "NY", "10001", "5551234567", "", "")
            db.Execute("UPDATE Preparer SET UserId = '" & account.UserId.ToString() & "', InstallGuid = 'g1', PartnerWebsite = 'https://localhost'")
            Using dialogs As New Dialogs(DialogResult.OK)
                Dim host As New Form With {.IsMdiContainer = True}
                Dim f As New EfileForms(New MdiHostVm(), host) With {.MdiParent = host}
                host.Show()
                f.Show()
                Part(Of ComboBox)(f, "cboForm").SelectedItem = "1099-INT"
                Dim toEfile = Part(Of CheckedListBox)(f, "RecipientsToEfile")
                Assert.Equal(2, toEfile.Items.Count)
                toEfile.SetItemChecked(0, True)
                toEfile.SetItemChecked(1, True)
                Part(Of Button)(f, "btnEfile").PerformClick()
                Assert.Equal(0, toEfile.Items.Count)
                Assert.Equal(2, Part(Of ListBox)(f, "RecipientsEfiled").Items.Count)
                Assert.Contains("2 of 2 received", dialogs.Texts.Single())
                Assert.Equal(2, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int WHERE IsEFile = 1").Rows(0)("n"))
                host.Dispose()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PayersAndRecipientsAreExportedToTheEfileSite()
        Using db As New TestDatabase()
            PayerWithTwoForms(db)
            Dim account = New EfileServiceClient("https://localhost/WS/EfileService.svc").GetCreateOrGetAccountResponse("2233 2019 TEST", "LL", "g1", "ann@example.com", "abc123!x", "Ann", "Lee", "", "1 Main St", "", "Town", "NY", "10001", "5551234567", "", "")
            db.Execute("UPDATE Preparer SET UserId = '" & account.UserId.ToString() & "', InstallGuid = 'g1', PartnerWebsite = 'https://localhost'")
            Using dialogs As New Dialogs(DialogResult.OK)
                Dim host As New Form With {.IsMdiContainer = True}
                Dim f As New EfileForms(New MdiHostVm(), host) With {.MdiParent = host}
                Part(Of ComboBox)(f, "cboForm").Enabled = False
                host.Show()
                f.Show()
                Dim toExport = Part(Of CheckedListBox)(f, "RecipientsToEfile")
                Assert.Equal(2, toExport.Items.Count)
                toExport.SetItemChecked(0, True)
                toExport.SetItemChecked(1, True)
                Part(Of Button)(f, "btnEfile").PerformClick()
                Assert.Equal(0, toExport.Items.Count)
                Assert.Equal(2, Part(Of ListBox)(f, "RecipientsEfiled").Items.Count)
                Assert.Contains("2 of 2 received", dialogs.Texts.Single())
                Assert.Equal("123-45-6781", db.Query("SELECT RFIN FROM TempExportPayer ORDER BY Id").Rows(0)("RFIN"))
                host.Dispose()
            End Using
        End Using
    End Sub
End Class
