Imports System.Data.SQLite

''' <summary>The database made from the shipped script, and the tax ids stored in it.</summary>
Public Class DatabaseTests

    <Fact>
    Public Sub NewDatabaseIsMadeFromTheShippedScriptOnFirstUse()
        ' The checks below require BaseVm.DatabasePath to lie under db.Folder and the new database
        ' to hold no BusinessEntity rows, so the file was made for this test and not reused from
        ' elsewhere.
        Using db As New TestDatabase()
            Assert.True(IO.File.Exists(BaseVm.DatabasePath))
            Assert.StartsWith(db.Folder, BaseVm.DatabasePath)
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM BusinessEntity").Rows(0)("n"))
            ' Every update script succeeds on it, and again when the next version comes.
            MdiHostVm.CurrentVersion = "v1.0.0.0"
            ' Running Update twice with a changed CurrentVersion shows that the scripts can run
            ' again over a database they already updated, and the second run must leave
            ' TitleVersion at the newer value.
            Call New DbUpdateVm().Update()
            MdiHostVm.CurrentVersion = "v1.0.0.1"
            Call New DbUpdateVm().Update()
            Assert.Equal("v1.0.0.1", db.Query("SELECT TitleVersion FROM Setting").Rows(0)(0))
            ' After both runs exactly one Preparer row matches the unregistered condition, and no
            ' view with the probed SQL text remains, so a repeated update neither duplicates the
            ' preparer nor leaves that view behind.
            Assert.Equal(1, db.Query("SELECT COUNT(*) FROM Preparer WHERE ProductKey = '' AND IsRegistered = 0").Rows(0)(0))
            Assert.Equal(0, db.Query("SELECT COUNT(*) FROM sqlite_master WHERE type = 'view' AND sql LIKE '%SELECT 1 AS x%'").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub TaxIdIsStoredEncryptedAndReadsBackEqual()
        Using db As New TestDatabase()
            ' The second array element is Nothing and the array is passed as it is, so the insert
            ' must cope with a null entry in the parameter list.
            Dim p = New SQLiteParameter() {New SQLiteParameter("@TaxId", DataEncryption.Encrypt("123-45-6789")), Nothing}
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "INSERT INTO BusinessEntity (TaxId) VALUES (@TaxId)", p)
            Dim stored = db.Query("SELECT TaxId FROM BusinessEntity").Rows(0)("TaxId").ToString()
            ' The stored text must not contain the plain digits yet must decrypt to the original,
            ' so the value is encrypted on write and the encryption can be reversed.
            Assert.DoesNotContain("6789", stored)
            Assert.Equal("123-45-6789", DataEncryption.Decrypt(stored))
        End Using
    End Sub
End Class
