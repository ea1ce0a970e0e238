''' <summary>
''' W-3 (transmittal of wage and tax statements): one employer's totals of its W-2s for a filing
''' method, with the boxes the employer adds (kind of payer and employer, contact, control number,
''' establishment number, other EIN, third-party sick pay), saved to IrsFormDataW3 (one row a
''' filing method). The employer's contact and kinds are the employer's own: saving writes them to
''' its business entity too, from which the W-3 reads them.
''' Filing methods are DataList's: 0 e-filed W-2s, 1 paper ones, 2 all.
''' </summary>
Public Class IrsFormW3Vm
    Inherits BaseIrsFormVm

    ''' <summary>The employer (Filer) id of the totals read.</summary>
    Public Property Id As Integer
    ''' <summary>The states of the W-2s: Id (0 is "X", every state), StateCode, StateId, StateTax, StateWages, LocalWages, LocalTax.</summary>
    Public Property DtTaxStates As New DataTable()

    Public Property KindOfPayer As String
    Public Property KindOfEmployer As String
    Public Property IsThirdPartySickPay As Boolean
    Public Property ControlNo As String
    Public Property Establishment As String
    Public Property ThirdPartySickPay As String
    Public Property IncomeBySickPay As String
    Public Property OtherEin As String
    Public Property ContactPerson As String
    Public Property PhoneNum As String
    Public Property FaxNum As String
    Public Property Email As String
    Public Property OfficeOnly As String
    Public Property Wages As String
    Public Property FedTax As String
    Public Property SsWages As String
    Public Property SsTax As String
    Public Property MedicareWagesTips As String
    Public Property MedicareTax As String
    Public Property SsTips As String
    Public Property AllocatedTips As String
    Public Property DependentCareBenefits As String
    Public Property NonqualifiedPlans As String
    Public Property DeferredCompensation As String
    Public Property StateCode As String
    Public Property StateWages As String
    Public Property StateIncome As String
    Public Property LocalWages As String
    Public Property LocalIncome As String
    Public Property TotalW2 As String

    ''' <summary>The filing method of the totals read last; the W-3 is saved for it.</summary>
    Private _filingMethod As Integer = 1

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormDataW3"

    Private Shared Function FilingParameters(ByVal filerId As Integer, ByVal filingMethod As Integer) As List(Of SQLiteParameter)
        Dim isEFile As Object = If(filingMethod = 0, 1, If(filingMethod = 1, CObj(0), DBNull.Value))
        Return New List(Of SQLiteParameter) From {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@IsEFile", isEFile),
            New SQLiteParameter("@W3IsEfile", If(filingMethod = 0, 1, 0))}
    End Function

    ''' <summary>
    ''' Fills DtTax with the employer's totals of its W-2s of the filing method (of one state when
    ''' stateCode is given) and its saved W-3 boxes.
    ''' </summary>
    Public Overloads Sub RetrieveTaxData(ByVal filerId As Integer, ByVal notEfileFiling As Integer, ByVal stateCode As String, ByVal stateId As String)
        _filingMethod = notEfileFiling
        Id = filerId
        Dim p = FilingParameters(filerId, notEfileFiling)
        p.Add(New SQLiteParameter("@StateCode", If(stateCode, "").Trim()))
        DtTax = DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetW3TaxData(), p.ToArray()).Tables(0)
    End Sub

    ''' <summary>Fills DtTaxStates: the states of the W-2s, after an "X" row (Id 0) with every state's totals.</summary>
    Public Sub RetrieveTaxStates(ByVal filerId As Integer, ByVal notEfileFiling As Integer)
        Dim states = DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetW3TaxStates(), FilingParameters(filerId, notEfileFiling).ToArray()).Tables(0)
        DtTaxStates = New DataTable()
        DtTaxStates.Columns.Add("Id", GetType(Integer))
        DtTaxStates.Columns.Add("StateCode", GetType(String))
        DtTaxStates.Columns.Add("StateId", GetType(String))
        For Each c In {"StateWages", "StateTax", "LocalWages", "LocalTax"}
            DtTaxStates.Columns.Add(c, GetType(Object))
        Next
        If states.Rows.Count = 0 Then Return
        Dim total = Function(c As String) As Object
                        Dim values = states.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r(c))).Select(Function(r) CDec(r(c))).ToList()
                        Return If(values.Count = 0, DBNull.Value, CObj(values.Sum()))
                    End Function
        DtTaxStates.Rows.Add(0, "X", "", total("StateWages"), total("StateTax"), total("LocalWages"), total("LocalTax"))
        For i = 0 To states.Rows.Count - 1
            Dim r = states.Rows(i)
            DtTaxStates.Rows.Add(i + 1, r("StateCode"), r("StateId"), r("StateWages"), r("StateTax"), r("LocalWages"), r("LocalTax"))
        Next
    End Sub

    ''' <summary>The description of the kind that is checked, as IrsFormDataW3's flag columns hold it.</summary>
    Private Function Flag(ByVal kind As String, ByVal value As [Enum]) As Boolean
        Return kind = EnumUtil.GetEnumDescription(value)
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"FilerId", Id}, {"ControlNo", ControlNo},
            {"is941", Flag(KindOfPayer, KindOfPayerEnum.Regular_941)}, {"isMilitary", Flag(KindOfPayer, KindOfPayerEnum.Military)},
            {"is943", Flag(KindOfPayer, KindOfPayerEnum.Agricultural_943)}, {"is944", Flag(KindOfPayer, KindOfPayerEnum.Annual_944)},
            {"isCT1", Flag(KindOfPayer, KindOfPayerEnum.Railroad_CT1)}, {"isHousehold", Flag(KindOfPayer, KindOfPayerEnum.HouseholdEmployer)},
            {"isMedicare", Flag(KindOfPayer, KindOfPayerEnum.MedicareGovEmp)},
            {"isNoneApply", Flag(KindOfEmployer, KindOfEmployerEnum.NoneApply)}, {"is501c", Flag(KindOfEmployer, KindOfEmployerEnum.NonGovt_501c)},
            {"isNon501c", Flag(KindOfEmployer, KindOfEmployerEnum.StateOrLocal_Non501c)},
            {"isStateLocal", Flag(KindOfEmployer, KindOfEmployerEnum.StateOrLocal_501c)}, {"isFederal", Flag(KindOfEmployer, KindOfEmployerEnum.FederalGovt)},
            {"IsSickPay", IsThirdPartySickPay}, {"W2Num", If(IsNumeric(TotalW2), CObj(CInt(TotalW2)), Nothing)},
            {"Establishment", Establishment}, {"OtherEIN", OtherEin}, {"OfficeOnly", OfficeOnly}, {"EmployerFaxNum", FaxNum},
            {"SumWages", Amount(Wages)}, {"SumFedIncomeTWH", Amount(FedTax)}, {"SumSSWages", Amount(SsWages)}, {"SumSSTWH", Amount(SsTax)},
            {"SumMedicareWagesTips", Amount(MedicareWagesTips)}, {"SumMedicareTWH", Amount(MedicareTax)}, {"SumSSTips", Amount(SsTips)},
            {"SumAllocatedTips", Amount(AllocatedTips)}, {"SumDependentCareBenefits", Amount(DependentCareBenefits)},
            {"SumNonqualifiedPlans", Amount(NonqualifiedPlans)}, {"SumDeferred", Amount(DeferredCompensation)},
            {"ThirdPartySickPay", ThirdPartySickPay}, {"AmtThirdPartyIncomeTax", Amount(IncomeBySickPay)},
            {"StateCode", StateCode}, {"SumStateWages", Amount(StateWages)}, {"SumStateTax", Amount(StateIncome)},
            {"SumLocalWages", Amount(LocalWages)}, {"SumLocalTax", Amount(LocalIncome)}, {"IsEfile", _filingMethod = 0}}
    End Function

    ''' <summary>Saves the W-3 of the employer (Id) for the filing method read last, and the employer's contact and kinds.</summary>
    Public Overrides Function UpdateTaxData() As Dictionary(Of String, String)
        Dim columns = TaxColumns()
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.DeleteW3(), FilingParameters(Id, _filingMethod).ToArray())
        Dim sql = "INSERT INTO " & TableName & " (" & String.Join(", ", columns.Keys) & ") VALUES (" & String.Join(", ", columns.Keys.Select(Function(c) "@" & c)) & ")"
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, sql, columns.Select(Function(c) New SQLiteParameter("@" & c.Key, If(c.Value, DBNull.Value))).ToArray())
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.UpdateW3Employer(), {
            New SQLiteParameter("@FilerId", Id), New SQLiteParameter("@ContactPerson", ContactPerson), New SQLiteParameter("@Phone", PhoneNum),
            New SQLiteParameter("@Fax", FaxNum), New SQLiteParameter("@Email", Email),
            New SQLiteParameter("@KindOfPayer", If(KindOfPayer, "")), New SQLiteParameter("@KindOfEmployer", If(KindOfEmployer, ""))})
        Return New Dictionary(Of String, String)
    End Function
End Class
