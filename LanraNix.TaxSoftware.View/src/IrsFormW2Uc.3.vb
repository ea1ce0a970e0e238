' Loads one W-2's filer (payer) and recipient data from the first rows of the DtFiler and DtTax
' tables on BaseIrsFormVm into the view model and the form's text boxes, decrypting tax ids and
' building display address lines. If the filer has no kind of payer or kind of employer, it opens
' a modal filer screen, then reloads payer data and refreshes the payer fields. The other handlers
' restrict amount boxes to digits, backspace and dots, reformat amounts when focus leaves, set
' BChange on any edit, and clear the tax fields for a new entry.
Imports System.Data.SQLite
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities


Partial Public Class IrsFormw2Uc
    Inherits UserControl

    ''' <summary>
    ''' Only row 0 of each table is read. The tax block also reads filerId from DtFiler row 0, so it
    ''' relies on DtFiler having at least one row.
    ''' </summary>
    Private Sub FillData()

        ' move entity data to active entity since they are equal
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The stored tax id is encrypted; it is decrypted once here and the plain value goes
            ' to both the view model and the EIN box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()

            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined by a single space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            ' filer address
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim strCountry As String
            ' The code check ignores case, so "us" and "US" both count as domestic. A foreign code
            ' puts the GetCountry result between state and postal code, e.g. "Toronto, ON , X,
            ' M5V", while a US address gives "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                strCountry = ""
            End If

            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " +
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + strCountry +
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            ' phone
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            'KindOfPayer
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()

            'KindOfEmployer
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            'assign filer id 
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()

        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and the recipient's EntityName2 both come from the same EntityName2
            ' column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.IsTaxIdSsn = BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString()
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())

            txtRecipientSSN.Text = Vm.CurrRecipientVm.TaxId
            ' Recipient name
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            ' Recipient Phone
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            ' Recipient address
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.EntityAddress = New AddressInfo

            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()

            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Dim strCountry As String
            ' The recipient line differs from the filer line: a foreign country is appended at the
            ' end ("City, State, Postal, Country"), and a US address uses a space before the
            ' postal code.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)

                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " +
                BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + strCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " +
                BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()

            End If

            ' Removes every " ," left by an empty part. For example, a foreign address with no
            ' state, "Toronto, , M5V, X", becomes "Toronto, M5V, X"; the empty part's comma is
            ' dropped along with the space.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' Vm.RecipientId and CurrRecipientVm.Id come from different columns of the same row.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()

            ' auto populate state
            Dim stateInfoList As DataTable
            ' The filer id arrives as a string and is converted implicitly to Integer, so
            ' non-numeric text throws InvalidCastException.
            Dim mFilerId As Integer
            Dim objSState As New StateCodeVm
            mFilerId = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
            ' Looks up the recipient's trimmed state code for this filer; a match supplies the
            ' StateID used below.
            stateInfoList = objSState.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), mFilerId)
            If txtStateCode1.Text = "" AndAlso stateInfoList.Rows.Count > 0 AndAlso
                BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateId1.Text = stateInfoList.Rows(0)("StateID").ToString().Trim()
            End If


            'control number (based on customer requirement)
            ' If Control number exists on the form then don't repopulate the control number, otherwise populate control number.
            If String.IsNullOrEmpty(txtControlNumber.Text) Then
                ' Same keep-if-present rule as the state code, so reloading the recipient does not
                ' replace a control number already on the form.
                txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If


        End If




        ' Both kinds are needed to file a W-2. Either one that is empty or whitespace blocks the
        ' form until the filer record is edited.
        If String.IsNullOrWhiteSpace(Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer) OrElse String.IsNullOrWhiteSpace(Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer) Then


            MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", MsgBoxStyle.Critical, "W-2")
            ' A fresh FilerVm is built from the filer id, so the dialog edits the stored filer
            ' record rather than the copy held in CurrRecipientVm.
            Dim fVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

            Dim filerScreen As New Filer(_currMdiHostVm, fVm, Nothing, Filer.EntityTypeEnum.FFiler)
            With filerScreen

                ' Each combo lists the enum descriptions, shows the "Value" text and stores the
                ' "Key". The lists are bound before GetData runs and before the dialog opens.
                .cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
                .cboKindOfPayer.DisplayMember = "Value"
                .cboKindOfPayer.ValueMember = "Key"
                .cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
                .cboKindOfEmployer.DisplayMember = "Value"
                .cboKindOfEmployer.ValueMember = "Key"
            End With

            filerScreen.GetData()
            filerScreen.StartPosition = FormStartPosition.CenterParent
            ' ShowDialog blocks until the filer screen closes. Forms shown modally are not
            ' disposed on close, which is why Dispose follows.
            filerScreen.ShowDialog(Me)
            filerScreen.Dispose()
            ' Payer data is reloaded whether the dialog was saved or cancelled, and FillPayerData
            ' then pushes it to the screen. If the kinds are still empty, nothing here asks again.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillPayerData()
        End If

    End Sub
    Private Sub IrsFormw2cUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Styling runs before BChange is cleared and before the change handlers are attached, so
        ' recolouring controls does not mark the form dirty.
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()


        ' The displayed form year is the software tax year, not a value read from the loaded
        ' record.
        lblFormYear.Text = BaseVm.SoftwareTaxYear

    End Sub

    Private Sub IrsFormW2UC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, txtWages.KeyPress, txtDependentCareBenefits.KeyPress, txtNonqualifiedPlans.KeyPress, txtFedIncomeTWH.KeyPress, txtSSWages.KeyPress, txtSSTWH.KeyPress, txtMedicareWagesTips.KeyPress, txtMedicareTWH.KeyPress, txtSSTips.KeyPress, txtAllocatedTips.KeyPress, txtAmtA.KeyPress, txtAmtB.KeyPress, txtAmtC.KeyPress, txtAmtD.KeyPress, txtStateWages1.KeyPress, txtStateWages2.KeyPress, txtStateIncomeTax1.KeyPress, txtStateIncomeTax2.KeyPress, txtLocalWages1.KeyPress, txtLocalWages2.KeyPress, txtLocalIncomeTax1.KeyPress, txtLocalIncomeTax2.KeyPress, txtOtherAmt1.KeyPress, txtOtherAmt2.KeyPress, txtOtherAmt3.KeyPress


        ' Only digits, backspace and '.' get through; every other key, including '-' and ',', is
        ' marked handled and dropped. Several dots are not prevented here. Char.IsNumber also
        ' accepts non-ASCII numeric characters.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Clears only the per-return amounts, codes and checkboxes plus Vm.TransId; filer and
    ''' recipient identity fields stay as they are. The void box is also disabled.
    ''' </summary>
    Private Sub ResetTaxData()
        cbIsVoid.Enabled = False
        cbIsVoid.CheckState = CheckState.Unchecked
        txtControlNumber.Text = String.Empty
        txtWages.Text = String.Empty
        txtFedIncomeTWH.Text = String.Empty
        txtSSWages.Text = String.Empty
        txtSSTWH.Text = String.Empty
        txtMedicareWagesTips.Text = String.Empty
        txtMedicareTWH.Text = String.Empty
        txtSSTips.Text = String.Empty
        txtAllocatedTips.Text = String.Empty
        txtVerificationCode.Text = String.Empty
        txtDependentCareBenefits.Text = String.Empty
        txtNonqualifiedPlans.Text = String.Empty
        ' Setting SelectedIndex to 0 needs each code combo to hold at least one item; on an empty
        ' ComboBox it throws ArgumentOutOfRangeException.
        cbbCodeA.SelectedIndex = 0
        txtAmtA.Text = String.Empty
        cbbCodeB.SelectedIndex = 0
        txtAmtB.Text = String.Empty
        cbbCodeC.SelectedIndex = 0
        txtAmtC.Text = String.Empty
        cbbCodeD.SelectedIndex = 0
        txtAmtD.Text = String.Empty
        cbIsStatutoryEmployee.CheckState = CheckState.Unchecked
        cbIsRetirementPlan.CheckState = CheckState.Unchecked
        cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        txtOtherLine1.Text = String.Empty
        txtOtherAmt1.Text = String.Empty
        txtOtherLine2.Text = String.Empty
        txtOtherAmt2.Text = String.Empty
        txtOtherLine3.Text = String.Empty
        txtOtherAmt3.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateWages1.Text = String.Empty
        txtStateWages2.Text = String.Empty
        txtStateIncomeTax1.Text = String.Empty
        txtStateIncomeTax2.Text = String.Empty
        txtLocalWages1.Text = String.Empty
        txtLocalWages2.Text = String.Empty
        txtLocalIncomeTax1.Text = String.Empty
        txtLocalIncomeTax2.Text = String.Empty
        txtLocalityName1.Text = String.Empty
        txtLocalityName2.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            ' Opens the W-2 instruction file through the shell, using a path built from the
            ' application folder, StrFolder and Fw2Instruction. Any failure, such as a missing
            ' file, is shown as a message instead of being thrown.
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath + "\" + CType(Vm, IrsFormW2Vm).StrFolder + "\" + CType(Vm, IrsFormW2Vm).Fw2Instruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-2")
        Finally
            ' The cursor is reset whether or not the file opened.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' These three handlers have no Handles clause and are attached at run time; each only
        ' raises the BChange dirty flag.
        BChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        ' The cast assumes this handler is attached only to TextBox controls.
        Dim tb As TextBox = CType(sender, TextBox)
        Dim textval As String = tb.Text
        ' Setting MaxLength does not trim text already in the box; it only limits what is typed
        ' afterwards.
        tb.MaxLength = 15
        ' Thousands separators are removed before formatting, so "1,234.5" reaches FormatNumber as
        ' "1234.5". This also keeps already-formatted text from being formatted twice.
        textval = Replace(textval, ",", String.Empty)
        tb.Text = ValidationList.FormatNumber(textval, True)
    End Sub

End Class
