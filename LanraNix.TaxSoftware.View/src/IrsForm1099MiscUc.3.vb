' Fills a 1099-MISC entry control from the filer and tax tables held on BaseIrsFormVm, copying
' each column both into the view model's current recipient (and its parent filer) and into the
' matching text box. FillData loads the payer and the recipient together, while FillPayerData
' loads only the payer half. SetNewViewModelByBtn calls FillPayerData once the view model has
' retrieved a payer's data, then clears the recipient and tax fields. Both fill methods read only
' row 0 of each table, and they create any missing RecipientVm, FilerVm, AddressInfo or
' PhoneNumberVm before writing into it.
#Region " Imports "

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

#End Region

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

#Region "Fields"

    ''' <summary>
    ''' Holds the tax year shown on the form; the Load handler sets it from BaseVm.SoftwareTaxYear.
    ''' </summary>
    Public WithEvents lblFormYear As System.Windows.Forms.Label

#End Region
#Region "Methods"
    ''' <summary>
    ''' Fills the payer half from DtFiler and the recipient half from DtTax, each only when its
    ''' table has rows, and in both cases using only row 0.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' Tax ids are stored encrypted in the table, so each one is decrypted before it goes
            ' into the view model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim strCountry As String
            ' A non-US payer gets the country name between the state and the postal code.
            ' "Toronto", "ON", "CA", "M5V" becomes "Toronto, ON, <GetCountry result>, M5V", while
            ' a US payer reads "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & strCountry & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            ' The id is converted through its string form, so an empty or non-numeric filerId
            ' throws here.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CType(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString, Integer)
        End If

        ' Recipient half. Each column is copied into CurrRecipientVm and, for the visible fields,
        ' into the matching text box.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtRecipientTaxId.Text = Vm.CurrRecipientVm.TaxId
            ' The isTaxIdSSN column must hold a value convertible to Boolean; it sets both the
            ' view model flag and the SSN check box.
            Vm.CurrRecipientVm.IsTaxIdSsn = CType(BaseIrsFormVm.DtTax.Rows(0)("isTaxIdSSN"), Boolean)
            chkIsSsnRecipient.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("isTaxIdSSN")), CheckState.Checked, CheckState.Unchecked)
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Dim strCountry As String
            ' For a non-US recipient the country name goes after the postal code, unlike the payer
            ' line, giving "Toronto, ON, M5V, <GetCountry result>". A US recipient gets "City, ST
            ' 12345".
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " &
                                                                 BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " &
                                                                 BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & strCountry
            Else
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " &
                                                                 BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " &
                                                                 BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removes the empty slot left by a blank part. A missing state turns "Toronto, , M5V"
            ' into "Toronto, M5V", and a missing postal code turns "Toronto, ON, , X" into
            ' "Toronto, ON, X".
            txtRecipientAddressCityStateCountryPostalCode.Text = Replace(txtRecipientAddressCityStateCountryPostalCode.Text, " ,", "")
            ' RecipientId goes onto the form view model and into lbId, while the row's own Id goes
            ' onto CurrRecipientVm.
            Vm.RecipientId = CType(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString, Integer)
            lbId.Text = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            Vm.CurrRecipientVm.Id = CType(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString, Integer)
            ' No PhoneNumberVm is created here, unlike for the payer, so CurrRecipientVm.Phone
            ' must already exist when this runs.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString
            ' An account number already typed in is kept; ControlId only fills an empty box.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If

            ' Looks up the recipient's state by its trimmed code for this filer. Because it reads
            ' filerId from DtFiler row 0, this branch expects DtFiler to hold a row too.
            Dim dtState As DataTable = (New StateCodeVm).GetStateByStateCode(
                    BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim, CType(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString, Integer))

            ' State code and id are filled only when the box is empty, the lookup found a row, and
            ' the recipient's country is US, so an entered state is never overwritten.
            If txtStateCode1.Text.Trim = "" AndAlso dtState.Rows.Count > 0 AndAlso
                BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper.Trim = "US" Then

                txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim
                txtStateId1.Text = dtState.Rows(0)("StateID").ToString.Trim
            End If
        End If
    End Sub
    ''' <summary>
    ''' The order matters. RetrievePayerData must refresh the filer data before FillPayerData reads
    ''' it, and the recipient and tax fields are cleared afterwards so nothing from the previous
    ''' payer stays. The payer id is then remembered, the change flag is cleared and the control is
    ''' enabled. The ByRef argument is only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub
    ''' <summary>
    ''' Same payer copying as the first half of FillData, but the city line is built differently. A
    ''' US payer gives "Austin, TX 78701", and a non-US payer gives "Toronto, ON , &lt;GetCountry
    ''' result&gt;, M5V", with a space before the comma.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim strCountry As String
            ' UCase lets a lower-case "us" count as domestic, as in FillData.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = ""
            End If
            ' The fixed space after the state separates it from the postal code when strCountry is
            ' empty.
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " &
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & strCountry &
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            ' As in FillData, a blank or non-numeric filerId makes this conversion throw.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CType(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString, Integer)
        End If
    End Sub

    ''' <summary>
    ''' Applies the shared colour scheme, keeps the timer off with its counter at zero, and clears
    ''' the change flag before SetEventHandlers wires the handlers. It then shows the software tax
    ''' year.
    ''' </summary>
    Private Sub frm1099MISC_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        Timer1.Enabled = False
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = CStr(BaseVm.SoftwareTaxYear)
    End Sub
#End Region
End Class
