' Loads a tab-separated log file into the list view, the frequency combo and per-band list boxes,
' and handles the option buttons for clock format, log time zone, sounds and call-sign logging.
' The flags bln12HrOn and blnLogLocal are read by both SetButtons and WritePSIDlabs. SetButtons
' shows one date and one time column and picks the due/last strings, and WritePSIDlabs picks the
' matching PSID text. The mode buttons flip a flag and then call SetButtons, which ends by calling
' WritePSIDlabs, so the columns, labels and PSID text change together. logcountstat is shared:
' OpenTextfile sets it from the loaded rows and ButLogID_Click keeps counting from there.
Imports System.IO

Partial Public Class FormLogClock
    Inherits Form

    ''' <summary>
    ''' Log Read and Feed
    ''' </summary>
    Private Sub OpenTextfile()
        ' The dialog is never shown here. OpenFile below opens whatever FileName holds, read-only,
        ' so these settings only matter if ofd is shown elsewhere.
        ofd.FileName = strPathFileName
        ofd.CheckFileExists = True
        ofd.RestoreDirectory = True

        ' A missing file leaves the list view, the count and the frequency lists as they were.
        ' Only blnPreviousLog is cleared.
        If Not (System.IO.File.Exists(strPathFileName)) Then
            blnPreviousLog = False
            Return
        End If
        Try
            Dim objStream As Stream
            ' The Using around the reader disposes this stream with it.
            objStream = ofd.OpenFile()
            ' The log is read as UTF-8, the encoding its StreamWriter writes. Using closes the file
            ' also when a bad line ends loading.
            Using srLog As New StreamReader(objStream, System.Text.Encoding.UTF8)
            srLog.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim strItems() As String

            ' Clearing and zeroing before the loop makes logcountstat equal the rows shown. A file
            ' with no lines leaves it at 0.
            lvLog.Items.Clear()
            logcountstat = 0

            ' Peek returns -1 only at end of stream, so the last line is read even without a
            ' trailing newline.
            While srLog.Peek() > -1
                ' Split keeps empty fields, so two tabs in a row still hold a field position. For
                ' example, "a<tab><tab>c" gives three fields with an empty middle one.
                strItems = Split(srLog.ReadLine(), vbTab)
                ReDim Preserve strItems(strItems.Count - 1)

                ' Each line must hold at least ten tab-separated fields, and fields past the tenth
                ' are ignored. A shorter line throws an exception that the Catch below handles,
                ' which ends loading and drops the rows already added.
                Dim itm As New ListViewItem(strItems(0))
                itm.SubItems.Add(strItems(1))
                itm.SubItems.Add(strItems(2))
                itm.SubItems.Add(strItems(3))
                itm.SubItems.Add(strItems(4))
                itm.SubItems.Add(strItems(5))
                itm.SubItems.Add(strItems(6))
                itm.SubItems.Add(strItems(7))
                itm.SubItems.Add(strItems(8))
                itm.SubItems.Add(strItems(9))
                'Display the line of text in the listview'
                lvLog.Items.Add(itm)

                ' fills combo box
                Dim cmbFreqItem As String = strItems(6)
                ' Only the first occurrence of a frequency string reaches the combo and a band
                ' list, so a log with "7074" on fifty lines adds it once. The match is by exact
                ' text, so "7074" and "7074.0" are kept as two entries.
                If Not cmbFreq.Items.Contains(cmbFreqItem) Then
                    cmbFreq.Items.Add(strItems(6))
                    dbiFreq = strItems(6)

                    ' Ranges are inclusive and use the field's own units. "7074" converts to 7074
                    ' and lands in lbx40, and "10136" matches no range and goes to lbxOther. CDbl
                    ' converts using the current culture, and a non-numeric field throws into the
                    ' Catch below.
                    If CDbl(strItems(6)) >= 1800 And CDbl(strItems(6)) <= 2000 Then
                        lbx160.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 3500 And CDbl(strItems(6)) <= 4000 Then
                        lbx80.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 5322 And CDbl(strItems(6)) <= 5405 Then
                        lbx60.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 7000 And CDbl(strItems(6)) <= 7300 Then
                        lbx40.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 14000 And CDbl(strItems(6)) <= 14350 Then
                        lbx20.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 28000 And CDbl(strItems(6)) <= 29700 Then
                        lbx10.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 50000 And CDbl(strItems(6)) <= 54000 Then
                        lbx6m.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 144000 And CDbl(strItems(6)) <= 148000 Then
                        lbx2m.Items.Add(strItems(6))
                    ElseIf CDbl(strItems(6)) >= 420000 And CDbl(strItems(6)) <= 450000 Then
                        lbx70cm.Items.Add(strItems(6))
                    Else
                        lbxOther.Items.Add(strItems(6))
                    End If
                End If
                ' This runs for every line, not just new ones, so after loading dbiFreq holds the
                ' last line's field 6.
                dbiFreq = strItems(6)
                cmbFreq.SelectedItem = dbiFreq

                ' The label is updated per line, so it tracks the running count while loading.
                logcountstat += 1
                lblStatNumIDs.Text = logcountstat.ToString
            End While
            srLog.Close()
            End Using

            ' Returning inside the Try skips the sound, the welcome box and the block after End
            ' Try. blnPreviousLog is left unchanged.
            If logcountstat = 0 Then
                Return
            Else
                ' Voice on plays C129 whether beeps are on or not. Beeps alone play C702, and with
                ' both off nothing plays. Background play lets the message box appear at once.
                If blnSoundOn Then
                    If blnVoiceOn And blnBeepsOn Then
                        My.Computer.Audio.Play(My.Resources.C129, AudioPlayMode.Background)
                    ElseIf blnVoiceOn = True And blnBeepsOn = False Then
                        My.Computer.Audio.Play(My.Resources.C129, AudioPlayMode.Background)
                    ElseIf blnVoiceOn = False And blnBeepsOn = True Then
                        My.Computer.Audio.Play(My.Resources.C702, AudioPlayMode.Background)
                    End If
                End If
            End If

            MsgBox(csname & " Previous Log" & vbNewLine &
                    "Successfully Loaded", MsgBoxStyle.OkOnly, "Welcome Back")
        Catch ex As Exception
            ' Any failure while opening, reading or converting a line ends up here. The rows read
            ' so far are dropped, and saves append to the file, so the lines not loaded are kept.
            MessageBox.Show(ex.Message, "Info")
            ' Only lvLog and the count are reset. cmbFreq and the band lists keep any frequencies
            ' added before the failure.
            lvLog.Items.Clear()
            logcountstat = 0
            lblStatNumIDs.Text = logcountstat.ToString
            blnPreviousLog = False
        End Try

        ' This block runs only when at least one row was read and loading did not fail.
        If logcountstat > 0 Then
            ' With blnLogId False, SetButtons hides the due/last labels until an ID is logged
            ' again.
            blnLogId = False
            blnPreviousLog = True
            ButPrint.Enabled = True
            ButPreview.Enabled = True

            WritePSIDlabs()

            ' Scrolls to the newest row. Count - 1 is at least 0 here, because logcountstat > 0
            ' means rows were added.
            lvLog.EnsureVisible(lvLog.Items.Count - 1)

            ' The list for the checked band is focused and its item chosen by tbxFreq's text,
            ' which must equal a loaded entry exactly. For example, "7074" won't select "7074.0".
            If rb160.Checked Then
                lbx160.Focus()
                lbx160.SelectedItem = tbxFreq.Text
            ElseIf rb80.Checked Then
                lbx80.Focus()
                lbx80.SelectedItem = tbxFreq.Text
            ElseIf rb60.Checked Then
                lbx60.Focus()
                lbx60.SelectedItem = tbxFreq.Text
            ElseIf rb40.Checked Then
                lbx40.Focus()
                lbx40.SelectedItem = tbxFreq.Text
            ElseIf rb20.Checked Then
                lbx20.Focus()
                lbx20.SelectedItem = tbxFreq.Text
            ElseIf rb10.Checked Then
                lbx10.Focus()
                lbx10.SelectedItem = tbxFreq.Text
            ElseIf rb6m.Checked Then
                lbx6m.Focus()
                lbx6m.SelectedItem = tbxFreq.Text
            ElseIf rb2m.Checked Then
                lbx2m.Focus()
                lbx2m.SelectedItem = tbxFreq.Text
            ElseIf rb70cm.Checked Then
                lbx70cm.Focus()
                lbx70cm.SelectedItem = tbxFreq.Text
            ElseIf rbOther.Checked Then
                lbxOther.Focus()
                lbxOther.SelectedItem = tbxFreq.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Color Option for the Four Button Modes on the Calculators Panel
    ''' </summary>
    Private Sub SetButtons()
        ' The timer starts first, whatever mode is picked below.
        TimerBotLab.Start()

        ' Each of the four flag combinations shows one date column at width 100 and one time
        ' column at width 110, and hides the rest with width 0. For example, 24-hour UTC shows
        ' colDateUTC and colTimeUTC24. The due/last strings take the same variant.
        If bln12HrOn = True And blnLogLocal = True Then
            ButHrMode.Text = "12-HOURS"
            ButLogMode.Text = "LOCAL"
            strlogtimedue = strlogtimedue12
            strlogtimelast = strlogtimelast12
            colDateLocal.Width = 100
            colTimeLocal12.Width = 110
            colTimeLocal24.Width = 0
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0
        ElseIf bln12HrOn = True And blnLogLocal = False Then
            ButHrMode.Text = "12-HOURS"
            ButLogMode.Text = "UTC"
            strlogtimedue = strlogtimedue12u
            strlogtimelast = strlogtimelast12u
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 110
            colTimeUTC24.Width = 0
        ElseIf bln12HrOn = False And blnLogLocal = True Then
            ButHrMode.Text = "24-HOURS"
            ButLogMode.Text = "LOCAL"
            strlogtimedue = strlogtimedue24
            strlogtimelast = strlogtimelast24
            colDateLocal.Width = 100
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 110
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0
        Else
            ButHrMode.Text = "24-HOURS"
            ButLogMode.Text = "UTC"
            strlogtimedue = strlogtimedue24u
            strlogtimelast = strlogtimelast24u
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 110
        End If

        ' The labels show only when an ID has been logged and Clear was not hit. The ElseIf is
        ' reached only with blnLogId True and blnClearHit False.
        If blnLogId = False Or blnClearHit = True Then
            lblNextID.Visible = False
            lblLastID.Visible = False
            labLogTimeDue.Visible = False
            labLogTimeDue.Text = ""
            labLogTimeLast.Visible = False
            labLogTimeLast.Text = ""
            labLogTimeLeft.Visible = False
            labLogTimeLeft.Text = ""
            lblLeftID.Visible = False
            lblProgressStatus.Visible = False
        ElseIf blnLogId = True Or blnClearHit = False Then
            lblNextID.Visible = True
            lblLastID.Visible = True
            ' This relies on strlogtimedue and strlogtimelast having been set for the current mode
            ' earlier in this same call.
            labLogTimeDue.Text = strlogtimedue
            labLogTimeDue.Visible = True
            labLogTimeLast.Text = strlogtimelast
            labLogTimeLast.Visible = True
            labLogTimeLeft.Visible = True
            lblLeftID.Visible = True
            lblProgressStatus.Visible = True
        End If

        tbxBottomStatus.ForeColor = Color.Lime

        ' Called last, so the PSID label follows the same mode flags as the columns.
        WritePSIDlabs()
    End Sub

    ''' <summary>
    ''' Write PSID(s) Formatted Strings to Their Labels
    ''' </summary>
    Private Sub WritePSIDlabs()
        ' This is the same four-way choice as in SetButtons, and the two must stay in step. The
        ' chosen text is shown in labPSID and also copied into My.Settings.
        If bln12HrOn = True And blnLogLocal = True Then 'set 12-hours/Local
            strPSIDtxt = str12hrlocal 'we are Local
        ElseIf bln12HrOn = True And blnLogLocal = False Then 'set 12-hours/UTC
            strPSIDtxt = str12hrutc 'we are UTC
        ElseIf bln12HrOn = False And blnLogLocal = True Then 'set 24-hours/Local
            strPSIDtxt = str24hrlocal 'we are Local
        Else 'set 24-hours/utc
            strPSIDtxt = str24hrutc 'we are UTC
        End If

        labPSID.Text = strPSIDtxt
        My.Settings.strPSIDtxt = strPSIDtxt
    End Sub

    ''' <summary>
    ''' Button Mode: 12/24-Hours
    ''' </summary>
    Private Sub ButHrMode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButHrMode.Click
        'change hrs / ID normal call clock to 12 hours and take the standards and 24 out of the equasion
        If bln12HrOn = True Then
            bln12HrOn = False
            tbxBottomStatus.Text = "24-HOURS JUST ENGAGED"
        Else 'it was 24
            bln12HrOn = True
            tbxBottomStatus.Text = "12-HOURS JUST ENGAGED"
        End If
        ' SetButtons starts TimerBotLab again, so stopping it first restarts its interval from
        ' this click.
        TimerBotLab.Stop()
        SetButtons()
        IsBeepOn()
    End Sub

    ''' <summary>
    ''' Button Mode: Local/UTC
    ''' </summary>
    Private Sub ButLogMode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButLogMode.Click

        ' This is the time-zone counterpart of ButHrMode_Click and follows the same toggle, timer
        ' restart and SetButtons order.
        If blnLogLocal = True Then
            blnLogLocal = False
            tbxBottomStatus.Text = "UTC LOG JUST ENGAGED"
        Else 'it was utc false
            blnLogLocal = True
            tbxBottomStatus.Text = "LOCAL LOG JUST ENGAGED"
        End If
        TimerBotLab.Stop()
        SetButtons()
        IsBeepOn()
    End Sub

    Private Sub ButSounds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButSounds.Click
        ' Turning sounds off disables the Morse, voice and beep buttons but keeps their flags, so
        ' turning sounds back on restores the earlier choices.
        If blnSoundOn = True Then
            blnSoundOn = False
            tbxBottomStatus.Text = "SOUNDS JUST DISENGAGED"
            ButSounds.Text = "SOUNDS OFF"
            ButMorse.Enabled = False
            ButVoice.Enabled = False
            ButBeeps.Enabled = False
        Else 'they were off then
            blnSoundOn = True
            tbxBottomStatus.Text = "SOUNDS JUST ENGAGED"
            ButSounds.Text = "SOUNDS ON"
            ButMorse.Enabled = True
            ButVoice.Enabled = True
            ButBeeps.Enabled = True
            ' The confirmation beep plays only when beeps are already on.
            If blnBeepsOn Then
                My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
            End If
        End If
        ' Stop then Start restarts TimerBotLab's interval from the new status message.
        TimerBotLab.Stop()
        TimerBotLab.Start()
    End Sub

    Private Sub ButVoice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButVoice.Click
        ' Only the flag and the caption change here. OpenTextfile reads blnVoiceOn when choosing
        ' its sound.
        If blnVoiceOn = True Then
            blnVoiceOn = False
            tbxBottomStatus.Text = "VOICE JUST DISENGAGED"
            ButVoice.Text = "VOICE OFF"
        Else 'they were off then
            blnVoiceOn = True
            tbxBottomStatus.Text = "VOICE JUST ENGAGED"
            ButVoice.Text = "VOICE ON"
        End If
        TimerBotLab.Stop()
        TimerBotLab.Start()
    End Sub

    Private Sub ButBeeps_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButBeeps.Click
        If blnBeepsOn = True Then
            blnBeepsOn = False
            tbxBottomStatus.Text = "BEEPS JUST DISENGAGED"
            ButBeeps.Text = "BEEPS OFF"
        Else 'they were off then
            blnBeepsOn = True
            tbxBottomStatus.Text = "BEEPS JUST ENGAGED"
            ButBeeps.Text = "BEEPS ON"
            ' This plays without checking blnSoundOn. ButSounds disables this button when it turns
            ' sounds off.
            My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        End If
        TimerBotLab.Stop()
        TimerBotLab.Start()
    End Sub

    Private Sub ButMorse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButMorse.Click
        ' PlayMorseCode doesn't read this flag.
        If blnMorseOn = True Then
            blnMorseOn = False
            tbxBottomStatus.Text = "MORSE JUST DISENGAGED"
            ButMorse.Text = "MORSE OFF"
        Else 'they were off then
            blnMorseOn = True
            tbxBottomStatus.Text = "MORSE JUST ENGAGED"
            ButMorse.Text = "MORSE ON"
        End If
        TimerBotLab.Stop()
        TimerBotLab.Start()
    End Sub

    Private Sub PlayMorseCode()

        Dim strPart As String
        Dim intCtr As Integer
        ' Each character of csname plays its clip in turn. WaitToComplete blocks the calling
        ' thread until the whole call sign has played, so "W1AW" plays four clips one after
        ' another. An empty csname plays nothing, and csname must not be Nothing.
        For intCtr = 0 To csname.Length - 1
            strPart = csname.Substring(intCtr, 1)
            ' Matching is case-sensitive and covers only uppercase letters, digits and the five
            ' listed signs. Any other character, such as a lowercase letter, a space or a hyphen,
            ' is skipped silently.
            If strPart = "A" Then
                My.Computer.Audio.Play(My.Resources.mca, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "B" Then
                My.Computer.Audio.Play(My.Resources.mcb, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "C" Then
                My.Computer.Audio.Play(My.Resources.mcc, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "D" Then
                My.Computer.Audio.Play(My.Resources.mcd, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "E" Then
                My.Computer.Audio.Play(My.Resources.mce, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "F" Then
                My.Computer.Audio.Play(My.Resources.mcf, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "G" Then
                My.Computer.Audio.Play(My.Resources.mcg, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "H" Then
                My.Computer.Audio.Play(My.Resources.mch, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "I" Then
                My.Computer.Audio.Play(My.Resources.mci, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "J" Then
                My.Computer.Audio.Play(My.Resources.mcj, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "K" Then
                My.Computer.Audio.Play(My.Resources.mck, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "L" Then
                My.Computer.Audio.Play(My.Resources.mcl, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "M" Then
                My.Computer.Audio.Play(My.Resources.mcm, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "N" Then
                My.Computer.Audio.Play(My.Resources.mcn, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "O" Then
                My.Computer.Audio.Play(My.Resources.mco, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "P" Then
                My.Computer.Audio.Play(My.Resources.mcp, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "Q" Then
                My.Computer.Audio.Play(My.Resources.mcq, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "R" Then
                My.Computer.Audio.Play(My.Resources.mcr, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "S" Then
                My.Computer.Audio.Play(My.Resources.mcs, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "T" Then
                My.Computer.Audio.Play(My.Resources.mct, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "U" Then
                My.Computer.Audio.Play(My.Resources.mcu, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "V" Then
                My.Computer.Audio.Play(My.Resources.mcv, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "W" Then
                My.Computer.Audio.Play(My.Resources.mcw, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "X" Then
                My.Computer.Audio.Play(My.Resources.mcx, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "Y" Then
                My.Computer.Audio.Play(My.Resources.mcy, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "Z" Then
                My.Computer.Audio.Play(My.Resources.mcz, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "1" Then
                My.Computer.Audio.Play(My.Resources.mc1, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "2" Then
                My.Computer.Audio.Play(My.Resources.mc2, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "3" Then
                My.Computer.Audio.Play(My.Resources.mc3, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "4" Then
                My.Computer.Audio.Play(My.Resources.mc4, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "5" Then
                My.Computer.Audio.Play(My.Resources.mc5, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "6" Then
                My.Computer.Audio.Play(My.Resources.mc6, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "7" Then
                My.Computer.Audio.Play(My.Resources.mc7, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "8" Then
                My.Computer.Audio.Play(My.Resources.mc8, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "9" Then
                My.Computer.Audio.Play(My.Resources.mc9, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "0" Then
                My.Computer.Audio.Play(My.Resources.mc0, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "." Then 'Period
                My.Computer.Audio.Play(My.Resources.mcprd, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "," Then ' Comma
                My.Computer.Audio.Play(My.Resources.mccom, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "?" Then 'Question Mark
                My.Computer.Audio.Play(My.Resources.mcqmk, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "/" Then 'Forward Slash
                My.Computer.Audio.Play(My.Resources.mcfws, AudioPlayMode.WaitToComplete)
            ElseIf strPart = "@" Then 'At Sign
                My.Computer.Audio.Play(My.Resources.mcats, AudioPlayMode.WaitToComplete)
            End If
        Next intCtr
    End Sub

#Region "Under Hood"
    ''' <summary>
    ''' Button Log Your Call Sign or Event Name as a Regular ID
    ''' </summary>
    Private Sub ButLogID_Click(sender As Object, e As EventArgs) Handles ButLogID.Click
        ' When the name lookup failed, the contact text is kept and the box focused, and the FCC
        ' lookup button is enabled with a hand cursor.
        If lblLicName.Text.Contains("... Unable to find name!") Then
            strContact = tbxContact.Text
            tbxContact.Focus()
            tbxContact.Text = strContact
            ButFCC.Enabled = True
            ButFCC.Cursor = Cursors.Hand
        End If
        ' These two values make SetButtons show the due/last labels the next time it runs.
        blnLogId = True
        blnClearHit = False

        ' TimerRemain is stopped here and started again below, so its count restarts from this
        ' log.
        OverTimer.Stop()
        TimerRemain.Stop()

        ' The count continues from the rows OpenTextfile loaded.
        logcountstat += 1
        lblStatNumIDs.Text = logcountstat.ToString
        ButTimerClr.Visible = False
        tbxBottomStatus.Text = csname & " ID JUSTED LOGGED!"
        ' A frequency box left empty logs the last frequency.
        If IsNumeric(tbxFreq.Text) Then dbiFreq = tbxFreq.Text
        ButPrint.Enabled = True
        ButPreview.Enabled = True

        ' LogID runs after logcountstat and dbiFreq are updated, so it sees the new values.
        LogID()

        ' Disabling the button after LogID means a further click can't reach this handler until
        ' the button is enabled again.
        ButLogID.Enabled = False
        ButLogID.Text = "PLEASE WAIT"
        TimerBotLab.Stop()
        TimerLogButLock.Start()
        TimerBotLab.Start()
        TimerRemain.Start()
        IsBeepOn()
    End Sub
#End Region

End Class
