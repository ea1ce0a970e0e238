''' <summary>The main window's start and exit.</summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithTheEditionsTitleMenusAndIcons()
        Using db As New TestDatabase(), started As New StartedHost(db)
            Dim host = started.Host
            Assert.Equal(StartedHost.Title, host.Text)
            Assert.NotNull(host.BackgroundImage)
            ' The edition hides the calculator and shows the 1099-MISC entry, while the 1095-B
            ' entry stays available with a tooltip saying it cannot be e-filed.
            Assert.False(host.FTECalculator.Available)
            Assert.True(host.mnu1099misc.Available)
            Assert.Contains("can't be e-filed", host.mnu1095B.ToolTipText)
            Assert.Equal(StartedHost.Title & " User Guide", host.mnuUserGuide.Text)
            Assert.True(host.mnuFile.Enabled)
            Assert.False(host.CurrMdiHostVm.BInitial)
            ' The shipped database had no TitleVersion: it is updated to this version on the way.
            Assert.StartsWith("Check Data Files", started.StartDialogs(0))
            ' Registered, with no prior year to import: only the e-file offer follows.
            Assert.StartsWith("E-file Your Forms", started.StartDialogs.Last())
            ' Exactly two dialogs open at start: the data file check and the e-file offer.
            Assert.Equal(2, started.StartDialogs.Count)
            ' TitleVersion is stored as "v" followed by the full version string of the assembly
            ' holding MdiHost.
            Assert.Equal("v" & GetType(MdiHost).Assembly.GetName().Version.ToString(), db.Query("SELECT TitleVersion FROM Setting").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAboutABackupYesOpensBackupRestore()
        Using db As New TestDatabase(), started As New StartedHost(db)
            ' Yes to the backup question opens Backup/Restore, which Cancel closes; the window is
            ' disposed either way.
            Using dialogs As New Dialogs(DialogResult.Yes, DialogResult.Cancel)
                started.Host.mnuExit.PerformClick()
                Assert.Contains("back up your data now?", dialogs.Texts(0))
                Assert.StartsWith("Backup/Restore Database", dialogs.Texts(1))
            End Using
            Assert.True(started.Host.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoCompactsTheDatabaseAndCloses()
        Using db As New TestDatabase(), started As New StartedHost(db)
            ' Writing 2000 rows of 500-byte blobs and then dropping them leaves free pages, so
            ' freelist_count is above zero. After exiting with No, a count of 0 shows the file was
            ' compacted.
            db.Execute("CREATE TABLE Scrap AS WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) SELECT i, zeroblob(500) AS b FROM n; DROP TABLE Scrap;")
            Assert.NotEqual(0L, db.Query("PRAGMA freelist_count").Rows(0)(0))
            Using dialogs As New Dialogs(DialogResult.No)
                started.Host.mnuExit.PerformClick()
                Assert.Single(dialogs.Texts)
            End Using
            Assert.True(started.Host.IsDisposed)
            Assert.Equal(0L, db.Query("PRAGMA freelist_count").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub EfileOfferAnsweredDoNotShowAgainIsNotMadeAgain()
        Dim doNotShow = Sub(f As Form)
                            ' Ticks the do-not-show box, then presses OK so the choice is saved.
                            CType(f, OptionToEfile).chkDoNotShow.Checked = True
                            CType(f, OptionToEfile).cmdOK.PerformClick()
                        End Sub
        Using db As New TestDatabase()
            ' OK answers the data file check, and doNotShow answers the e-file offer that follows
            ' it.
            Using started As New StartedHost(db, DialogResult.OK, CType(doNotShow, Action(Of Form)))
                Assert.StartsWith("E-file Your Forms", started.StartDialogs(1))
            End Using
            ' A second start on the same database omits the offer, so the choice was kept in the
            ' database.
            Using started As New StartedHost(db)
                Assert.DoesNotContain(started.StartDialogs, Function(t) t.StartsWith("E-file Your Forms"))
            End Using
        End Using
    End Sub
End Class
