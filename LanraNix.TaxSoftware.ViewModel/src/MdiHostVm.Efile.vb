''' <summary>
''' The main window's e-file members: where the e-file site and its service are (the program's
''' settings), the prices shown when an account is made, and the Preparer row's e-file columns.
''' </summary>
Partial Public Class MdiHostVm

    ''' <summary>Path of the e-file service on the e-file site (setting EfileWebservice).</summary>
    Public ReadOnly Property Webservice As String
        Get
            Return If(ConfigurationManager.AppSettings("EfileWebservice"), "")
        End Get
    End Property

    ''' <summary>Price of one e-filed form after the free filings (setting EfilePrice).</summary>
    Public ReadOnly Property EfilePrice As String
        Get
            Return If(ConfigurationManager.AppSettings("EfilePrice"), "")
        End Get
    End Property

    ''' <summary>Price of one e-filed ACA form after the free filings (setting EfileAcaPrice).</summary>
    Public ReadOnly Property EfileAcaPrice As String
        Get
            Return If(ConfigurationManager.AppSettings("EfileAcaPrice"), "")
        End Get
    End Property

    ''' <summary>
    ''' The e-file site ("https://host") a product key files through: the setting EFile1Site. With no
    ''' product key or no such setting it is "", and the site of the key's partner is used instead.
    ''' </summary>
    Public Function GetEFile1Site(ByVal productKey As String) As String
        If String.IsNullOrEmpty(productKey) Then Return ""
        Return If(ConfigurationManager.AppSettings("EFile1Site"), "").TrimEnd("/"c)
    End Function

    ''' <summary>
    ''' Stores in Preparer.PartnerWebsite the e-file site of the preparer's product key: the EFile1Site
    ''' setting, or else the key's partner site from SoftwareProductKey.
    ''' </summary>
    Public Sub UpdatePartnerSite()
        Dim productKey = Convert.ToString(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT ProductKey FROM Preparer ORDER BY Id LIMIT 1"))
        Dim site = GetEFile1Site(productKey)
        If site = "" Then
            Dim partnerSite = Convert.ToString(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString,
                "SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @ProductKey",
                New SQLiteParameter() {New SQLiteParameter("@ProductKey", productKey)}))
            If partnerSite <> "" Then site = "https://" & partnerSite
        End If
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE Preparer SET PartnerWebsite = @Site",
                                      New SQLiteParameter() {New SQLiteParameter("@Site", site)})
    End Sub

    ''' <summary>
    ''' After a sign-in: makes sure the local tables that record what was e-filed and exported
    ''' (TempEfileList, TempExportPayer) exist.
    ''' </summary>
    Public Sub CheckEfileInfoExist()
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateTempEfileList())
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateExportPayer())
    End Sub
End Class
