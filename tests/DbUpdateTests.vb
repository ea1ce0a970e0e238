''' <summary>The database update at start, as the main window runs it.</summary>
Public Class DbUpdateTests

    <Fact>
    Public Sub DbUpdateBringsADatabaseWithoutTitleVersionToTheCurrentVersion()
        Using db As New TestDatabase()
            Dim host As New MdiHostVm()
            ' Without a TitleVersion setting the host first creates one, as the main window does,
            ' so IsDifferentVersion has a stored value to compare with.
            If Not host.IsExistedVersion() Then host.CreateTitleVersionInSetting()
            Dim v = GetType(DbUpdate).Assembly.GetName().Version
            Dim version = "v" & v.Major & "." & v.Minor & "." & v.Build & "." & v.Revision
            Assert.True(host.IsDifferentVersion(version))

            Dim form As New DbUpdate()
            ' ShowDialog returns once the form hides itself; by then the progress bar must read
            ' 100 and the stored version must match.
            form.ShowDialog()

            Assert.Equal(100, CType(form.Controls("ProgressBar1"), ProgressBar).Value)
            Assert.False(form.Visible)
            Assert.False(host.IsDifferentVersion(version))
        End Using
    End Sub
End Class
