' Event handlers for the print form. The year, state and tax-form combo boxes discard every typed
' key, so their values come only from their lists. Changing the year reloads the state list
' through _vmw3C and re-runs the sort handler. The alignment button saves the offsets and
' recalculates. The checkbox handlers keep copy selections consistent for W-2 multi-up layouts and
' pass the SSN truncation choice to TruncateSsn. Setting another checkbox's CheckState raises that
' box's own CheckStateChanged handler, so one click can cascade through several handlers.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.EfileService

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    Private Sub cboState3C_KeyPress(eventSender As Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboState3C.KeyPress
        Dim newCharacter As Integer = 0

        ' newCharacter is always 0, so KeyChar becomes Chr(0) and Handled is True. Every key is
        ' swallowed and the text can change only by picking an item.
        eventArgs.KeyChar = Chr(newCharacter)
        If newCharacter = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboTaxFor_KeyPress(eventSender As Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboTaxForm.KeyPress
        Dim newCharacter As Integer = 0

        ' Same key suppression as cboState3C_KeyPress.
        eventArgs.KeyChar = Chr(newCharacter)
        If newCharacter = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboYear_KeyPress(eventSender As Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboYear.KeyPress
        Dim newCharacter As Integer = 0

        ' Same key suppression as cboState3C_KeyPress.
        eventArgs.KeyChar = Chr(newCharacter)
        If newCharacter = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboYear_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboYear.SelectedIndexChanged
        ' A blank or whitespace-only year exits before any retrieval.
        If Trim(cboYear.Text) = "" Then Exit Sub
        ' Retrieval comes before LoadStatesW3C, and the Items.Count check follows the load, so
        ' visibility reflects the year just chosen.
        _vmw3C.RetrieveTaxStates(Me.txtCompID.Text, GetFillingMethod(), Me.cboYear.Text)
        LoadStatesW3C()
        If cboState3C.Items.Count > 0 Then
            cboState3C.Visible = True
        Else
            ' The state combo is hidden when the selected year yields no states.
            cboState3C.Visible = False
        End If

        ' The sort handler is called directly with a fresh EventArgs to refresh whatever depends
        ' on the new year.
        cboSort_SelectedIndexChanged(Me.cboSort, New System.EventArgs())
    End Sub

    Private Sub cboYearW2C_KeyPress(eventSender As Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboYearW2C.KeyPress
        Dim newCharacter As Integer = 0

        ' Same key suppression as cboState3C_KeyPress.
        eventArgs.KeyChar = Chr(newCharacter)
        If newCharacter = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboYearW2C_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboYearW2C.SelectedIndexChanged
        cboSort_SelectedIndexChanged(Me.cboSort, New System.EventArgs())
    End Sub

    Private Sub cmdAlign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlign.Click
        Dim formName As String

        ' The 1096 option overrides the tax-form combo, so the alignment is saved under the name
        ' "1096".
        If opt1096.Checked Then
            formName = "1096"
        Else
            formName = cboTaxForm.Text
        End If
        With _vm
            Call .UpdateAlignment(formName, Me.cboLineUpDown.Text, cboLeftRight.Text, cboForm2Alignment.Text)
        End With

        ' CalculateTWIP runs only after UpdateAlignment has been given the three alignment combo
        ' texts.
        CalculateTWIP()

    End Sub

    Private Sub chk2_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chk2.CheckStateChanged
        ' In W-2 3-up or 4-up layouts, checking copy 2 clears copy A and checks B and C. Checking
        ' chkB then runs its handler, which sets chk2 checked again; chk2 is already checked, so
        ' no further event is raised.
        If chk2.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If

        ' Copy 2 and chkB2 are exclusive for every form type, not only W-2.
        If chk2.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    Private Sub chkA_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkA.CheckStateChanged
        ' In W-2 multi-up layouts, A is exclusive with B, C and 2: checking A clears all three.
        If chkA.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chk2.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            End If
        End If

        ' False converts to 0, which equals CheckState.Unchecked, so this branch runs when A is
        ' unchecked. It then checks B, C and 2 together.
        If chkA.CheckState = False Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If
    End Sub

    Private Sub chkB_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkB.CheckStateChanged
        Dim truncateFlag As Boolean

        ' here 1099 series forms and W2G forms need to properly print and return the truncate setting
        'Need to assign truncate SSN values only when these forms are selected, otherwise it could cause wrong truncate SSN values
        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt98.Checked OrElse opt98E.Checked OrElse opt98T.Checked OrElse opt99A.Checked OrElse opt99B.Checked OrElse opt99C.Checked OrElse opt99CAP.Checked OrElse opt99DIV.Checked OrElse opt99G.Checked OrElse opt99INT.Checked OrElse opt99LTC.Checked OrElse opt99MISC.Checked OrElse opt99MSA.Checked OrElse opt99OID.Checked OrElse opt99PATR.Checked OrElse opt99Q.Checked OrElse opt99S.Checked OrElse opt5498.Checked OrElse opt5498ESA.Checked OrElse opt5498MSA.Checked OrElse opt3921.Checked OrElse opt3922.Checked OrElse opt99R.Checked OrElse optW2G.Checked Then
            If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
                truncateFlag = True
                TruncateSsn(truncateFlag)
            Else
                truncateFlag = False
                TruncateSsn(truncateFlag)
            End If
        End If
        If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    ' Setting chkB to Checked while it is already checked raises no new event, so
                    ' this handler does not re-enter itself.
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If

    End Sub

    Private Sub chkB2_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkB2.CheckStateChanged
        Dim truncateFlag As Boolean

        ' Checking B2 clears A, BB, B, D, 2 and Total and hides Total. Clearing chkB can run
        ' chkB's handler and call TruncateSsn(False) for the listed forms, so TruncateSsn(True)
        ' must come last to leave truncation on.
        If chkB2.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkBB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
            chk2.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.Visible = False
            truncateFlag = True
            TruncateSsn(truncateFlag)
        Else
            ' Unchecking B2 turns truncation off but does not restore the other boxes or show
            ' Total again.
            truncateFlag = False
            TruncateSsn(truncateFlag)
        End If
    End Sub

    Private Sub chkBB_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkBB.CheckStateChanged
        ' Checking BB clears A, B, B2 and Total. If B2 was checked, its handler runs its else
        ' branch and turns truncation off.
        If chkBB.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.Visible = False
        End If
    End Sub

    Private Sub chkC_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkC.CheckStateChanged
        ' In W-2 multi-up layouts, checking C clears A and checks B and 2, matching the chkB and
        ' chk2 rules.
        If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If
        ' here 1099 series forms and W2G forms need to properly print and return the truncate setting
        If opt99R.Checked OrElse optW2G.Checked Then
            If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then
                Dim truncateFlag As Boolean = True
                TruncateSsn(truncateFlag)
            Else
                Dim truncateFlag As Boolean = False
                TruncateSsn(truncateFlag)
            End If
        End If
    End Sub

    Private Sub chkContinuation_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkContinuation.CheckStateChanged
        'here 1099 series forms and W2G forms need to properly print and return the truncate setting
        Dim truncateFlag As Boolean = False
        ' This reset to False is immediately overwritten below. The net result is that truncation
        ' follows chkB, whatever form option is selected.
        TruncateSsn(truncateFlag)

        If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
            truncateFlag = True
            TruncateSsn(truncateFlag)
        Else
            truncateFlag = False
            TruncateSsn(truncateFlag)
        End If
        ' The payer handler is re-run so payer-dependent output reflects the continuation change.
        cboPayer_SelectedIndexChanged(cboPayer, New System.EventArgs())

    End Sub

    Private Sub chkCorrected_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkCorrected.CheckStateChanged
        ' Any change to Corrected, on or off, clears the e-file box before the payer handler
        ' re-runs.
        chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
        cboPayer_SelectedIndexChanged(cboPayer, New System.EventArgs())
        'if 1096 frame get title change to capture that this is corrected
        If opt1096.Checked AndAlso chkCorrected.Checked Then
            fra96Info.Text = Corrected1096Frame
        End If
    End Sub

    Private Sub chkSecondFor_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkSecondForm.CheckStateChanged

        ' Second form is exclusive with Void and Total.
        If chkSecondForm.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkVoid.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

    End Sub

    Private Sub chkTotal_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkTotal.CheckStateChanged
        ' Checking Total clears second form. Unchecking Total also clears Void.
        If chkTotal.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkSecondForm.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            chkVoid.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

    End Sub

    Private Sub chkVoid_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkVoid.CheckStateChanged

        ' Checking Void clears second form. Unchecking Void changes nothing else.
        If chkVoid.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkSecondForm.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

    End Sub

End Class
