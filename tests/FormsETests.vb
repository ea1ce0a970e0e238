Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The 1098, 1098-E, 1099-A, -C, -CAP, -OID, -Q, -S, -SA, 3921, 3922, 5498-ESA and
''' 5498-SA saved, read back and deleted through their view models, and refused by their validators.
''' </summary>
Public Class FormsETests

    ''' <summary>Each form's view model, and the Get*DataForAll text that sums its forms for the 1096.</summary>
    Private Shared ReadOnly DataForAll As New Dictionary(Of String, Func(Of String, String)) From {
        {"IrsForm1098Vm", Function(m) QueryBuilder.Get1098DataForAll(m)},
        {"IrsForm1098EVm", Function(m) QueryBuilder.Get1098EDataForAll(m)},
        {"IrsForm1099AVm", Function(m) QueryBuilder.Get1099ADataForAll(m)},
        {"IrsForm1099CVm", Function(m) QueryBuilder.Get1099CDataForAll(m)},
        {"IrsForm1099CapVm", Function(m) QueryBuilder.Get1099CapDataForAll(m)},
        {"IrsForm1099OidVm", Function(m) QueryBuilder.Get1099OidDataForAll(m)},
        {"IrsForm1099QVm", Function(m) QueryBuilder.Get1099QDataForAll(m)},
        {"IrsForm1099SVm", Function(m) QueryBuilder.Get1099SDataForAll(m)},
        {"IrsForm1099SaVm", Function(m) QueryBuilder.Get1099SaDataForAll(m)},
        {"IrsForm3921Vm", Function(m) QueryBuilder.Get3921DataForAll(m)},
        {"IrsForm3922Vm", Function(m) QueryBuilder.Get3922DataForAll(m)},
        {"IrsForm5498EsaVm", Function(m) QueryBuilder.Get5498EsaDataForAll(m)},
        {"IrsForm5498SaVm", Function(m) QueryBuilder.Get5498SaDataForAll(m)}}

    ''' <summary>Values that differ from the filled form of Sample (codes, one box of a "check one" group).</summary>
    Private Shared ReadOnly Adjusted As New Dictionary(Of String, Object) From {
        {"IrsForm1098Vm.IsSameAddress", False}, {"IrsForm1099CVm.EventCode", "A"},
        {"IrsForm1099OidVm.State1", "NY"}, {"IrsForm1099OidVm.State2", "NJ"},
        {"IrsForm1099QVm.IsStateProgram", False}, {"IrsForm1099QVm.IsCoverdellEsa", False},
        {"IrsForm1099SaVm.DistributionCode", "1"}, {"IrsForm1099SaVm.IsArcherMsa", False}, {"IrsForm1099SaVm.IsMaMsa", False},
        {"IrsForm5498SaVm.IsArcherMsa", False}, {"IrsForm5498SaVm.IsMaMsa", False}}

    ''' <summary>
    ''' Supplies the Theory with one row per key of DataForAll, so each listed form runs once.
    ''' </summary>
    Public Shared ReadOnly Property Forms As IEnumerable(Of Object())
        Get
            Return DataForAll.Keys.Select(Function(k) New Object() {k})
        End Get
    End Property

    ''' <summary>
    ''' Builds the view model by reflection from the ViewModel namespace plus the given name. It
    ''' passes Nothing to a constructor that takes one argument.
    ''' </summary>
    Friend Shared Function NewVm(ByVal name As String) As RecipientFormVm
        Return CType(Activator.CreateInstance(GetType(RecipientFormVm).Assembly.GetType("LanraNix.TaxSoftware.ViewModel." & name), New Object() {Nothing}), RecipientFormVm)
    End Function

    Friend Shared Function ValidatorOf(ByVal name As String) As RecipientFormValidator
        ' IrsForm1099CVm -> Validator1099C
        Dim validator = "LanraNix.TaxSoftware.ViewModel.Validation.Validator" & name.Substring(7, name.Length - 9)
        Return CType(Activator.CreateInstance(GetType(RecipientFormVm).Assembly.GetType(validator)), RecipientFormValidator)
    End Function

    ''' <summary>A value for every box of the form that its validator takes, as the boxes show it.</summary>
    Friend Shared Function Sample(ByVal name As String) As Dictionary(Of String, Object)
        Dim values As New Dictionary(Of String, Object)
        ' Takes the boxes from a fresh view model. Each box's Column is both the dictionary key
        ' and the indexer name used to set it.
        For Each box In NewVm(name).FormBoxes
            Dim value As Object = Nothing
            ' An entry in Adjusted, keyed as "<view model>.<column>", wins over the default for
            ' the box's kind.
            If Not Adjusted.TryGetValue(name & "." & box.Column, value) Then
                Select Case box.Kind
                    Case RecipientFormVm.BoxKind.Amount : value = "1,234.50"
                    ' A date within the software's tax year, so date-range checks accept it.
                    Case RecipientFormVm.BoxKind.Date : value = "01/15/" & BaseVm.SoftwareTaxYear
                    Case RecipientFormVm.BoxKind.Whole : value = "3"
                    Case RecipientFormVm.BoxKind.Check : value = True
                    Case Else : value = "Text 1"
                End Select
            End If
            values.Add(box.Column, value)
        Next
        Return values
    End Function

    ''' <summary>A payer (id 1) and one recipient; returns the recipient's id.</summary>
    Friend Shared Function AddPayerAndRecipient(ByVal db As TestDatabase) As Integer
        ' Relies on a fresh database, where the payer entity gets id 1, the filer id 1 and the
        ' recipient entity id 2. The fixed ids in the inserts depend on this.
        db.Execute("INSERT INTO BusinessEntity (TaxId, EntityName1, AddressCountryCode) VALUES ('" & DataEncryption.Encrypt("12-3456789") & "', 'Payer Inc', 'US');
                    INSERT INTO Filer (FilerEntityId) VALUES (1);
                    INSERT INTO BusinessEntity (TaxId, PersNameFirst, PersNameLast, AddressCountryCode, AddressCity, AddressStateOrProvince) VALUES ('" & DataEncryption.Encrypt("111-22-3333") & "', 'Ann', 'Adams', 'US', 'Albany', 'NY');
                    INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (1, 2);
                    " & QueryBuilder.CreateTable1098())
        ' The only recipient in a fresh database has id 1.
        Return 1
    End Function

    <Theory, MemberData(NameOf(Forms))>
    Public Sub FormIsSavedReadBackCountedAndDeleted(ByVal name As String)
        Using db As New TestDatabase()
            Dim recipientId = AddPayerAndRecipient(db)
            Dim vm = NewVm(name)
            Dim values = Sample(name)
            For Each v In values
                vm(v.Key) = v.Value
            Next
            vm.AccountNumber = "AC-7"
            vm.RecipientId = recipientId
            Assert.Empty(ValidatorOf(name).Valid(vm))
            Assert.Empty(vm.UpdateTaxData())
            ' The first form saved for the recipient gets TransId "01".
            Assert.Equal("01", vm.TransId)

            Dim back = NewVm(name)
            ' RetrieveTaxData loads the saved row for recipient, payer 1 and TransId "01".
            ' ReadTaxData then copies that row into the view model's properties.
            back.RetrieveTaxData(recipientId, 1, "01")
            back.ReadTaxData()
            Assert.Equal("AC-7", back.AccountNumber)
            Assert.Equal(recipientId, back.RecipientId)
            Assert.Equal("01", back.TransId)
            For Each v In values
                ' The values are compared as objects, so each box must read back in the same type
                ' and text format it was set in (for example "1,234.50").
                Assert.Equal(v.Value, back(v.Key))
            Next
            ' The 1096's text for the form type counts it.
            Dim totals = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, DataForAll(name)("2"), {New SQLiteParameter("@FilerId", 1)}).Tables(0)
            Assert.Equal(1L, CLng(totals.Rows(0)("totalForms")))

            ' Delete clears TransId to "" and removes the row from the table that FormTable gives
            ' for the form type.
            back.Delete()
            Assert.Equal("", back.TransId)
            Assert.Equal(0L, CLng(db.Query("SELECT COUNT(*) AS n FROM " & DataListVm.FormTable(back.FormType)).Rows(0)("n")))
        End Using
    End Sub

    ''' <summary>Each form: a box and a value its validator refuses (in the form of Sample), and the key of the refusal.</summary>
    Public Shared ReadOnly Property Refusals As IEnumerable(Of Object())
        Get
            ' Each row gives the form, the box to change, the value to put in it, and the one
            ' validation key expected.
            Return {
                New Object() {"IrsForm1098Vm", "IsSameAddress", True, "PropertyAddress1"},
                New Object() {"IrsForm1098EVm", "AmtLoanInterest", "", "Amounts"},
                New Object() {"IrsForm1099AVm", "AcquisitionDate", "", "AcquisitionDate"},
                New Object() {"IrsForm1099CVm", "EventCode", "Z", "EventCode"},
                New Object() {"IrsForm1099CapVm", "NumberOfShares", "2.5", "NumberOfShares"},
                New Object() {"IrsForm1099OidVm", "State1", "", "State1"},
                New Object() {"IrsForm1099QVm", "IsStateProgram", True, "IsPrivateProgram"},
                New Object() {"IrsForm1099SVm", "ClosingDate", "13/45/2019", "ClosingDate"},
                New Object() {"IrsForm1099SaVm", "DistributionCode", "9", "DistributionCode"},
                New Object() {"IrsForm3921Vm", "ExerciseDate", "01/01/2000", "ExerciseDate"},
                New Object() {"IrsForm3922Vm", "TransferDate", "01/01/2000", "TransferDate"},
                New Object() {"IrsForm5498EsaVm", "AmtESA", "12.3.4", "AmtESA"},
                New Object() {"IrsForm5498SaVm", "IsArcherMsa", True, "IsHsa"}}
        End Get
    End Property

    <Theory, MemberData(NameOf(Refusals))>
    Public Sub ValidatorRefusesTheBoxItChecks(ByVal name As String, ByVal column As String, ByVal value As Object, ByVal refused As String)
        ' Starts from the valid Sample so that the single changed box is the only thing refused.
        Dim vm = NewVm(name)
        For Each v In Sample(name)
            vm(v.Key) = v.Value
        Next
        vm(column) = value
        ' Exactly one key must come back, the one named in the row.
        Assert.Equal({refused}, ValidatorOf(name).Valid(vm).Keys.ToArray())
    End Sub
End Class
