Imports System.Reflection

''' <summary>
''' The main window started as Program.Main starts it (the My.Forms default instance), on a
''' database that stands as after a registration: the shipped edition's Setting row and a Preparer
''' row marked registered (no product key). The start's own dialogs are answered by Dialogs.
''' </summary>
Friend Class StartedHost
    Implements IDisposable

    Public Const Title As String = "LaserLink for 2019"
    Public ReadOnly Host As MdiHost
    Public ReadOnly StartDialogs As List(Of String)

    Public Sub New(ByVal db As TestDatabase, ParamArray startAnswers() As Object)
        db.Execute("INSERT INTO Setting (Id, SoftwareTitle) SELECT 1, '" & Title & "' WHERE NOT EXISTS (SELECT 1 FROM Setting);
                    INSERT INTO Preparer (ProductKey) SELECT '' WHERE NOT EXISTS (SELECT 1 FROM Preparer);
                    UPDATE Preparer SET IsRegistered = 1, hasTutorials = 0;")
        Using dialogs As New Dialogs(startAnswers)
            Host = Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
            Host.Show()
            StartDialogs = dialogs.Texts
        End Using
    End Sub

    ''' <summary>Closes the window and lets go of its single-copy mutex, which the program keeps until it ends.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim mutex = CType(GetType(MdiHost).GetField("_objMutex", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Host), Threading.Mutex)
        If mutex IsNot Nothing Then
            mutex.ReleaseMutex()
            mutex.Close()
        End If
        Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost = Nothing
    End Sub
End Class
