Imports System.Data.SQLite
Imports System.IO

''' <summary>Utilities > Backup/Restore and Import Prior Year Payer &amp; Recipient Data.</summary>
Public Class BackupAndImportTests

    <Fact>
    Public Sub UtilitiesBackupRestoreWritesABackupAndRestoresIt()
        Using db As New TestDatabase(), started As New StartedHost(db)
            ' The backup folder is made inside the test database's own folder, so it starts empty
            ' and the single-file check at the end counts only what this test's backup wrote.
            Dim folder = Directory.CreateDirectory(Path.Combine(db.Folder, "backups")).FullName
            ' Worked after the answering tick, so that the message boxes it opens are answered in turn.
            Dim backUp = Sub(f As Form) f.BeginInvoke(New MethodInvoker(
                Sub()
                    Dim form = CType(f, BackupRestore)
                    form.txtBackupFolder.Text = folder
                    form.cmdBackup.PerformClick()
                    ' A row added between the backup and the restore: if the restore brings the
                    ' database back to the backed-up state, this row is gone and BusinessEntity
                    ' counts 0 at the end.
                    db.Execute("INSERT INTO BusinessEntity (EntityName1) VALUES ('made after the backup')")
                    form.cmdRestore.PerformClick()
                    form.Close()
                End Sub))
            ' The form action is passed first, then one OK for each message box the action's two
            ' clicks open, answered in that order: backup, then restore.
            Using dialogs As New Dialogs(CType(backUp, Action(Of Form)), DialogResult.OK, DialogResult.OK)
                ' The assertions run only after this click returns, when the deferred action has
                ' clicked both buttons and closed the window.
                started.Host.mnuBakRes.PerformClick()
                Assert.Contains("backed up to", dialogs.Texts(1))
                Assert.Contains("restored from", dialogs.Texts(2))
            End Using
            Assert.Single(Directory.GetFiles(folder))
            Assert.Equal(0L, db.Query("SELECT COUNT(*) AS n FROM BusinessEntity").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub BackupAndRestoreReportBadInputAndKeepTheData()
        ' One OK answers each of the two error messages; no form action is given, because the
        ' window is shown with Show here and the test drives it directly.
        Using db As New TestDatabase(), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            Dim notADatabase = Path.Combine(db.Folder, "notes.db")
            ' A file that exists and has a database extension but holds plain text, so the restore
            ' fails on its content and not on a missing path.
            File.WriteAllText(notADatabase, "not a database")
            db.Execute("INSERT INTO BusinessEntity (EntityName1) VALUES ('kept')")
            Dim form = New BackupRestore()
            form.Show()
            ' A folder that was never created, so the backup has nowhere to write.
            form.txtBackupFolder.Text = Path.Combine(db.Folder, "missing")
            form.cmdBackup.PerformClick()
            form.txtRestoreFile.Text = notADatabase
            form.cmdRestore.PerformClick()
            form.Close()

            Assert.Contains("could not be backed up", dialogs.Texts(0))
            Assert.Contains("could not be restored", dialogs.Texts(1))
            ' The row inserted before both failures is still the only one: neither failed step
            ' changed the database.
            Assert.Equal(1L, db.Query("SELECT COUNT(*) AS n FROM BusinessEntity").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub ImportPriorYearBringsLastYearsPayersAndRecipients()
        Using db As New TestDatabase(), started As New StartedHost(db)
            ' The ids are given so that Filer 7 points at payer 1 and its Recipient row at entity
            ' 2 inside the prior database.
            Dim prior = MakePriorYear(db, "INSERT INTO BusinessEntity (Id, EntityName1) VALUES (1, 'Prior Payer'), (2, 'Prior Recipient');
                INSERT INTO Filer (Id, FilerEntityId) VALUES (7, 1); INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (7, 2);")
            Dim path As String = Nothing
            Dim import = Sub(f As Form) f.BeginInvoke(New MethodInvoker(
                Sub()
                    Dim form = CType(f, RollOverData)
                    ' The path is read inside the action, before the import: the window fills it
                    ' from the Setting row that MakePriorYear writes.
                    path = form.txtPath.Text
                    form.cmdImport.PerformClick()
                End Sub))
            Using dialogs As New Dialogs(CType(import, Action(Of Form)), DialogResult.OK)
                started.Host.mnuImportLastYear.PerformClick()
                Assert.Equal(prior, path)
                Assert.Contains("1 payer(s)", dialogs.Texts(1))
            End Using

            Dim imported = db.Query("SELECT p.EntityName1 AS payer, r.EntityName1 AS recipient FROM Recipient
                INNER JOIN Filer ON Filer.Id = Recipient.FilerId INNER JOIN BusinessEntity p ON p.Id = Filer.FilerEntityId
                INNER JOIN BusinessEntity r ON r.Id = Recipient.RecipientEntityId")
            Assert.Equal("Prior Payer", imported.Rows.Cast(Of DataRow)().Single()("payer"))
            Assert.Equal("Prior Recipient", imported.Rows(0)("recipient"))
            ' After the import, the view model's check for last year's data answers NoAction.
            Assert.Equal("NoAction", New RolloverDataVm().CheckLastYearDataImport())
        End Using
    End Sub

    <Fact>
    Public Sub PriorYearImportReportsNothingToImportAndBadInput()
        Using db As New TestDatabase(), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            Dim form = New RollOverData()
            form.Show()
            ' A prior database with the schema and no rows, so the first import has nothing to
            ' bring.
            form.txtPath.Text = MakePriorYear(db, "")
            form.cmdImport.PerformClick()
            form.txtPath.Text = Path.Combine(db.Folder, "missing.db")
            form.cmdImport.PerformClick()
            form.Close()

            Assert.Contains("nothing to import", dialogs.Texts(0))
            Assert.Contains("could not be imported", dialogs.Texts(1))
            ' Neither the empty import nor the one from a missing file added a Filer.
            Assert.Equal(0L, db.Query("SELECT COUNT(*) AS n FROM Filer").Rows(0)("n"))
        End Using
    End Sub

    ''' <summary>Last year's database, made from the shipped schema plus rows, named in this year's Setting row.</summary>
    Private Shared Function MakePriorYear(ByVal db As TestDatabase, ByVal rows As String) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(db.Folder, "2018", "Database")).FullName
        Dim prior = Path.Combine(folder, "TaxSoftware.db")
        Using conn As New SQLiteConnection("Data Source=" & prior)
            conn.Open()
            ' The shipped schema script is read from the test output directory and run with the
            ' given rows appended, in one batch; with rows = "" only the schema is made.
            Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "TaxSoftware.sql")) & rows, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' Adds Setting row 1 only when the table is empty, so the UPDATE that follows has a row to
        ' change.
        db.Execute("INSERT INTO Setting (Id) SELECT 1 WHERE NOT EXISTS (SELECT 1 FROM Setting)")
        ' The folder is stored without the file name; every Setting row gets it.
        db.Execute("UPDATE Setting SET PriorVersion_DirectoryName = '" & folder & "'")
        Return prior
    End Function
End Class
