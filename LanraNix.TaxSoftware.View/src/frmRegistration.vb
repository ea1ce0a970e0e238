' Collects a product key and an optional email, validates them, and then offers online
' registration. On Load, the view model's key check picks one of two panels: the key-entry panel
' (picRegister_0) or the registration prompt (picRegister_1). On the entry panel, KeyPress keeps
' only letters and digits, Leave reformats the key, and Apply checks the email and then the key. A
' successful Apply reveals Next, which switches to the registration panel. Every close path
' follows the same rule: with no accepted key on the entry panel the application ends; otherwise a
' prior-year data check may show RollOverData before the form is disposed.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Friend Class FrmRegistration

    Private ReadOnly _vm As New RegistrationVm
    ''' <summary>
    ''' Supplies the internet-connection check and the registration URL used by cmdYES.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As New MdiHostVm

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        ' The MDI host is shown during construction, before this form's Load handler runs.
        MdiHost.Show()
    End Sub

    Private Sub chkDoNotShow_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDoNotShow.CheckedChanged
        If chkDoNotShow.Checked Then
            chkDoNotShow.Font = New System.Drawing.Font(chkDoNotShow.Font, System.Drawing.FontStyle.Bold)
            chkDoNotShow.ForeColor = System.Drawing.Color.Red 'FF0000
        Else
            chkDoNotShow.Font = New System.Drawing.Font(chkDoNotShow.Font, System.Drawing.FontStyle.Regular)
            chkDoNotShow.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    Private Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click

        Dim strErrMsg As String
        Dim tempLocalString As String
        Dim strProductKey As String
        Dim strEmail As String
        Dim strSoftwareName As String
        Dim strProductAcronym As String = String.Empty

        Dim dicErrors As New Dictionary(Of String, String)


        strErrMsg = "You have entered an invalid Product Key." & System.Environment.NewLine
        strErrMsg = strErrMsg & "Please check your Product Key and re-enter."
        strProductKey = Trim(txtProductKey.Text)
        strEmail = Trim(txtEmail.Text)
        strSoftwareName = _vm.SoftwareName
        ' Maps the software name to the acronym passed to key validation, e.g. "TFP for 2019"
        ' gives "TFP"; any other name leaves the acronym empty.
        Select Case strSoftwareName
            Case "2019 ACA Software by LanraNix"
                strProductAcronym = "ACA"
            Case "TFP for 2019"
                strProductAcronym = "TFP"
            Case "LaserLink for 2019"
                strProductAcronym = "LSL"
        End Select

        ' Email is optional; a blank email leaves dicErrors empty, so the check below passes and
        ' only the key is validated.
        If Trim(strEmail) <> String.Empty Then
            dicErrors = New Validation.RecipientAndFilerValidator().EmailValid(strEmail)
        End If

        ' Any email errors are shown in MessagePresenter, and the key is not checked or saved.
        If dicErrors.Count > 0 Then
            Dim validatemessage = New MessagePresenter(dicErrors)
            validatemessage.ShowDialog()
            Return
        End If

        If _vm.ValidateProductKey(strProductKey, strProductAcronym) Then
            ' On a valid key, the key, name, acronym and email are stored, the info panels are
            ' hidden and the confirmation frame is shown.
            _vm.UpdateProductKey(txtProductKey.Text, strSoftwareName, strProductAcronym, strEmail)
            fraApply.Visible = True
            fraInfo.Visible = False
            lblInfo1.Visible = False
            lblInfo2.Visible = False
            If txtEmail.Text <> "" Then
                lblKeyApply.Text = _vm.EmailAndKey
            ElseIf txtEmail.Text = "" Then
                lblKeyApply.Text = _vm.ProdKeyOnly
            End If
            lblEmailMsg.Visible = False
            ' With the email message hidden, the key label and box move up 30 pixels (164 to 134,
            ' 160 to 130); the failure branch puts them back.
            lblKey.Top = 134
            txtProductKey.Top = 130
            cmdNext.Enabled = True
            cmdNext.Visible = True
            cmdApply.Visible = False
        Else
            tempLocalString = "Invalid Product Key"
            ' The dialog result goes into StringUtil.RetVar and is not read in this handler.
            StringUtil.RetVar = MyMsg.xMsgBox(strErrMsg, tempLocalString, CType(MsgBoxStyle.Question, MyMsg.FlagType), CType(MsgBoxStyle.DefaultButton3, MyMsg.DefaultButton), 0, 0, "", "", "OK", Nothing, 0)
            fraApply.Visible = False
            lblKeyApply.Text = _vm.ProdKeyOnly
            fraInfo.Visible = True
            lblInfo1.Visible = True
            lblInfo2.Visible = True
            ' The key is cleared and Apply is disabled, so the user must type again; KeyPress or
            ' Leave re-enables Apply.
            txtProductKey.Text = ""
            txtProductKey.Focus()
            lblEmailMsg.Visible = True
            lblKey.Top = 164
            txtProductKey.Top = 160
            cmdNext.Enabled = False
            cmdApply.Enabled = False
        End If

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        ' With the entry panel showing and Next disabled (no key accepted), End terminates the
        ' whole application; if neither condition matches, nothing happens.
        If picRegister_0.Visible = True And cmdNext.Enabled = False Then
            End
        ElseIf cmdNext.Enabled = True Then
            Dim newViewmodel = New RolloverDataVm()
            Dim varLastYearData = newViewmodel.CheckLastYearDataImport()
            ' "NoAction" means there is no prior-year data to import; any other returned value is
            ' shown as the path in the RollOverData dialog.
            If varLastYearData <> "NoAction" Then
                Dim openReminderonFirsttime = New RollOverData()
                openReminderonFirsttime.txtPath.Text = varLastYearData
                openReminderonFirsttime.ShowDialog()
            End If
            Me.Dispose()
        End If

    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        picRegister_0.Visible = False
        picRegister_1.Visible = True
        ' Switches to the registration panel and shrinks the form to fit it.
        Me.Text = BaseVm.SoftwareTitle & " Registration"
        Me.Height = 355
    End Sub

    Private Sub cmdYES_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYES.Click
        Try
            ' Without a connection, the form is disposed and NoConnection is shown instead of
            ' starting registration.
            If _currMdiHostVm.HaveInternetConnection() = False Then
                Me.Dispose()
                NoConnection.ShowDialog()
                Return
            End If
            ' Registration is recorded before the browser opens; if Process.Start throws, the
            ' catch shows the URL so the user can register by hand.
            _vm.HasRegistered()
            Process.Start(_currMdiHostVm.RegisterSite)
            Threading.Thread.Sleep(500)
            ' Same prior-year data check as cmdClose_Click, run after the browser is launched.
            Dim viewmodel = New RolloverDataVm()
            Dim varLastYearData = viewmodel.CheckLastYearDataImport()
            If varLastYearData <> "NoAction" Then
                Dim openReminderonFirsttime = New RollOverData()
                openReminderonFirsttime.txtPath.Text = varLastYearData
                openReminderonFirsttime.ShowDialog()
            End If
            Me.Dispose()
        Catch ex As Exception
            MsgBox("Cannot open default browser. Please visit following link to finish the registration." & vbNewLine & _currMdiHostVm.RegisterSite)
        End Try
    End Sub

    Private Sub frmRegistration_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        On Error Resume Next
    End Sub

    Private Sub frmRegistration_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        lblSoftware.Text = String.Format("Thank you for choosing {0}!", _vm.SoftwareName)
        lblRegisterInfo.Text = "Register now to ensure you receive important software updates throughout the tax season."

        ' If a key is already stored, the form opens straight on the registration panel; otherwise
        ' it opens on the entry panel with Apply and Next disabled until the user types.
        If _vm.CheckProductKey() Then
            cmdYES.Enabled = True
            picRegister_0.Visible = False
            picRegister_1.Visible = True
            Me.Text = _vm.SoftwareName & " Registration"
            Me.Height = 360
        Else
            picRegister_0.Visible = True
            picRegister_1.Visible = False
            cmdApply.Enabled = False
            cmdNext.Enabled = False
            cmdNext.Visible = False
            txtEmail.Focus()
            Me.Text = _vm.SoftwareName & " Product Key"
            Me.Height = 410
        End If
    End Sub

    Private Sub frmRegistration_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The incoming Cancel value is saved here and written back at the end, so this handler
        ' never cancels a close itself.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' Mirrors cmdClose_Click: with no accepted key, the application ends; with a key accepted,
        ' the form is hidden first, and the cmdClose_Click call below does the rollover check and
        ' disposal.
        If picRegister_0.Visible = True And cmdNext.Enabled = False Then
            End
        ElseIf picRegister_0.Visible = True And cmdNext.Enabled = True Then
            Me.Hide()
        End If
        cmdClose_Click(eventSender, eventArgs)
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub txtEmail_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEmail.Enter
        ' Selects the whole email on focus, so typing replaces it.
        txtEmail.SelectionStart = 0
        txtEmail.SelectionLength = Len(txtEmail.Text)
    End Sub

    Private Sub txtProductKey_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProductKey.Enter
        ' Spaces are stripped and the limit is set back to 12 for raw typing; Leave raises it to
        ' 14 before applying StringUtil.FormatProductKey.
        txtProductKey.Text = Replace(txtProductKey.Text, " ", "")
        txtProductKey.SelectionStart = 0
        txtProductKey.SelectionLength = Len(txtProductKey.Text)
        txtProductKey.MaxLength = 12
    End Sub

    Private Sub txtProductKey_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) _
        Handles txtProductKey.KeyPress

        ' Each typed character is upper-cased, so typing "k" enters "K".
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        txtProductKey.MaxLength = 12
        KeyAscii = Asc(UCase(Chr(KeyAscii)))
        Dim strTest As String = Chr(KeyAscii)
        ' Backspace (8) passes through; any other character that is not a letter or digit becomes
        ' 0 and is swallowed via Handled.
        Select Case KeyAscii
            Case 8
                'backspace
            Case Else
                If Not ((strTest >= "0" And strTest <= "9") Or (strTest >= "A" And strTest <= "Z") Or
                        (strTest >= "a" And strTest <= "z")) Then KeyAscii = 0
                ' Any key other than backspace enables Apply, including characters that are
                ' rejected.
                cmdApply.Enabled = True
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtProductKey_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProductKey.Leave
        txtProductKey.MaxLength = 14
        txtProductKey.Text = StringUtil.FormatProductKey(txtProductKey.Text.ToString)
        ' Apply is enabled only when the reformatted key is not empty.
        If Len(txtProductKey.Text) > 0 Then cmdApply.Enabled = True
    End Sub
End Class
