Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The payer or recipient editor. Save checks and stores the entry (SaveData); after the dialog
''' has closed, callers set CheckSave to "return" and read SaveData again: an empty list means
''' the entry was saved.
''' </summary>
Public Class Filer
    Public Enum EntityTypeEnum
        FFiler
        F1099Recipient
        Fw2Recipient
    End Enum

    Private ReadOnly _host As MdiHostVm
    Private ReadOnly _filerVm As FilerVm
    Private ReadOnly _recipientVm As RecipientVm
    Private ReadOnly _entityType As EntityTypeEnum
    Private _saveErrors As New List(Of String) From {"Nothing was saved."}

    ''' <summary>"save" while the dialog is open; "return" makes SaveData hand back the last save's messages.</summary>
    Public Property CheckSave As String = "save"
    ''' <summary>Set by a form control that opens the dialog for the entry on its screen.</summary>
    Public Property FormLink As Boolean

    ''' <summary>For a payer, filer is edited (a new one when Nothing); for a recipient, recipient is (a new one of filer when Nothing).</summary>
    Public Sub New(ByVal host As MdiHostVm, ByVal filer As FilerVm, ByVal recipient As RecipientVm, ByVal entityType As EntityTypeEnum)
        InitializeComponent()
        _host = host
        _entityType = entityType
        _filerVm = If(filer, New FilerVm(host, 0, String.Empty))
        If Not IsPayer Then _recipientVm = If(recipient, New RecipientVm(host, _filerVm, 0))
        grpPayer.Visible = IsPayer
        grpRecipient.Visible = Not IsPayer
        Text = If(IsPayer, "Payer", "Recipient of " & _filerVm.FullPayerName)
        cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        cboKindOfPayer.DisplayMember = "Value"
        cboKindOfPayer.ValueMember = "Key"
        cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        cboKindOfEmployer.DisplayMember = "Value"
        cboKindOfEmployer.ValueMember = "Key"
        GetData()
    End Sub

    Private ReadOnly Property IsPayer As Boolean
        Get
            Return _entityType = EntityTypeEnum.FFiler
        End Get
    End Property

    ''' <summary>Shows the payer's or the recipient's values in the boxes.</summary>
    Public Sub GetData()
        Dim address As AddressInfo
        If IsPayer Then
            txtPayerName.Text = _filerVm.EntityName1
            txtPayerName2.Text = _filerVm.EntityName2
            txtContactPerson.Text = _filerVm.ContactPerson
            SelectByText(cboKindOfPayer, _filerVm.KindOfPayer)
            SelectByText(cboKindOfEmployer, _filerVm.KindOfEmployer)
            txtTaxId.Text = _filerVm.TaxId
            rdoSsn.Checked = _filerVm.IsTaxIdSsn
            txtPhone.Text = _filerVm.Phone.Number
            txtEmail.Text = _filerVm.Email
            address = _filerVm.EntityAddress
        Else
            txtRecipientNameFirst.Text = _recipientVm.PersonNameFirst
            txtRecipientNameMiddle.Text = _recipientVm.PersonNameMiddle
            txtRecipientNameLast.Text = _recipientVm.PersonNameLast
            txtRecipientNameSuffix.Text = _recipientVm.PersonNameSuffix
            txtRecipientNameAlternate.Text = _recipientVm.EntityName2
            txtTaxId.Text = _recipientVm.TaxId
            rdoSsn.Checked = _recipientVm.IsTaxIdSsn
            txtPhone.Text = _recipientVm.Phone.Number
            txtEmail.Text = _recipientVm.Email
            address = _recipientVm.EntityAddress
        End If
        rdoEin.Checked = Not rdoSsn.Checked
        txtAddressLine1.Text = address.AddressLine1
        txtAddressLine2.Text = address.AddressLine2
        txtCity.Text = address.City
        txtState.Text = address.StateOrProvince
        txtPostalCode.Text = address.PostalCode
        txtCountryCode.Text = address.CountryCode
    End Sub

    Private Shared Sub SelectByText(ByVal combo As ComboBox, ByVal text As String)
        combo.SelectedIndex = -1
        For i = 0 To combo.Items.Count - 1
            If combo.GetItemText(combo.Items(i)) = text Then combo.SelectedIndex = i
        Next
    End Sub

    Private Function ReadAddress() As AddressInfo
        Return New AddressInfo With {.AddressLine1 = txtAddressLine1.Text, .AddressLine2 = txtAddressLine2.Text, .City = txtCity.Text,
            .StateOrProvince = txtState.Text, .PostalCode = txtPostalCode.Text, .CountryCode = txtCountryCode.Text}
    End Function

    ''' <summary>
    ''' Copies the boxes to the payer or recipient and saves it; the validator's messages are shown
    ''' and returned (empty when saved). With CheckSave "return" it only returns the last save's messages.
    ''' </summary>
    Public Function SaveData() As List(Of String)
        If CheckSave = "return" Then Return _saveErrors
        Dim errors As Dictionary(Of String, String)
        If IsPayer Then
            _filerVm.EntityName1 = txtPayerName.Text
            _filerVm.EntityName2 = txtPayerName2.Text
            _filerVm.ContactPerson = txtContactPerson.Text
            _filerVm.KindOfPayer = cboKindOfPayer.GetItemText(cboKindOfPayer.SelectedItem)
            _filerVm.KindOfEmployer = cboKindOfEmployer.GetItemText(cboKindOfEmployer.SelectedItem)
            _filerVm.TaxId = txtTaxId.Text
            _filerVm.IsTaxIdSsn = rdoSsn.Checked
            _filerVm.Phone.Number = txtPhone.Text
            _filerVm.Email = txtEmail.Text
            _filerVm.EntityAddress = ReadAddress()
            errors = _filerVm.Save()
        Else
            _recipientVm.PersonNameFirst = txtRecipientNameFirst.Text
            _recipientVm.PersonNameMiddle = txtRecipientNameMiddle.Text
            _recipientVm.PersonNameLast = txtRecipientNameLast.Text
            _recipientVm.PersonNameSuffix = txtRecipientNameSuffix.Text
            _recipientVm.EntityName2 = txtRecipientNameAlternate.Text
            _recipientVm.TaxId = txtTaxId.Text
            _recipientVm.IsTaxIdSsn = rdoSsn.Checked
            _recipientVm.Phone.Number = txtPhone.Text
            _recipientVm.Email = txtEmail.Text
            _recipientVm.EntityAddress = ReadAddress()
            errors = _recipientVm.Save()
        End If
        _saveErrors = errors.Values.ToList()
        If errors.Count > 0 Then
            Using presenter As New MessagePresenter(errors)
                presenter.ShowDialog(Me)
            End Using
        End If
        Return _saveErrors
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If SaveData().Count = 0 Then DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub
End Class
