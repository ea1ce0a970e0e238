' Runs a tabbed tutorial dialog: it fills the ACA guide's rich text boxes with step instructions
' and bolds the on-screen names each step mentions, opens the support site or help resources when
' a link label is clicked, and shows or hides the Next button as tabs change. Link targets are
' strings read from Vm. Whether the ACA or the general resource opens depends on whether
' BaseVm.SoftwareTitle contains "ACA". Each DisplayAca routine sets Text first and only then finds
' phrases in it with InStr, so the wording and the bolded phrases must be edited together. Vm must
' be assigned before any link label is clicked.
Option Strict Off
Option Explicit On

Imports LanraNix.TaxSoftware.ViewModel
Imports System.Windows.Forms
Partial Friend Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rich text boxes for the general tutorial steps, named by tab and step. WithEvents is what
    ''' lets the Handles clauses below attach their Click handlers.
    ''' </summary>
    Public WithEvents msg1_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_5 As System.Windows.Forms.RichTextBox
    Public WithEvents TabACAguide As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Boxes for the ACA guide, filled by DisplayAca1 to DisplayAca4 and named by guide tab and
    ''' step. The fourth group holds steps 1, 2, 3, 5, 6 and 7, matching txt1 to txt3 and txt5 to
    ''' txt7 in DisplayAca4.
    ''' </summary>
    Public WithEvents msgACA1_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA1_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA1_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA1_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA2_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA2_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA2_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA3_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA3_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA3_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA3_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA3_5 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_5 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_6 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_7 As System.Windows.Forms.RichTextBox
    Public WithEvents msgACA4_3 As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Supplies the support, video and create-form paths that the link handlers pass to
    ''' Process.Start.
    ''' </summary>
    Private WithEvents Vm As TutorialOnScreenVm

    ''' <summary>
    ''' Each support label runs the same SupportWebSite call, so the destination only needs changing
    ''' in one place.
    ''' </summary>
    Private Sub lblSupportStep4_Click(eventSender As Object, eventArgs As EventArgs) Handles lblSupportStep4.Click
        SupportWebSite()
    End Sub

    Private Sub lblVideo_Click(eventSender As Object, eventArgs As EventArgs) Handles lblVideo.Click
        HowToUse()
    End Sub

    ''' <summary>
    ''' Each of these Click handlers moves the selection start back to the beginning of its box's
    ''' text.
    ''' </summary>
    Private Sub msg1_1_Click(eventSender As Object, eventArgs As EventArgs) Handles msg1_1.Click
        msg1_1.SelectionStart = 0
    End Sub

    Private Sub msg1_2_Click(eventSender As Object, eventArgs As EventArgs) Handles msg1_2.Click
        msg1_2.SelectionStart = 0
    End Sub

    Private Sub msg1_3_Click(eventSender As Object, eventArgs As EventArgs) Handles msg1_3.Click
        msg1_3.SelectionStart = 0
    End Sub

    Private Sub msg1_4_Click(eventSender As Object, eventArgs As EventArgs) Handles msg1_4.Click
        msg1_4.SelectionStart = 0
    End Sub

    Private Sub msg2_1_Click(eventSender As Object, eventArgs As EventArgs) Handles msg2_1.Click
        msg2_1.SelectionStart = 0
    End Sub

    Private Sub msg2_2_Click(eventSender As Object, eventArgs As EventArgs) Handles msg2_2.Click
        msg2_2.SelectionStart = 0
    End Sub

    Private Sub msg2_3_Click(eventSender As Object, eventArgs As EventArgs) Handles msg2_3.Click
        msg2_3.SelectionStart = 0
    End Sub

    Private Sub msg3_1_Click(eventSender As Object, eventArgs As EventArgs) Handles msg3_1.Click
        msg3_1.SelectionStart = 0
    End Sub

    Private Sub msg3_2_Click(eventSender As Object, eventArgs As EventArgs) Handles msg3_2.Click
        msg3_2.SelectionStart = 0
    End Sub

    Private Sub msg3_3_Click(eventSender As Object, eventArgs As EventArgs) Handles msg3_3.Click
        msg3_3.SelectionStart = 0
    End Sub

    Private Sub msg3_4_Click(eventSender As Object, eventArgs As EventArgs) Handles msg3_4.Click
        msg3_4.SelectionStart = 0
    End Sub

    Private Sub msg3_5_Click(eventSender As Object, eventArgs As EventArgs) Handles msg3_5.Click
        msg3_5.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' The print-step boxes use the same click handling as the step boxes above.
    ''' </summary>
    Private Sub msgPrint_1_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_1.Click
        msgPrint_1.SelectionStart = 0
    End Sub

    Private Sub msgPrint_10_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_10.Click
        msgPrint_10.SelectionStart = 0
    End Sub

    Private Sub msgPrint_2_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_2.Click
        msgPrint_2.SelectionStart = 0
    End Sub

    Private Sub msgPrint_3_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_3.Click
        msgPrint_3.SelectionStart = 0
    End Sub

    Private Sub msgPrint_4_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_4.Click
        msgPrint_4.SelectionStart = 0
    End Sub

    Private Sub msgPrint_5_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_5.Click
        msgPrint_5.SelectionStart = 0
    End Sub

    Private Sub msgPrint_6_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_6.Click
        msgPrint_6.SelectionStart = 0
    End Sub

    Private Sub msgPrint_7_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_7.Click
        msgPrint_7.SelectionStart = 0
    End Sub

    Private Sub msgPrint_8_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_8.Click
        msgPrint_8.SelectionStart = 0
    End Sub

    Private Sub msgPrint_9_Click(eventSender As Object, eventArgs As EventArgs) Handles msgPrint_9.Click
        msgPrint_9.SelectionStart = 0
    End Sub

    Private Sub tabTutorial_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles tabTutorial.SelectedIndexChanged


        ' A Static local is initialised once, on the first tab change, and then keeps its value
        ' across calls.
        Static PrevTabIndex As Integer = tabTutorial.SelectedIndex

        ' Index 4 is the fifth tab, counting from zero. cmdNext is hidden there and shown on every
        ' other tab. TabACAguide_SelectedIndexChanged applies the same rule to the same button.
        If tabTutorial.SelectedIndex = 4 Then
            cmdNext.Visible = False
        Else
            cmdNext.Visible = True
        End If

        PrevTabIndex = tabTutorial.SelectedIndex
    End Sub

    ''' <summary>
    ''' Selects a tab by zero-based position. An index outside TabPages raises
    ''' ArgumentOutOfRangeException, and selecting a different tab fires
    ''' tabTutorial_SelectedIndexChanged, which updates cmdNext.
    ''' </summary>
    Public Sub TabSelection(ByVal index As Integer)
        tabTutorial.SelectedTab = tabTutorial.TabPages(index)
    End Sub


    Private Sub frmTutorial_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When the close runs on a thread other than the UI thread, a message box is shown. The
        ' close is not cancelled in either case.
        If InvokeRequired Then
            MsgBox("Yep, invoke required.")
        End If
    End Sub


    Private Sub SupportWebSite()
        ' Process.Start with a single string hands it to the shell, which opens it with its
        ' default handler. A null Vm raises NullReferenceException here.
        Process.Start(Vm.SupportSite)
    End Sub

    Private Sub HowToUse()

        Dim fileName As String

        ' Contains is case-sensitive, so only an uppercase "ACA" in the title selects the ACA
        ' resource.
        If BaseVm.SoftwareTitle.Contains("ACA") Then
            fileName = Vm.HowToUseAca
        Else
            fileName = Vm.HowToUseSoftware
        End If
        Process.Start(fileName)
    End Sub

    Private Sub HowToCreateForm()
        Dim fileName As String


        ' Follows the same title test as HowToUse, but chooses between the employee and recipient
        ' resources.
        If BaseVm.SoftwareTitle.Contains("ACA") Then
            fileName = Vm.CreateEmployee
        Else
            fileName = Vm.CreateRecipient
        End If
        Process.Start(fileName)
    End Sub


    Private Sub lblVideo_MouseHover(sender As Object, e As EventArgs) Handles lblVideo.MouseHover
        ' Sets the form's Cursor, not the label's. MouseHover fires only after the pointer rests
        ' on the label, so the hand appears after a short pause.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblVideo_MouseLeave(sender As Object, e As EventArgs) Handles lblVideo.MouseLeave
        ' Restores the default cursor set on the form by the hover handler.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The ACA guide's links: support site, video and the employee guide.
    ''' </summary>
    Private Sub lbSupportACAstep4_Click(sender As Object, e As EventArgs) Handles lbSupportACAstep4.Click
        SupportWebSite()
    End Sub

    Private Sub lbVideoACA_Click(sender As Object, e As EventArgs) Handles lbVideoACA.Click
        HowToUse()
    End Sub

    ''' <summary>
    ''' The ACA guide has a general support label plus one support label per step, and all of them
    ''' open the same site.
    ''' </summary>
    Private Sub lbSupportACA_Click(sender As Object, e As EventArgs) Handles lbSupportACA.Click
        SupportWebSite()
    End Sub

    Private Sub lbSupportACAstep1_Click(sender As Object, e As EventArgs) Handles lbSupportACAstep1.Click
        SupportWebSite()
    End Sub

    Private Sub lbSupportACAstep2_Click(sender As Object, e As EventArgs) Handles lbSupportACAstep2.Click
        SupportWebSite()
    End Sub

    Private Sub lbSupportACAstep3_Click(sender As Object, e As EventArgs) Handles lbSupportACAstep3.Click
        SupportWebSite()
    End Sub

    Private Sub lbEmployeeACA_Click(sender As Object, e As EventArgs) Handles lbEmployeeACA.Click
        HowToCreateForm()
    End Sub

    Private Sub DisplayAca1()

        Dim rt As RichTextBox

        ' Each txt string is a step's full sentence. The phrases bolded below must appear in it
        ' with exactly the same case.
        Dim txt1 As String = "Select Companies & Employees from the menu bar, then select Manage Companies & Employees from the drop-down list."
        Dim txt2 As String = "Click Add New Company."
        Dim txt3 As String = "Enter your company information then click Save to save your company information or Save & Add Another to enter a new Company."

        Dim txt4 As String =
            "Once you have created all your companies, select which company for which you need to create "
        txt4 &= "employees from the Company list."


        ' InStr is one-based and returns 0 when the phrase is missing. Subtracting 1 gives the
        ' zero-based SelectionStart, so a missing phrase gives -1, which the box rejects. InStr
        ' finds the first occurrence, which is the menu-bar mention here. The next search includes
        ' "Manage" and bolds the second mention.
        rt = msgACA1_1
        rt.Text = txt1
        rt.SelectionStart = InStr(rt.Text, "Companies & Employees") - 1
        rt.SelectionLength = Len("Companies & Employees")
        ' Builds the bold font from the box's base Font, so only the selected range is bold.
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = InStr(rt.Text, "Manage Companies & Employees") - 1
        rt.SelectionLength = Len("Manage Companies & Employees")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        ' Clears the selection after bolding, so the box opens with the caret at the start and
        ' nothing highlighted.
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA1_2
        rt.Text = txt2
        ' Worked example: in "Click Add New Company." InStr returns 7, because "Click " is six
        ' characters long. SelectionStart becomes 6, and SelectionLength is 15.
        rt.SelectionStart = InStr(rt.Text, "Add New Company") - 1
        rt.SelectionLength = Len("Add New Company")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA1_3
        rt.Text = txt3
        ' The first "Save" is the one in "click Save"; the lowercase "save" after it does not
        ' match a case-sensitive search. The second search then bolds the whole "Save & Add
        ' Another" phrase further on.
        rt.SelectionStart = InStr(rt.Text, "Save") - 1
        rt.SelectionLength = Len("Save")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = InStr(rt.Text, "Save & Add Another") - 1
        rt.SelectionLength = Len("Save & Add Another")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0


        rt = msgACA1_4
        rt.Text = txt4
        ' The lowercase "companies" and "company" earlier in the sentence do not match, so this
        ' finds "Company list". The trailing space is part of the phrase, so it is bolded too.
        rt.SelectionStart = InStr(rt.Text, "Company ") - 1
        rt.SelectionLength = Len("Company ")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

    End Sub


    Private Sub DisplayAca2()
        Dim rt As RichTextBox
        Dim txt1 As String = "To enter employees manually, click Add Employees Manually."
        Dim txt2 As String = "Enter your employee information and click Save to save your employee information or "
        txt2 &= "Save & Add Another to create another employee for this company."
        Dim txt3 As String = "Once you're finished adding all employees, click Start Filing."

        rt = msgACA2_1
        rt.Text = txt1
        rt.SelectionStart = InStr(rt.Text, "Add Employees Manually") - 1
        rt.SelectionLength = Len("Add Employees Manually")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA2_2
        rt.Text = txt2
        ' Bolds the Save button name first and then the separate "Save & Add Another" phrase, as
        ' in msgACA1_3.
        rt.SelectionStart = InStr(rt.Text, "Save") - 1
        rt.SelectionLength = Len("Save")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = InStr(rt.Text, "Save & Add Another") - 1
        rt.SelectionLength = Len("Save & Add Another")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA2_3
        rt.Text = txt3
        rt.SelectionStart = InStr(rt.Text, "Start Filing") - 1
        rt.SelectionLength = Len("Start Filing")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

    End Sub

    Private Sub DisplayAca3()
        Dim rt As RichTextBox
        Dim txt2 As String =
            "Below the heading Employees (forms not ready to file), click on the name of the employee for which "
        txt2 &= "you are creating a form. The employee's information will auto-populate in the form."

        rt = msgACA3_1
        ' These steps set Text directly instead of through a txt variable; the bolding still reads
        ' back from rt.Text.
        rt.Text = "Select Forms from the menu bar, then select the form you are filing."
        rt.SelectionStart = InStr(rt.Text, "Forms") - 1
        rt.SelectionLength = Len("Forms")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA3_2
        rt.Text = "Select a Company from the drop-down menu to auto-populate the company's information onto the form."
        ' "Company" first appears in "Select a Company", before "company's", so the drop-down name
        ' is the part that gets bold.
        rt.SelectionStart = InStr(rt.Text, "Company") - 1
        rt.SelectionLength = Len("Company")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA3_3
        rt.Text = txt2
        ' The search phrase includes the brackets, so the bold range covers the whole heading as
        ' written.
        rt.SelectionStart = InStr(rt.Text, "Employees (forms not ready to file)") - 1
        rt.SelectionLength = Len("Employees (forms not ready to file)")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA3_4
        rt.Text = "Enter data into form and click Save."
        rt.SelectionStart = InStr(rt.Text, "Save") - 1
        rt.SelectionLength = Len("Save")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA3_5
        rt.Text = "Click New to create a new form or X to close the window."
        ' Case-sensitive matching finds "New" in "Click New" rather than the later "new form". "X"
        ' appears only once in the sentence.
        rt.SelectionStart = InStr(rt.Text, "New") - 1
        rt.SelectionLength = Len("New")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = InStr(rt.Text, "X") - 1
        rt.SelectionLength = Len("X")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

    End Sub


    Private Sub DisplayAca4()
        Dim rt As RichTextBox
        ' There is no txt4; the text variables and boxes skip from step 3 to step 5.
        Dim txt1 As String = "Select Print Forms from the menu bar."
        Dim txt2 As String = "Select the company for which you want to print forms from the Company drop-down."
        Dim txt3 As String = "Select the form you want to print from the Forms drop-down."

        Dim txt5 As String =
                "Make adjustments for margins of pre-printed forms, if necessary, and click Save to save the alignment setting for that form."
        Dim txt6 As String =
            "Select the employees from the Employees available to print window, or you can click Select All to choose the entire employee list."
        Dim txt7 As String = "Click View to preview the form on-screen, or Print to print."


        rt = msgACA4_1
        rt.Text = txt1
        rt.SelectionStart = InStr(rt.Text, "Print Forms") - 1
        rt.SelectionLength = Len("Print Forms")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA4_2
        rt.Text = txt2
        rt.SelectionStart = InStr(rt.Text, "Company") - 1
        rt.SelectionLength = Len("Company")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA4_3
        rt.Text = txt3
        ' "form" earlier in the sentence is lowercase and singular, so this matches only "Forms
        ' drop-down".
        rt.SelectionStart = InStr(rt.Text, "Forms") - 1
        rt.SelectionLength = Len("Forms")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA4_5
        rt.Text = txt5
        rt.SelectionStart = InStr(rt.Text, "Save") - 1
        rt.SelectionLength = Len("Save")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA4_6
        rt.Text = txt6
        rt.SelectionStart = InStr(rt.Text, "Employees available to print") - 1
        rt.SelectionLength = Len("Employees available to print")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

        rt = msgACA4_7
        rt.Text = txt7
        rt.SelectionStart = InStr(rt.Text, "View") - 1
        rt.SelectionLength = Len("View")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        ' The first "Print" with a capital P is the button name after "or". "print" at the end of
        ' the sentence is lowercase and does not match.
        rt.SelectionStart = InStr(rt.Text, "Print") - 1
        rt.SelectionLength = Len("Print")
        rt.SelectionFont = New Font(rt.Font, FontStyle.Bold)
        rt.SelectionStart = 0
        rt.SelectionLength = 0

    End Sub

    Private Sub TabACAguide_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabACAguide.SelectedIndexChanged
        ' Works like tabTutorial_SelectedIndexChanged: cmdNext is hidden on the tab at index 4 and
        ' shown on every other tab.
        Static PrevTabIndex As Integer = TabACAguide.SelectedIndex

        If TabACAguide.SelectedIndex = 4 Then
            cmdNext.Visible = False
        Else
            cmdNext.Visible = True
        End If

        PrevTabIndex = TabACAguide.SelectedIndex
    End Sub

End Class
