Imports System.Net.NetworkInformation

''' <summary>
''' The main window's state and the start and exit steps it asks for: the edition read from the
''' Setting row, the copy's registration and options from the Preparer row.
''' </summary>
Partial Public Class MdiHostVm
    Inherits BaseVm

    ''' <summary>True while the main window is starting up; closing is refused meanwhile.</summary>
    Public Property BInitial As Boolean
    ''' <summary>True when BackupRestore is opened from the exit prompt.</summary>
    Public Property BExit As Boolean
    Public Property BTutorial As Boolean = True
    Public Property TaxSoftware As String
    Public Property DefaultPrinter As String

    Public ReadOnly Property AcaMenuDataText As String = "Companies && Employees"

    Public ReadOnly Property RegisterSite As String
        Get
            Return ConfigurationManager.AppSettings("RegisterSite")
        End Get
    End Property

    Public Sub New()
    End Sub

    ''' <summary>The edition's title from the Setting row, kept in SoftwareTitle; "" when there is none.</summary>
    Public Function GetApplicationSettings() As String
        Dim title = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT SoftwareTitle FROM Setting ORDER BY Id LIMIT 1;")
        If title Is Nothing OrElse IsDBNull(title) OrElse CStr(title).Trim() = "" Then Return String.Empty
        SoftwareTitle = CStr(title).Trim()
        Return SoftwareTitle
    End Function

    ''' <summary>The edition the title names.</summary>
    Public ReadOnly Property SoftwareVersion As ApplicationPermissionEnum
        Get
            If SoftwareTitle.Contains("ACA") Then Return ApplicationPermissionEnum.AcaBasic
            If SoftwareTitle.Contains("LaserLink") Then Return ApplicationPermissionEnum.LaserLinkBasic
            If SoftwareTitle.Contains("TFP") Then Return ApplicationPermissionEnum.TfpBasic
            Return ApplicationPermissionEnum.NotSet
        End Get
    End Property

    ''' <summary>True when the stored product key is one of an XL edition's keys.</summary>
    Public Function CheckXLversion() As Boolean
        Dim n = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT COUNT(*) FROM Preparer INNER JOIN SoftwareProductKey
            ON SoftwareProductKey.CodeNumber = Preparer.ProductKey WHERE SoftwareProductKey.PartnerName LIKE '% XL %';")
        Return CLng(n) > 0
    End Function

    ''' <summary>"True" once the copy is registered, else "False".</summary>
    Public Function CheckRegistration() As String
        Dim registered = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT IsRegistered FROM Preparer ORDER BY Id LIMIT 1;")
        Return If(registered IsNot Nothing AndAlso Not IsDBNull(registered) AndAlso CBool(registered), "True", "False")
    End Function

    ''' <summary>True while the e-file offer has not been answered (OptionToEfile 'NotNow', as the update sets it).</summary>
    Public Function CheckOptionToEfile() As Boolean
        Dim answer = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT OptionToEfile FROM Preparer ORDER BY Id LIMIT 1;")
        Return answer IsNot Nothing AndAlso (IsDBNull(answer) OrElse CStr(answer) = "NotNow")
    End Function

    ''' <summary>Saves the answer to the e-file offer ('No': do not show it again).</summary>
    Public Sub SaveOptionToEfile(ByVal answer As String)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE Preparer SET OptionToEfile = @OptionToEfile;",
                                      New SQLiteParameter() {New SQLiteParameter("@OptionToEfile", answer)})
    End Sub

    ''' <summary>Takes a test site's address out of the program's settings, so a shipped copy uses its own sites.</summary>
    Public Sub DeleteTestSiteConfig()
        Dim config = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        If config.AppSettings.Settings("TestSite") Is Nothing Then Return
        config.AppSettings.Settings.Remove("TestSite")
        config.Save()
    End Sub

    ''' <summary>
    ''' Where next year's edition finds this year's data: the database's folder, saved per user
    ''' under the tax year (read back by RolloverDataVm).
    ''' </summary>
    Public Sub SaveDataPathLocation()
        Directory.CreateDirectory(Path.GetDirectoryName(DataPathLocationFile(SoftwareTaxYear)))
        File.WriteAllText(DataPathLocationFile(SoftwareTaxYear), Path.GetDirectoryName(DatabasePath))
    End Sub

    Public Shared Function DataPathLocationFile(ByVal taxYear As Integer) As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "LanraNix", "DataPath" & taxYear & ".txt")
    End Function

    ''' <summary>The program's working files: the Temp folder beside the database.</summary>
    Public Shared ReadOnly Property TempFolder As String
        Get
            Return Path.Combine(Path.GetDirectoryName(DatabasePath), "Temp")
        End Get
    End Property

    Public Sub CleanUpTempFolder()
        If Not Directory.Exists(TempFolder) Then Return
        For Each f In Directory.GetFiles(TempFolder)
            Try
                File.Delete(f)
            Catch ex As IOException
            End Try
        Next
    End Sub

    Public Sub CompactDb()
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "VACUUM;")
    End Sub

    Public Function HaveInternetConnection() As Boolean
        Return NetworkInterface.GetIsNetworkAvailable()
    End Function
End Class
