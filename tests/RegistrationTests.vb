''' <summary>The licence check at start, on an unregistered copy as shipped (no product key).</summary>
Public Class RegistrationTests

    <Fact>
    Public Sub UnregisteredCopyAsksForAKeyRefusesAWrongOneAndEndsWhenClosedWithoutOne()
        Using program As New ProgramProcess("INSERT INTO Setting (Id, SoftwareTitle) SELECT 1, 'LaserLink for 2019' WHERE NOT EXISTS (SELECT 1 FROM Setting);
                                             INSERT INTO Preparer (ProductKey) SELECT '' WHERE NOT EXISTS (SELECT 1 FROM Preparer);")
            program.Start()
            Dim registration = program.WaitForWindow("LaserLink for 2019 Product Key")
            ' The e-mail box has the focus: Tab to the key, type a wrong one, Tab to OK and press it.
            ProgramProcess.Xdotool("key Tab")
            ProgramProcess.Xdotool("type ABCD1234WXYZ")
            ProgramProcess.Xdotool("key Tab space")
            program.WaitForWindow("Invalid Product Key")
            ProgramProcess.Xdotool("key Return")
            Assert.False(program.Process.HasExited)

            ProgramProcess.CloseWindow(registration)
            Assert.True(program.Process.WaitForExit(30000), "the program goes on without a product key")
            Dim preparer = DbUtils.ExecuteSqLiteDataset("Data Source=" & program.DatabaseFile, "SELECT ProductKey, IsRegistered FROM Preparer").Tables(0).Rows(0)
            Assert.Equal("", preparer("ProductKey"))
            Assert.False(Not IsDBNull(preparer("IsRegistered")) AndAlso CBool(preparer("IsRegistered")))
        End Using
    End Sub
End Class
