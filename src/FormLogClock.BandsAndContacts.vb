Partial Public Class FormLogClock
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lets through digits, control keys such as Backspace, and one decimal point. Once the text
    ''' holds a ".", another "." is refused.
    ''' </summary>
    Private Sub tbxFreq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFreq.KeyPress
        If tbxFreq.Text.Contains(".") = True Then
            If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False Then
                e.Handled = True
            End If
        Else
            If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False And e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ButFreqAdd_Click(sender As Object, e As EventArgs) Handles ButFreqAdd.Click
        ' dbiFreq keeps the text as typed, before reformatting. The band tests below use this raw
        ' value, not the formatted display text. Empty or non-numeric text is ignored.
        If Not IsNumeric(tbxFreq.Text) Then Exit Sub
        dbiFreq = tbxFreq.Text

        If tbxFreq.Text.Contains(".") = True Then
            ' A value with a point but no fraction is reduced to a whole number. For example,
            ' "7040.000" becomes "7040." after trimming zeros, then "7040" after trimming the
            ' point.
            If tbxFreq.Text = Int(tbxFreq.Text) Then
                tbxFreq.Text = tbxFreq.Text.Trim("0")
                tbxFreq.Text = tbxFreq.Text.Trim(".")

            Else
                ' For example, "14074.5" becomes "14,074.500" here. The next line turns it
                ' into "14074.500".
                tbxFreq.Text = FormatNumber(tbxFreq.Text, 3) 'this will properly display our frequency properly in the freq box and options box.
                tbxFreq.Text = tbxFreq.Text.Replace(",", "") 'need to remove comma else frequency will not show in list box. 
            End If
        End If

        ' This normalised text is what gets stored and compared. "14074.5" and "14074.500"
        ' therefore count as the same entry.
        Dim strNewFreq As String = tbxFreq.Text

        ' cmbFreq holds every frequency added on any band, so it serves as the duplicate
        ' check. A match only reselects the existing entry in its band list and adds nothing.
        For Each item As String In cmbFreq.Items
            If item = strNewFreq Then
                ' Band edges are in kHz, both edges inclusive. Any value outside every range goes to
                ' Other.
                ' These ranges must stay the same as those in the add path below.
                If dbiFreq >= 1800 And dbiFreq <= 2000 Then
                    lbx160.Visible = True
                    lbx160.Focus()
                    lbx160.SelectedItem = tbxFreq.Text
                    rb160.Checked = True

                ElseIf dbiFreq >= 3500 And dbiFreq <= 4000 Then
                    lbx80.Visible = True
                    lbx80.Focus()
                    lbx80.SelectedItem = tbxFreq.Text
                    rb80.Checked = True

                ElseIf dbiFreq >= 5332 And dbiFreq <= 5405 Then
                    lbx60.Visible = True
                    lbx60.Focus()
                    lbx60.SelectedItem = tbxFreq.Text
                    rb60.Checked = True

                ElseIf dbiFreq >= 7000 And dbiFreq <= 7300 Then
                    lbx40.Visible = True
                    lbx40.Focus()
                    lbx40.SelectedItem = tbxFreq.Text
                    rb40.Checked = True

                ElseIf dbiFreq >= 14000 And dbiFreq <= 14350 Then
                    lbx20.Visible = True
                    lbx20.Focus()
                    lbx20.SelectedItem = tbxFreq.Text
                    rb20.Checked = True

                ElseIf dbiFreq >= 28000 And dbiFreq <= 29700 Then
                    lbx10.Visible = True
                    lbx10.Focus()
                    lbx10.SelectedItem = tbxFreq.Text
                    rb10.Checked = True

                ElseIf dbiFreq >= 50000 And dbiFreq <= 54000 Then
                    lbx6m.Visible = True
                    lbx6m.Focus()
                    lbx6m.SelectedItem = tbxFreq.Text
                    rb6m.Checked = True

                ElseIf dbiFreq >= 144000 And dbiFreq <= 148000 Then
                    lbx2m.Visible = True
                    lbx2m.Focus()
                    lbx2m.SelectedItem = tbxFreq.Text
                    rb2m.Checked = True

                ElseIf dbiFreq >= 420000 And dbiFreq <= 450000 Then
                    lbx70cm.Visible = True
                    lbx70cm.Focus()
                    lbx70cm.SelectedItem = tbxFreq.Text
                    rb70cm.Checked = True

                Else
                    lbxOther.Visible = True
                    lbxOther.Focus()
                    lbxOther.SelectedItem = tbxFreq.Text
                    rbOther.Checked = True

                End If
                ' rb160_Click handles all ten band buttons and redraws for whichever one is
                ' checked. Return stops the add path below from adding the frequency a second
                ' time.
                rb160_Click(sender, e)
                Return

            End If
        Next

        'below this line only gets activated when the frequency being added is not found in the listbox/combobox scrollbar items

        If dbiFreq >= 1800 And dbiFreq <= 2000 Then
            lbx160.Visible = True
            lbx160.Items.Add(tbxFreq.Text)
            lbx160.Focus()
            lbx160.SelectedItem = tbxFreq.Text
            rb160.Checked = True

        ElseIf dbiFreq >= 3500 And dbiFreq <= 4000 Then
            lbx80.Visible = True
            lbx80.Items.Add(tbxFreq.Text)
            lbx80.Focus()
            lbx80.SelectedItem = tbxFreq.Text
            rb80.Checked = True

        ElseIf dbiFreq >= 5332 And dbiFreq <= 5405 Then
            lbx60.Visible = True
            lbx60.Items.Add(tbxFreq.Text)
            lbx60.Focus()
            lbx60.SelectedItem = tbxFreq.Text
            rb60.Checked = True

        ElseIf dbiFreq >= 7000 And dbiFreq <= 7300 Then
            lbx40.Visible = True
            lbx40.Items.Add(tbxFreq.Text)
            lbx40.Focus()
            lbx40.SelectedItem = tbxFreq.Text
            rb40.Checked = True

        ElseIf dbiFreq >= 14000 And dbiFreq <= 14350 Then
            lbx20.Visible = True
            lbx20.Items.Add(tbxFreq.Text)
            lbx20.Focus()
            lbx20.SelectedItem = tbxFreq.Text
            rb20.Checked = True

        ElseIf dbiFreq >= 28000 And dbiFreq <= 29700 Then
            lbx10.Visible = True
            lbx10.Items.Add(tbxFreq.Text)
            lbx10.Focus()
            lbx10.SelectedItem = tbxFreq.Text
            rb10.Checked = True

        ElseIf dbiFreq >= 50000 And dbiFreq <= 54000 Then
            lbx6m.Visible = True
            lbx6m.Items.Add(tbxFreq.Text)
            lbx6m.Focus()
            lbx6m.SelectedItem = tbxFreq.Text
            rb6m.Checked = True

        ElseIf dbiFreq >= 144000 And dbiFreq <= 148000 Then
            lbx2m.Visible = True
            lbx2m.Items.Add(tbxFreq.Text)
            lbx2m.Focus()
            lbx2m.SelectedItem = tbxFreq.Text
            rb2m.Checked = True

        ElseIf dbiFreq >= 420000 And dbiFreq <= 450000 Then
            lbx70cm.Visible = True
            lbx70cm.Items.Add(tbxFreq.Text)
            lbx70cm.Focus()
            lbx70cm.SelectedItem = tbxFreq.Text
            rb70cm.Checked = True

        Else
            lbxOther.Visible = True
            lbxOther.Items.Add(tbxFreq.Text)
            lbxOther.Focus()
            lbxOther.SelectedItem = tbxFreq.Text
            rbOther.Checked = True

        End If

        ' Added to cmbFreq only on this new-frequency path, so later adds of the same value
        ' are found by the loop above.
        cmbFreq.Items.Add(tbxFreq.Text)
        rb160_Click(sender, e)

    End Sub

    ''' <summary>
    ''' One handler for all band buttons. It first resets every colour and hides every band list,
    ''' then shows only the checked band's list. Calling it again therefore gives the same result.
    ''' </summary>
    Private Sub rb160_Click(sender As Object, e As EventArgs) Handles rb160.Click, rb80.Click, rb60.Click, rb40.Click, rb20.Click, rb10.Click, rb2m.Click, rb70cm.Click, rbOther.Click, rb6m.Click
        'main band radio button for adding frequency
        IsBeepOn()
        ' Stopping and restarting TimerBotLab makes its interval count from this status change.
        TimerBotLab.Stop()
        rb160.ForeColor = Color.White
        rb80.ForeColor = Color.White
        rb60.ForeColor = Color.White
        rb40.ForeColor = Color.White
        rb20.ForeColor = Color.White
        rb10.ForeColor = Color.White
        rb6m.ForeColor = Color.White
        rb2m.ForeColor = Color.White
        rb70cm.ForeColor = Color.White
        rbOther.ForeColor = Color.White

        lbx160.Visible = False
        lbx80.Visible = False
        lbx60.Visible = False
        lbx40.Visible = False
        lbx20.Visible = False
        lbx10.Visible = False
        lbx6m.Visible = False
        lbx2m.Visible = False
        lbx70cm.Visible = False
        lbxOther.Visible = False

        If rb160.Checked = True Then
            strBand = "160"
            rb160.ForeColor = Color.Lime
            lblBandPlan.Text = "160m: 1800-2000 KHz"
            tbxBottomStatus.Text = "160 Meters Just Engaged"

            'Begin: For drop down listbox for respective bands
            lbx160.Visible = True
            lbx160.Focus()

            ' When nothing is selected, SelectedItem is Nothing, which VB treats as equal to "".
            ' The first item is then picked, so each band list needs at least one item, or
            ' Items(0) throws.
            If lbx160.SelectedItem = "" Then
                lbx160.SelectedItem = lbx160.Items(0)
            Else
                lbx160.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx160.Text
            dbiFreq = tbxFreq.Text
            'End: For drop down listbox for respective bands



        ElseIf rb80.Checked = True Then
            strBand = "80"
            rb80.ForeColor = Color.Lime
            lblBandPlan.Text = "80m: 3500-4000 KHz"
            tbxBottomStatus.Text = "80 Meters Just Engaged"

            ' Read from the list before the selection is restored, so a band whose item is already
            ' selected keeps that item.
            dbiFreq = lbx80.Text

            'Begin: For drop down listbox for respective bands
            lbx80.Visible = True
            lbx80.Focus()

            If lbx80.SelectedItem = "" Then

                lbx80.SelectedItem = lbx80.Items(0)

            Else

                lbx80.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx80.Text
            dbiFreq = tbxFreq.Text
            'End: For drop down listbox for respective bands



        ElseIf rb60.Checked = True Then
            strBand = "60"
            rb60.ForeColor = Color.Lime
            lblBandPlan.Text = "60m: 5322-5405 KHz"
            tbxBottomStatus.Text = "60 Meters Just Engaged"
            dbiFreq = lbx60.Text

            'Begin: For drop down listbox for respective bands
            lbx60.Visible = True
            lbx60.Focus()

            If lbx60.SelectedItem = "" Then

                lbx60.SelectedItem = lbx60.Items(0)

            Else

                lbx60.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx60.Text
            'End: For drop down listbox for respective bands

        ElseIf rb40.Checked = True Then
            strBand = "40"
            rb40.ForeColor = Color.Lime
            lblBandPlan.Text = "40m: 7000-7300 KHz"
            tbxBottomStatus.Text = "40 Meters Just Engaged"
            dbiFreq = lbx40.Text


            'Begin: For drop down listbox for respective bands
            lbx40.Visible = True
            lbx40.Focus()

            If lbx40.SelectedItem = "" Then

                lbx40.SelectedItem = lbx40.Items(0)

            Else

                lbx40.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx40.Text
            'End: For drop down listbox for respective bands

        ElseIf rb20.Checked = True Then
            strBand = "20"
            rb20.ForeColor = Color.Lime
            lblBandPlan.Text = "20m: 14000-14350 KHz"
            tbxBottomStatus.Text = "20 Meters Just Engaged"
            dbiFreq = lbx20.Text

            'Begin: For drop down listbox for respective bands
            lbx20.Visible = True
            lbx20.Focus()

            If lbx20.SelectedItem = "" Then

                lbx20.SelectedItem = lbx20.Items(0)

            Else

                lbx20.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx20.Text
            'End: For drop down listbox for respective bands

        ElseIf rb10.Checked = True Then
            strBand = "10"
            rb10.ForeColor = Color.Lime
            lblBandPlan.Text = "10m: 28000-29700 KHz"
            tbxBottomStatus.Text = "10 Meters Just Engaged"
            dbiFreq = lbx10.Text

            'Begin: For drop down listbox for respective bands
            lbx10.Visible = True
            lbx10.Focus()

            If lbx10.SelectedItem = "" Then

                lbx10.SelectedItem = lbx10.Items(0)

            Else

                lbx10.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx10.Text
            'End: For drop down listbox for respective bands

        ElseIf rb6m.Checked = True Then
            strBand = "6m"
            rb6m.ForeColor = Color.Lime
            lblBandPlan.Text = "6m: 50000-54000 KHz"
            tbxBottomStatus.Text = "6m Meters Just Engaged"
            dbiFreq = lbx6m.Text

            'Begin: For drop down listbox for respective bands
            lbx6m.Visible = True
            lbx6m.Focus()

            If lbx6m.SelectedItem = "" Then

                lbx6m.SelectedItem = lbx6m.Items(0)

            Else

                lbx6m.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx6m.Text
            'End: For drop down listbox for respective bands

        ElseIf rb2m.Checked = True Then
            strBand = "2m"
            rb2m.ForeColor = Color.Lime
            lblBandPlan.Text = "2m: 144000-148000 KHz"
            tbxBottomStatus.Text = "2 Meters Just Engaged"
            dbiFreq = lbx2m.Text

            'Begin: For drop down listbox for respective bands
            lbx2m.Visible = True
            lbx2m.Focus()

            If lbx2m.SelectedItem = "" Then

                lbx2m.SelectedItem = lbx2m.Items(0)

            Else

                lbx2m.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx2m.Text
            'End: For drop down listbox for respective bands

        ElseIf rb70cm.Checked = True Then
            strBand = "70cm"
            rb70cm.ForeColor = Color.Lime
            lblBandPlan.Text = "70cm: 420000-450000 KHz"
            tbxBottomStatus.Text = "70 Centimeters Just Engaged"
            dbiFreq = lbx70cm.Text

            'Begin: For drop down listbox for respective bands
            lbx70cm.Visible = True
            lbx70cm.Focus()

            If lbx70cm.SelectedItem = "" Then

                lbx70cm.SelectedItem = lbx70cm.Items(0)

            Else

                lbx70cm.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbx70cm.Text
            'End: For drop down listbox for respective bands

        ElseIf rbOther.Checked = True Then
            strBand = "Other"
            rbOther.ForeColor = Color.Lime
            lblBandPlan.Text = "Other Band: 10-999999.999 KHz"
            tbxBottomStatus.Text = "Other Meters Just Engaged"
            dbiFreq = lbxOther.Text

            'Begin: For drop down listbox for respective bands
            lbxOther.Visible = True
            lbxOther.Focus()

            If lbxOther.SelectedItem = "" Then

                lbxOther.SelectedItem = lbxOther.Items(0)

            Else

                lbxOther.SelectedItem = dbiFreq

            End If

            tbxFreq.Text = lbxOther.Text
            'End: For drop down listbox for respective bands
        End If
        TimerBotLab.Start()
    End Sub

    Private Sub lbx160_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx160.SelectedIndexChanged 'This is a selected index changed event for lbx160, for band of 160

        ' FindStringExact returns -1 when no item matches. That case leaves the list with no
        ' selection and copies its text into dbiFreq and tbxFreq.
        lbx160.SelectedIndex = lbx160.FindStringExact(lbx160.Text)
        dbiFreq = lbx160.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx80_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx80.SelectedIndexChanged 'This is a selected index changed event for lbx80, for band of 80

        lbx80.SelectedIndex = lbx80.FindStringExact(lbx80.Text)
        dbiFreq = lbx80.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx60_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx60.SelectedIndexChanged 'This is a selected index changed event for lbx60, for band of 60

        lbx60.SelectedIndex = lbx60.FindStringExact(lbx60.Text)
        dbiFreq = lbx60.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx40_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx40.SelectedIndexChanged 'This is a selected index changed event for lbx40, for band of 40

        lbx40.SelectedIndex = lbx40.FindStringExact(lbx40.Text)
        dbiFreq = lbx40.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx20_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx20.SelectedIndexChanged 'This is a selected index changed event for lbx20, for band of 20

        lbx20.SelectedIndex = lbx20.FindStringExact(lbx20.Text)
        dbiFreq = lbx20.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx10.SelectedIndexChanged 'This is a selected index changed event for lbx10, for band of 10

        lbx10.SelectedIndex = lbx10.FindStringExact(lbx10.Text)
        dbiFreq = lbx10.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx6m_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx6m.SelectedIndexChanged 'This is a selected index changed event for lbx6m, for band of 6

        lbx6m.SelectedIndex = lbx6m.FindStringExact(lbx6m.Text)
        dbiFreq = lbx6m.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx2m_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx2m.SelectedIndexChanged 'This is a selected index changed event for lbx2m, for band of 2

        lbx2m.SelectedIndex = lbx2m.FindStringExact(lbx2m.Text)
        dbiFreq = lbx2m.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbx70cm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbx70cm.SelectedIndexChanged 'This is a selected index changed event for lbx70cm, for band of 70cm

        lbx70cm.SelectedIndex = lbx70cm.FindStringExact(lbx70cm.Text)
        dbiFreq = lbx70cm.Text
        tbxFreq.Text = dbiFreq

    End Sub

    Private Sub lbxOther_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxOther.SelectedIndexChanged 'This is a selected index changed event for lbxOther, for band of Other

        lbxOther.SelectedIndex = lbxOther.FindStringExact(lbxOther.Text)
        dbiFreq = lbxOther.Text
        tbxFreq.Text = dbiFreq

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set, so this
    ''' runs twice per switch. Each pass reads which button is checked now, so the final state is
    ''' the same.
    ''' </summary>
    Private Sub rbModeSSB_CheckedChanged(sender As Object, e As EventArgs) Handles rbModeOther.CheckedChanged, rbModeRTTY.CheckedChanged, rbModeDig.CheckedChanged, rbModeCW.CheckedChanged, rbModeSSB.CheckedChanged

        IsBeepOn()
        TimerBotLab.Stop()
        rbModeSSB.ForeColor = Color.White
        rbModeCW.ForeColor = Color.White
        rbModeRTTY.ForeColor = Color.White
        rbModeDig.ForeColor = Color.White
        rbModeOther.ForeColor = Color.White


        If rbModeSSB.Checked = True Then
            strMode = "SSB"
            rbModeSSB.ForeColor = Color.Lime
            tbxBottomStatus.Text = "SSB Just Engaged"
        ElseIf rbModeCW.Checked = True Then
            strMode = "CW"
            rbModeCW.ForeColor = Color.Lime
            tbxBottomStatus.Text = "CW Just Engaged"
        ElseIf rbModeRTTY.Checked = True Then
            strMode = "RTTY"
            rbModeRTTY.ForeColor = Color.Lime
            tbxBottomStatus.Text = "RTTY Just Engaged"
        ElseIf rbModeDig.Checked = True Then
            strMode = "Dig"
            rbModeDig.ForeColor = Color.Lime
            tbxBottomStatus.Text = "Digital Just Engaged"
        ElseIf rbModeOther.Checked = True Then
            strMode = "Other"
            rbModeOther.ForeColor = Color.Lime
            tbxBottomStatus.Text = "Other Just Engaged"
        End If
        TimerBotLab.Start()

    End Sub

    Private Sub ButContactAdd_Click(sender As Object, e As EventArgs) Handles ButContactAdd.Click
        'at this point a callsign should of been placed in the textbox like in the rare N0CALL, or it is chosen from the listbox
        IsBeepOn()
        ' An empty callsign does nothing. A callsign already in lbxContact is reselected with
        ' lookup disabled. A new one is left unselected with lookup enabled.
        If tbxContact.Text <> "" Then
            'declare a string having the value of tbxContact.Text
            Dim strCall As String = tbxContact.Text
            'parse through all the items of the listbox,
            For Each item As String In lbxContact.Items
                'if the string we made, "strCall" equals any item inside of the listbox
                If item = strCall Then
                    'Then reset the strContact variable to be empty
                    strContact = ""
                    'reselect the item
                    lbxContact.SelectedItem = strCall
                    'now the tbxContact is populated.
                    tbxContact.Text = lbxContact.Text
                    'and the strContact will have a value, because the textbox was properly populated due to clicking on listbox or validating.
                    strContact = tbxContact.Text
                    'we do not want lookups on past contacts, so set the FCC button to no enable and change cursor to arrow to reflect it.
                    ButFCC.Enabled = False
                    ButFCC.Cursor = Cursors.Arrow
                    'call the call to find out who has this call.
                    GetCSName()
                    'now you can leave!
                    Return
                End If
            Next
            'if you made it all the way down here then you have reached a callsign which has not been placed in the listbox yet,
            'which will be a new add for the logging clock.
            'set the variable strContact now from the tbxContact
            strContact = tbxContact.Text
            'the below printed statement below will also act as a mini validation for the user, instead of having a messagebox pop up.
            lblLicName.Text = "Logging " & strContact & "... Lookup Name?"
            'because this item does not have a value in the listbox you have the ability to check its name, make the FCC button enabled and set cursor to mouse pointer
            ButFCC.Enabled = True
            ButFCC.Cursor = Cursors.Hand
            'make it so that there is no default call selected or highlighted.
            lbxContact.SelectedIndex = -1
        End If
    End Sub

    Private Sub tbxContact_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxContact.KeyDown
        'if they keydown/pressed on enter key...
        If e.KeyCode = Keys.Enter Then
            'if there is something to add
            If tbxContact.Text <> "" Then
                'same as above, have string have value of tbxContact.Text
                Dim strCall As String = tbxContact.Text
                'parse through all items
                For Each item As String In lbxContact.Items
                    'if we have an item already in the listbox, do all steps below
                    If item = strCall Then
                        ' Same steps as the match branch of ButContactAdd_Click. Keep the two in
                        ' step.
                        strContact = ""
                        lbxContact.SelectedItem = strCall
                        tbxContact.Text = lbxContact.Text
                        strContact = tbxContact.Text
                        ButFCC.Enabled = False
                        ButFCC.Cursor = Cursors.Arrow
                        GetCSName()
                        Return
                    End If
                Next
                'if you made it down here the call is a new one to be added
                strContact = tbxContact.Text
                lblLicName.Text = "Logging " & strContact & "... Lookup Name?"
                ButFCC.Enabled = True
                ButFCC.Cursor = Cursors.Hand
                lbxContact.SelectedIndex = -1
            End If
        End If
    End Sub

    Private Sub tbxContact_Enter(sender As Object, e As EventArgs) Handles tbxContact.Enter
        'clears the callsign box once user enters it. the user MUST delete whatever is in here, and should not begin to write it
        'else the listbox highlighting will not appear. One must "delete" everything to make it empty such as highlighting and pressing enter
        'BEFORE you write the callsign.
        tbxContact.Text = ""
    End Sub

    Private Sub lbxContact_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxContact.SelectedIndexChanged
        'this perpetual event will always equal to the string variable of strContact
        'and a call to get who has the call (if it has a value set to it in the listbox)
        'reason being is that once a callsign inside of the listbox is selected, the user now no longer needs to validate it.
        'this includes saving the callsign into the log. FCC button will be disabled and denoted by an "Arrow" for the cursor.
        If lbxContact.SelectedIndex <> -1 Then
            ' Runs only when an item is selected, so clearing the selection with SelectedIndex =
            ' -1 leaves strContact and the name label alone.
            strContact = lbxContact.Text
            tbxContact.Text = strContact
            lblLicName.Text = ""
            GetCSName()
        End If
    End Sub

    Private Sub lbxContact_KeyDown(sender As Object, e As KeyEventArgs) Handles lbxContact.KeyDown

        If e.KeyCode = Keys.Delete Then
            ' Index -1 means no selection. Items at index 0, 1 and 2 can never be deleted from
            ' here.
            If lbxContact.SelectedIndex <> 0 _
            And lbxContact.SelectedIndex <> 1 _
            And lbxContact.SelectedIndex <> 2 _
            And lbxContact.SelectedIndex <> -1 Then

                Dim result As MsgBoxResult = MsgBox("Delete Log Entry?" & vbNewLine & "This Can Not Be Undone!", MsgBoxStyle.OkCancel, "Delete Entry")

                If result = MsgBoxResult.Ok Then
                    Dim iCount As Integer = 0
                    iCount = lbxContact.SelectedIndex

                    ' The whole file is read and written back. The list index is used as the file
                    ' line index, so line iCount is removed. This holds only while the file lines
                    ' and list items share the same order. If the file has fewer lines than that
                    ' index, RemoveAt throws, and neither the list nor the file is changed.
                    Dim lines As List(Of String) = IO.File.ReadAllLines(foldPast).ToList
                    lines.RemoveAt(iCount)
                    ' The list item is removed before the file is rewritten. If the write fails,
                    ' the list and file no longer match.
                    lbxContact.Items.Remove(lbxContact.SelectedItem)
                    IO.File.WriteAllLines(foldPast, lines)
                    ' Selecting "CQ" raises SelectedIndexChanged, which loads it as the current
                    ' contact when that item exists.
                    lbxContact.SelectedItem = "CQ"
                End If
            End If
        End If

    End Sub

    Private Sub IsBeepOn()
        ' Plays only when both flags are on. Background mode returns at once, so the UI does not
        ' wait for the sound.
        If blnSoundOn = True And blnBeepsOn = True Then
            My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub lvLog_KeyDown(sender As Object, e As KeyEventArgs) Handles lvLog.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' The confirmation appears even when no row is selected. In that case the loop below
            ' runs zero times and the count is unchanged.
            Dim result As MsgBoxResult = MsgBox("Delete Log Entry?" & vbNewLine & "This Can Not Be Undone!", MsgBoxStyle.OkCancel, "Delete Entry")

            If result = MsgBoxResult.Ok Then
                ' Runs backwards because each Remove shrinks SelectedItems. Going forwards would
                ' shift the indexes and skip rows.
                For i As Integer = lvLog.SelectedItems.Count - 1 To 0 Step -1
                    lvLog.SelectedItems(i).Remove()
                    logcountstat -= 1
                    ' The Integer is converted to text for the label. It is updated inside the
                    ' loop, so it always matches the rows removed so far.
                    lblStatNumIDs.Text = logcountstat
                Next i
            End If
        End If
    End Sub

End Class
