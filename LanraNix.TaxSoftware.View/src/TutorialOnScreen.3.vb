Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The tutorial's start and buttons: the edition picks the tab control (ACA: TabACAguide, the
''' others: tabTutorial), the steps are filled, and "do not show again" is saved at once.
''' </summary>
Partial Friend Class TutorialOnScreen

    Private Sub TutorialOnScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Vm = New TutorialOnScreenVm
        Dim isAca = BaseVm.SoftwareTitle.Contains("ACA")
        TabACAguide.Visible = isAca
        tabTutorial.Visible = Not isAca
        If isAca Then
            DisplayAca1()
            DisplayAca2()
            DisplayAca3()
            DisplayAca4()
        Else
            DisplaySteps()
        End If
        chkDoNotShow.Checked = Not Vm.CheckTutorial()
    End Sub

    ''' <summary>The visible tab control: the one the edition uses.</summary>
    Private ReadOnly Property Guide As TabControl
        Get
            Return If(TabACAguide.Visible, TabACAguide, tabTutorial)
        End Get
    End Property

    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click
        If Guide.SelectedIndex < Guide.TabCount - 1 Then Guide.SelectedIndex += 1
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub chkDoNotShow_CheckStateChanged(sender As Object, e As EventArgs) Handles chkDoNotShow.CheckStateChanged
        If Vm IsNot Nothing Then Vm.SaveDoNotShow(chkDoNotShow.Checked)
    End Sub

    Private Sub SupportLink_Click(sender As Object, e As EventArgs) Handles lblSupportLink.Click, lblSupportStep1.Click, lblSupportStep2.Click, lblSupportStep3.Click, Label21.Click
        SupportWebSite()
    End Sub

    Private Sub lblEmployee_Click(sender As Object, e As EventArgs) Handles lblEmployee.Click
        HowToCreateForm()
    End Sub

    ''' <summary>Sets a step's text and bolds the first match of each menu or button name in it.</summary>
    Private Shared Sub ShowStep(ByVal rt As RichTextBox, ByVal txt As String, ParamArray boldWords() As String)
        rt.Text = txt
        For Each word In boldWords
            rt.SelectionStart = InStr(rt.Text, word) - 1
            rt.SelectionLength = Len(word)
            rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        Next
        rt.SelectionStart = 0
        rt.SelectionLength = 0
    End Sub

    ''' <summary>The payer, recipient, form and print steps of the LaserLink and TFP editions.</summary>
    Private Sub DisplaySteps()
        ShowStep(msg1_1, "Select Payers & Recipients from the menu bar, then select Manage Payers & Recipients from the drop-down list.", "Payers & Recipients", "Manage Payers & Recipients")
        ShowStep(msg1_2, "Under Payers, click Add.", "Payers", "Add")
        ShowStep(msg1_3, "Enter your payer information then click Save to save your payer information. Click Add again to enter a new Payer.", "Save", "Add")
        ShowStep(msg1_4, "Once you have created all your payers, select which payer for which you need to create recipients from the Payer list.", "Payer ")

        ShowStep(msg2_1, "To enter a recipient, click Add under Recipients of the selected payer.", "Add", "Recipients of the selected payer")
        ShowStep(msg2_2, "Enter your recipient information and click Save to save your recipient information. Click Add again to create another recipient for this payer.", "Save", "Add")
        ShowStep(msg2_3, "Once you're finished adding all recipients, click Close, then select Tax Forms from the menu bar.", "Close", "Tax Forms")

        ShowStep(msg3_1, "Select Tax Forms from the menu bar, then select the form you are filing.", "Tax Forms")
        ShowStep(msg3_2, "Select a Payer from the drop-down menu to auto-populate the payer's information onto the form.", "Payer")
        ShowStep(msg3_3, "Below the heading Recipients (forms not ready to file), click on the name of the recipient for which you are creating a form. The recipient's information will auto-populate in the form.", "Recipients (forms not ready to file)")
        ShowStep(msg3_4, "Enter data into form and click Save.", "Save")
        ShowStep(msg3_5, "Click New to create a new form or X to close the window.", "New", "X")

        ShowStep(msgPrint_1, "Select Print Forms from the menu bar, then select Print Tax Forms.", "Print Forms", "Print Tax Forms")
        ShowStep(msgPrint_2, "Select the payer for which you want to print forms from the Payer drop-down.", "Payer")
        ShowStep(msgPrint_3, "Select the form you want to print from the Tax Form drop-down.", "Tax Form")
        ShowStep(msgPrint_4, "Choose the copies to print, such as Copy A for the IRS or Copy B for the recipient.", "Copy A", "Copy B")
        ShowStep(msgPrint_5, "Make adjustments for margins of pre-printed forms, if necessary, and click Save Alignment to save the alignment setting for that form.", "Save Alignment")
        ShowStep(msgPrint_6, "Select the recipients from the list of recipients available to print, or click Select All to choose the entire list.", "Select All")
        ShowStep(msgPrint_7, "Check Correction to print corrected forms, or Print Void (X) on blank form to void one.", "Correction", "Print Void (X) on blank form")
        ShowStep(msgPrint_8, "Check Print Tax Copy Instructions to print the instructions for the recipient copies.", "Print Tax Copy Instructions")
        ShowStep(msgPrint_9, "Click View to preview the form on-screen, or Print to print.", "View", "Print")
        ShowStep(msgPrint_10, "Print the 1096 or W-3 transmittal with your paper forms when you mail them to the IRS.", "1096", "W-3")
    End Sub
End Class
