' A WinForms user control for editing one 1098-T record, whose text boxes and check boxes hold the
' payer, recipient, amounts and flags. SetNewViewModel loads payer and recipient data into the
' shared Vm for the given ids, fills the controls and enables the control. Save copies the
' controls into Vm, checks that a recipient is present, validates and then updates. Delete clears
' the record and the fields and disables the control. BChange is cleared after loading, after
' deleting and after a successful save, and Changes reports it.
Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtQualifiledReceived As System.Windows.Forms.TextBox
    Public WithEvents txtAdjustCsholarships As System.Windows.Forms.TextBox
    Public WithEvents txtInsrefund As System.Windows.Forms.TextBox
    Public WithEvents chkIsSsnRecipient As System.Windows.Forms.CheckBox
    Public WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Public WithEvents txtScholarships As System.Windows.Forms.TextBox
    Public WithEvents txtAdjustmentsYear As System.Windows.Forms.TextBox
    Public WithEvents chkBegininJanuary As System.Windows.Forms.CheckBox
    Public WithEvents chkGraduate As System.Windows.Forms.CheckBox
    Public WithEvents chkHalfTime As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents txtFilerName As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Public WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Public WithEvents lblSSNMessage As System.Windows.Forms.Label
    Public WithEvents txtRecipientAddressCityStateZip As System.Windows.Forms.TextBox
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblEfileMsg As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label

    Public BChange As Boolean = False
    ''' <summary>
    ''' Built once when the control is constructed, using _currentRecipientVm as it stands at that
    ''' moment; later loads call methods on this same instance rather than replacing it.
    ''' </summary>
    Public Vm As New ViewModel.IrsForm1098Tvm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As ViewModel.MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As ViewModel.MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    'METHOD TO FORMAT NUMBERS AS A STRING IN A DESIRED FORMAT, WHICH ACCEPTS THE NUMBER AS A STRING AND THE FORMAT. 
    Public Function FormatStringToFormattedNumberString(numberToFormat As String, stringFormat As String) As String
        Dim theNumber As Decimal
        Dim formattedNumberString As String

        ' TryParse uses the current culture, so in en-US "1234.5" with format "N2" becomes
        ' "1,234.50". Text that does not parse, such as "abc", is returned unchanged.
        If Decimal.TryParse(numberToFormat, theNumber) Then
            formattedNumberString = theNumber.ToString(stringFormat)
        Else
            formattedNumberString = numberToFormat
        End If

        Return formattedNumberString

    End Function

    Public Sub Delete()
        ' The record is deleted through Vm before the fields are cleared, and the control stays
        ' disabled until SetNewViewModel enables it again.
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        Changes = If(BChange, True, False)
    End Function

    ''' <summary>
    ''' Returns True when the trimmed, comma-free amount formats to "0" or "0.00", or when Val gives
    ''' a positive number. Null, empty and negative input such as "-5" give False. Val stops at the
    ''' first comma, so "1,000" counts as 1, which is still positive.
    ''' </summary>
    Public Function CheckAmtZero(num As String) As Boolean
        If String.IsNullOrEmpty(num) Then
            Return False
        Else
            If ViewModel.Validation.ValidationList.FormatNumber(num.Trim.Replace(",", String.Empty), True).ToString = "0" Or
                ViewModel.Validation.ValidationList.FormatNumber(num.Trim.Replace(",", String.Empty), True).ToString = "0.00" Then
                Return True
            ElseIf Val(num) > 0 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    Public Function Save() As Dictionary(Of String, String)
        Dim errorDict As Dictionary(Of String, String)

        ' The copy runs before the recipient check, so Vm mirrors the controls even when the save
        ' is refused.
        CopyViewToVm()

        ' Refused only when the last name and the city/state/zip are both blank. Callers receive
        ' Nothing here, which differs from an empty error dictionary.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1098-T")
            Return Nothing
        End If

        Dim validator As New ViewModel.Validation.Validator1098T
        errorDict = validator.Valid(Vm)
        If errorDict.Count > 0 Then
            ' On validation errors nothing is updated and BChange keeps its value.
            Return errorDict
        Else
            If Not errorDict.Count > 0 Then
                ' The dictionary returned by UpdateTaxData becomes the result, and BChange is
                ' cleared whatever that dictionary contains.
                errorDict = Vm.UpdateTaxData()
                BChange = False
            End If
            Return errorDict
        End If
    End Function

    Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' The payer is loaded first, and the filer id is also passed with the recipient.
        ' ResetTaxData runs before FillData, so the tax fields start cleared for the newly loaded
        ' record.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        ' Kept so that CopyViewToVm can stamp the filer id onto Vm at save time; before any load
        ' it holds the field's initial value.
        _payerId = filer
        FillData()
        BChange = False
        Enabled = True
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId

        Vm.IsCorrected = chkIsCorrected.Checked
        ' Only the account number is upper-cased. The amounts below go to Vm as raw text, with any
        ' commas still in place.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper
        Vm.AmtQualifiledReceived = txtQualifiledReceived.Text
        Vm.AmtAdjustmentsYear = txtAdjustmentsYear.Text
        Vm.AmtScholarships = txtScholarships.Text
        Vm.AmtInsrefund = txtInsrefund.Text
        Vm.AmtAdjustCsholarships = txtAdjustCsholarships.Text

        ' The flags are stored as the strings "True" or "False" produced by CStr, not as Booleans.
        Vm.IsVoid = CStr(chkIsVoid.Checked)
        Vm.IsGraduate = CStr(chkGraduate.Checked)
        Vm.IsBegininJanuary = CStr(chkBegininJanuary.Checked)
        Vm.IsHalfTime = CStr(chkHalfTime.Checked)
        Vm.IsSolicitedTin = CStr(chkIsSsnRecipient.Checked)

    End Sub

End Class
