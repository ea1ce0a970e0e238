''' <summary>The tutorial's "do not show again" box, saved in the preparer row CheckTutorial reads.</summary>
Partial Public Class TutorialOnScreenVm

    Public Sub SaveDoNotShow(ByVal doNotShow As Boolean)
        Dim p = New SQLiteParameter() {New SQLiteParameter("@hasTutorials", Not doNotShow)}
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE Preparer SET hasTutorials = @hasTutorials WHERE Id = (SELECT Id FROM Preparer ORDER BY Id LIMIT 1);", p)
    End Sub
End Class
