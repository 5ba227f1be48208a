' These methods keep a logging clock form's display and controls in step with its shared
' form-level state. CentralZone, MountainZone and PacificZone each read the local and UTC clock
' into shared fields and pick a daylight or standard abbreviation. Each writes the two times into
' the top and bottom label pairs, as bln12HrOn and blnLogLocal direct, then fills three other-zone
' labels at fixed hour offsets. FormLogClock_Show loads saved settings when the form is shown, and
' StartButtons turns dbiFreq, strMode, the hour/log flags, the sound flags and the callsign into
' control states. GetCSName and LoadCSlist read the colon-delimited file at foldPast, and
' resetListBoxes refills the frequency lists with band edge values.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class FormLogClock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the clock labels for a Central local zone. It writes only into the shared fields
    ''' dateLocalNow, utcNow, ctz, dls, strLZ and the othernow/otherzone strings, and the labels are
    ''' built from those fields.
    ''' </summary>
    Private Sub CentralZone(sender As Object, e As EventArgs)
        ' A Static local keeps its value between calls of this method. It is True only while the
        ' nested call below is running, so the method recurses at most one level.
        Static blnRecalled As Boolean

        dateLocalNow = Date.Now()
        utcNow = Date.UtcNow
        ctz = TimeZone.CurrentTimeZone

        dls = ctz.IsDaylightSavingTime(Now)

        ' Compares formatted text, so this only matches under a culture whose long time pattern
        ' yields exactly this string. When it matches, the method runs once more from the top and
        ' re-reads the clock and the zone state.
        If dateLocalNow.ToLongTimeString = "2:00:00 AM" And Not blnRecalled Then
            blnRecalled = True
            ' The clock fields are form-level, so the nested call overwrites them. When it
            ' returns, this outer call goes on with the values just re-read and writes the labels
            ' a second time.
            CentralZone(sender, e)
            ' Reset after the nested call, so the next outer call that lands on the same text can
            ' recurse again.
            blnRecalled = False
        End If

        ' dls comes from IsDaylightSavingTime for the current moment on the machine's zone, so the
        ' abbreviation follows the computer's zone setting rather than any stored choice.
        If dls Then
            strLZ = "CDT"
        Else
            strLZ = "CST"

        End If

        ' The four branches cover every combination of the two flags. The 12-hour branches use the
        ' culture's long time pattern, and the 24-hour ones force HH:mm:ss. blnLogLocal True puts
        ' local on top and UTC below; False swaps them. Dates are always the culture's short date.
        If bln12HrOn = True And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = True And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        End If

        ' Offsets from Central local time are Eastern +1, Mountain -1 and Pacific -2. For example,
        ' local 14:30 gives 15:30, 13:30 and 12:30. DateAdd moves the whole date, so 23:30 +1
        ' shows 00:30, and only the time is displayed.
        If bln12HrOn = True Then
            othernow1 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToShortTimeString
            othernow2 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToShortTimeString
            othernow3 = DateAdd(DateInterval.Hour, -2, dateLocalNow).ToShortTimeString
        Else
            othernow1 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToString("HH:mm")
            othernow2 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToString("HH:mm")
            othernow3 = DateAdd(DateInterval.Hour, -2, dateLocalNow).ToString("HH:mm")
        End If

        otherzone1 = "EASTERN"
        otherzone2 = "MOUNTAIN"
        otherzone3 = "PACIFIC"

        ' Each extra-zone label holds two lines, the zone name then the time, split by vbCrLf.
        lblExZone1.Text = otherzone1 & vbCrLf & othernow1
        lblExZone2.Text = otherzone2 & vbCrLf & othernow2
        lblExZone3.Text = otherzone3 & vbCrLf & othernow3

    End Sub

#Region "OtherZones"
    ''' <summary>
    ''' Same steps as CentralZone for a Mountain local zone: it recurses once on the same time text,
    ''' chooses MDT or MST, fills the same labels, and uses offsets of Eastern +2, Central +1 and
    ''' Pacific -1.
    ''' </summary>
    Private Sub MountainZone(sender As Object, e As EventArgs)
        Static blnRecalled As Boolean

        dateLocalNow = Date.Now()
        utcNow = Date.UtcNow
        ctz = TimeZone.CurrentTimeZone

        dls = ctz.IsDaylightSavingTime(Now)

        ' Same single-level re-entry as in CentralZone, guarded by this method's own Static flag.
        If dateLocalNow.ToLongTimeString = "2:00:00 AM" And Not blnRecalled Then
            blnRecalled = True
            MountainZone(sender, e)
            blnRecalled = False
        End If

        If dls Then
            strLZ = "MDT"
        Else
            strLZ = "MST"

        End If

        If bln12HrOn = True And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = True And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        End If


        ' Example: local 09:15 gives Eastern 11:15, Central 10:15 and Pacific 08:15. In 12-hour
        ' mode these use the culture's short time pattern, otherwise HH:mm.
        If bln12HrOn = True Then
            othernow1 = DateAdd(DateInterval.Hour, 2, dateLocalNow).ToShortTimeString
            othernow2 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToShortTimeString
            othernow3 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToShortTimeString
        Else
            othernow1 = DateAdd(DateInterval.Hour, 2, dateLocalNow).ToString("HH:mm")
            othernow2 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToString("HH:mm")
            othernow3 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToString("HH:mm")
        End If

        otherzone1 = "EASTERN"
        otherzone2 = "CENTRAL"
        otherzone3 = "PACIFIC"

        lblExZone1.Text = otherzone1 & vbCrLf & othernow1
        lblExZone2.Text = otherzone2 & vbCrLf & othernow2
        lblExZone3.Text = otherzone3 & vbCrLf & othernow3

    End Sub

    ''' <summary>
    ''' Same steps as CentralZone for a Pacific local zone: it recurses once on the same time text,
    ''' chooses PDT or PST, fills the same labels, and shows the three other zones at +3, +2 and +1
    ''' hours.
    ''' </summary>
    Private Sub PacificZone(sender As Object, e As EventArgs)
        Static blnRecalled As Boolean

        dateLocalNow = Date.Now()
        utcNow = Date.UtcNow
        ctz = TimeZone.CurrentTimeZone

        dls = ctz.IsDaylightSavingTime(Now)

        ' Guarded re-entry with this method's own Static flag, as in the other two zone methods.
        If dateLocalNow.ToLongTimeString = "2:00:00 AM" And Not blnRecalled Then
            blnRecalled = True
            PacificZone(sender, e)
            blnRecalled = False
        End If

        If dls Then
            strLZ = "PDT"
        Else
            strLZ = "PST"

        End If

        If bln12HrOn = True And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = True And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToLongTimeString 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToLongTimeString 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ

            lblBottomTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"

        ElseIf bln12HrOn = False And blnLogLocal = False Then
            lblBottomTime.Text = dateLocalNow.ToString("HH:mm:ss") 'LocalDate and Time
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ

            lblTopTime.Text = utcNow.ToString("HH:mm:ss") 'UTCDate and Time
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"

        End If

        ' All three offsets are positive. For example, local 22:00 gives Eastern 01:00, Central
        ' 00:00 and Mountain 23:00.
        If bln12HrOn = True Then
            othernow1 = DateAdd(DateInterval.Hour, 3, dateLocalNow).ToShortTimeString
            othernow2 = DateAdd(DateInterval.Hour, 2, dateLocalNow).ToShortTimeString
            othernow3 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToShortTimeString
        Else
            othernow1 = DateAdd(DateInterval.Hour, 3, dateLocalNow).ToString("HH:mm")
            othernow2 = DateAdd(DateInterval.Hour, 2, dateLocalNow).ToString("HH:mm")
            othernow3 = DateAdd(DateInterval.Hour, 1, dateLocalNow).ToString("HH:mm")
        End If

        otherzone1 = "EASTERN"
        otherzone2 = "CENTRAL"
        otherzone3 = "MOUNTAIN"

        lblExZone1.Text = otherzone1 & vbCrLf & othernow1
        lblExZone2.Text = otherzone2 & vbCrLf & othernow2
        lblExZone3.Text = otherzone3 & vbCrLf & othernow3

    End Sub

#End Region

    ''' <summary>
    ''' Runs on the form's Shown event and copies saved settings into form fields before anything
    ''' reads them.
    ''' </summary>
    Private Sub FormLogClock_Show(sender As Object, e As EventArgs) Handles Me.Shown

        'On Form Show Get CallSign from the settings

        csname = My.Settings.csname
        blnPreviousLog = My.Settings.blnPreviousLog
        strPathFileName = My.Settings.strPathFileName
        strPSIDtxt = My.Settings.strPSIDtxt
        blnFCCbut = My.Settings.blnFCCbut

        ' The callsign text "HAM" marks the generic operator. It sets blnCSHamOn, which
        ' StartButtons later uses to rebuild the same fixed log name and labels.
        If csname = "HAM" Then
            csname = "HAM"
            lblStatOp.Text = "HAM"
            blnCSHamOn = True
            csFileLog = "HAM_Station_ID_Log"
            strPSIDtxt = "HAM"
        Else
            blnCSHamOn = False
        End If

        ' The saved frequency is kept as text. CDbl then parses it, which throws if the text is
        ' not numeric.
        dbiFreq = CStr(My.Settings.dbiFreq)
        ' Zero is treated as no saved frequency. It falls back to 1800 on 160 m with SSB mode and
        ' checks the matching radio buttons.
        If CDbl(dbiFreq) = 0 Then
            dbiFreq = "1800"
            lbx160.Visible = True 'Load band 160 frequencies
            lbx160.SelectedItem = "1800" 'Show first item on list box 160M
            strMode = "SSB"
            rbModeSSB.Checked = True
            strBand = "160"
            rb160.Checked = True
        End If

        ' Called last, after the callsign, log name and frequency fields have been set from
        ' settings.
        OpenTextfile()

    End Sub

    ''' <summary>
    ''' Derives every start-up control state from the shared fields. It re-parses dbiFreq on every
    ''' comparison, so dbiFreq must hold numeric text.
    ''' </summary>
    Private Sub StartButtons(sender As Object, e As EventArgs)

        'Radio Buttons

        'Radio Button 160 Meters
        If CDbl(dbiFreq) >= 1800 And CDbl(dbiFreq) <= 2000 Then
            rb160.Checked = True
            rb160.ForeColor = Color.Lime
            lblBandPlan.Text = "160m: 1800-2000 KHz"
            lbx160.Visible = True

        ElseIf CDbl(dbiFreq) >= 3500 And CDbl(dbiFreq) <= 4000 Then 'Radio Button 80 Meters
            rb80.ForeColor = Color.Lime
            lblBandPlan.Text = "80m: 3500-4000 KHz"
            rb80.Checked = True
            lbx80.Visible = True

        ElseIf CDbl(dbiFreq) >= 5332 And CDbl(dbiFreq) <= 5405 Then 'Radio Button 60 Meters
            rb60.ForeColor = Color.Lime
            lblBandPlan.Text = "60m: 5322-5405 KHz"
            rb60.Checked = True
            lbx60.Visible = True

        ElseIf CDbl(dbiFreq) >= 7000 And CDbl(dbiFreq) <= 7300 Then 'Radio Button 40 Meters
            rb40.ForeColor = Color.Lime
            lblBandPlan.Text = "40m: 7000-7300 KHz"
            rb40.Checked = True
            lbx40.Visible = True

        ElseIf CDbl(dbiFreq) >= 14000 And CDbl(dbiFreq) <= 14350 Then 'Radio Button 20 Meters
            rb20.ForeColor = Color.Lime
            lblBandPlan.Text = "20m: 14000-14350 KHz"
            rb20.Checked = True
            lbx20.Visible = True

        ElseIf CDbl(dbiFreq) >= 28000 And CDbl(dbiFreq) <= 29700 Then 'Radio Button 10 Meters
            rb10.ForeColor = Color.Lime
            lblBandPlan.Text = "10m: 28000-29700 KHz"
            rb10.Checked = True
            lbx10.Visible = True

        ElseIf CDbl(dbiFreq) >= 50000 And CDbl(dbiFreq) <= 54000 Then 'Radio Button 6 Meters
            rb6m.ForeColor = Color.Lime
            lblBandPlan.Text = "6m: 50000-54000 KHz"
            rb6m.Checked = True
            lbx6m.Visible = True

        ElseIf CDbl(dbiFreq) >= 144000 And CDbl(dbiFreq) <= 148000 Then 'Radio Button 2 Meters
            rb2m.ForeColor = Color.Lime
            lblBandPlan.Text = "2m: 144000-148000 KHz"
            rb2m.Checked = True
            lbx2m.Visible = True

        ElseIf CDbl(dbiFreq) >= 420000 And CDbl(dbiFreq) <= 450000 Then '70 Centimeters
            rb70cm.ForeColor = Color.Lime
            lblBandPlan.Text = "70cm: 420000-450000 KHz"
            rb70cm.Checked = True
            lbx70cm.Visible = True

        Else
            rbOther.ForeColor = Color.Lime
            lblBandPlan.Text = "Other Band: 10-999999.999 KHz"
            rbOther.Checked = True
            lbxOther.Visible = True
        End If

        'Populate Frequency Text Box
        tbxFreq.Text = dbiFreq

        'Populate Contact DropDown

        lbxContact.SelectedItem = "CQ"

        ' Only the four listed mode strings pick their own button. An empty or unrecognised
        ' strMode selects, focuses and colours the Other mode button.
        If strMode = "SSB" Then
            rbModeSSB.Checked = True
            rbModeSSB.Focus()
            rbModeSSB.ForeColor = Color.Lime
        ElseIf strMode = "CW" Then
            rbModeCW.Checked = True
            rbModeCW.Focus()
            rbModeCW.ForeColor = Color.Lime
        ElseIf strMode = "RTTY" Then
            rbModeRTTY.Checked = True
            rbModeRTTY.Focus()
            rbModeRTTY.ForeColor = Color.Lime
        ElseIf strMode = "Dig" Then
            rbModeDig.Checked = True
            rbModeDig.Focus()
            rbModeDig.ForeColor = Color.Lime
        Else
            rbModeOther.Checked = True
            rbModeOther.Focus()
            rbModeOther.ForeColor = Color.Lime
        End If

        ' Exactly one date column and one time column are set to a nonzero width, and width 0
        ' hides the rest. For example, 24-hour UTC shows only colDateUTC (100) and colTimeUTC24
        ' (110).
        If bln12HrOn = True And blnLogLocal = True Then
            ButHrMode.Text = "12-HOURS"
            ButLogMode.Text = "LOCAL"
            colDateLocal.Width = 100
            colTimeLocal12.Width = 110
            colTimeLocal24.Width = 0
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0

        ElseIf bln12HrOn = True And blnLogLocal = False Then
            ButHrMode.Text = "12-HOURS"
            ButLogMode.Text = "UTC"
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 110
            colTimeUTC24.Width = 0

        ElseIf bln12HrOn = False And blnLogLocal = True Then
            ButHrMode.Text = "24-HOURS"
            ButLogMode.Text = "LOCAL"
            colDateLocal.Width = 100
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 110
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0
        Else
            ButHrMode.Text = "24-HOURS"
            ButLogMode.Text = "UTC"
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 110
        End If

        ' The three sound buttons are enabled only when blnSoundOn is set. Their ON/OFF captions
        ' below still follow each flag whether or not they are enabled.
        If blnSoundOn = True Then
            ButMorse.Enabled = True
            ButVoice.Enabled = True
            ButBeeps.Enabled = True
            ButSounds.Text = "SOUNDS ON"
        Else
            ButMorse.Enabled = False
            ButVoice.Enabled = False
            ButBeeps.Enabled = False
            ButSounds.Text = "SOUNDS OFF"
        End If

        If blnMorseOn Then
            ButMorse.Text = "MORSE ON"
        Else
            ButMorse.Text = "MORSE OFF"
        End If

        If blnVoiceOn Then
            ButVoice.Text = "VOICE ON"
        Else
            ButVoice.Text = "VOICE OFF"
        End If

        If blnBeepsOn Then
            ButBeeps.Text = "BEEPS ON"
        Else
            ButBeeps.Text = "BEEPS OFF"
        End If

        ' When blnCSHamOn is False, the log name is built from the callsign text. For example,
        ' csname "ABC" gives "ABC_Station_ID_Log", and the status line greets that callsign.
        If blnCSHamOn = True Then
            csname = "HAM"
            lblCallsign.Text = csname
            csFileLog = "HAM_Station_ID_Log"
            lblStatOp.Text = "HAM"
            tbxBottomStatus.Text = "WELCOME HAM!"
            strPSIDtxt = "HAM"
        Else
            lblCallsign.Text = csname
            csFileLog = csname & "_Station_ID_Log"
            lblStatOp.Text = csname
            tbxBottomStatus.Text = "WELCOME BACK " & csname & "!"
        End If
        ' The bottom-label timer is stopped before WritePSIDlabs runs, so the welcome text just
        ' written is not followed by any further TimerBotLab ticks started from here.
        TimerBotLab.Stop()
        WritePSIDlabs()

    End Sub

#Region "Contact Scanner"

    ''' <summary>
    ''' Looks up tbxContact.Text in the colon-delimited file at foldPast. It falls back to FccLookUp
    ''' when nothing is found.
    ''' </summary>
    Private Sub GetCSName()

        Dim backtoform As String = "" 'To hold return value of a sub

        Using MyReader As New TextFieldParser(foldPast)
            MyReader.TextFieldType = FieldType.Delimited
            MyReader.SetDelimiters(":")
            While Not MyReader.EndOfData
                Try
                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow

                        ' Contains on the row array is an exact match against whole fields, not a
                        ' substring test. For a matching row, backtoform takes each field in turn
                        ' and so ends with that row's last field. A later matching row overwrites
                        ' it: the row "X1:Jo:Town" searched for "X1" yields "Town".
                        If currentRow.Contains(tbxContact.Text) = True Then
                            backtoform = currentField

                        End If
                    Next
                Catch ex As Exception

                    ' A line that fails to parse is skipped; a match found so far is kept. The
                    ' loop then carries on with the next line.

                End Try
            End While
        End Using

        ' Stays empty when no row matched, or when the last field of the final matching row was
        ' empty, and either case sends the lookup to FccLookUp.
        If backtoform = "" Then
            FccLookUp()
        Else
            ' A found entry is shown next to the contact text, and the FCC button is disabled with
            ' a plain cursor so no lookup is started for it.
            lblLicName.Text = tbxContact.Text & "... " & backtoform
            ButFCC.Enabled = False
            ButFCC.Cursor = Cursors.Arrow
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Rebuilds the contact list from the file at foldPast. Clearing first means repeated calls do
    ''' not pile up entries.
    ''' </summary>
    Private Sub LoadCSlist()

        lbxContact.Items.Clear()

        'Open the file directory from MyReader file
        Using MyReader As New TextFieldParser(foldPast)
            MyReader.TextFieldType = FieldType.Delimited
            MyReader.SetDelimiters(":")
            While Not MyReader.EndOfData
                Try
                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow

                        ' Adds each field whose text equals the row's first field, which always
                        ' includes the first field itself.
                        If currentField = currentRow(0) Then

                            'Parse only the First CallSign
                            lbxContact.Items.Add(currentField)
                        End If
                    Next
                Catch ex As Exception
                    ' The message box result is ignored, and the loop goes on with the next line,
                    ' so one bad line does not stop the load.
                    MsgBox("Error", MsgBoxStyle.OkCancel, "Error Loading Contacts")
                End Try
            End While
        End Using

        ' The list is always left with "CQ" as the chosen contact, whatever the file held.
        strContact = "CQ"
        lbxContact.SelectedItem = strContact
    End Sub

    ''' <summary>
    ''' Refills the frequency lists with band edge values in kHz, in low/high pairs. Each list is
    ''' cleared before adding, so calling this again does not duplicate items.
    ''' </summary>
    Private Sub resetListBoxes()

        ' The combo box gets every band edge in ascending order, including 902000 and 928000.
        ' StartButtons' ranges put those two values in the Other band.
        cmbFreq.Items.Clear()
        cmbFreq.Items.Add("1800")
        cmbFreq.Items.Add("2000")
        cmbFreq.Items.Add("3500")
        cmbFreq.Items.Add("4000")

        cmbFreq.Items.Add("5332")
        cmbFreq.Items.Add("5405")
        cmbFreq.Items.Add("7000")
        cmbFreq.Items.Add("7300")
        cmbFreq.Items.Add("14000")
        cmbFreq.Items.Add("14350")
        cmbFreq.Items.Add("28000")
        cmbFreq.Items.Add("29700")
        cmbFreq.Items.Add("50000")
        cmbFreq.Items.Add("54000")
        cmbFreq.Items.Add("144000")
        cmbFreq.Items.Add("148000")
        cmbFreq.Items.Add("420000")
        cmbFreq.Items.Add("450000")
        cmbFreq.Items.Add("902000")
        cmbFreq.Items.Add("928000")

        lbx160.Items.Clear()
        lbx160.Items.Add("1800")
        lbx160.Items.Add("2000")

        lbx80.Items.Clear()
        lbx80.Items.Add("3500")
        lbx80.Items.Add("4000")

        lbx40.Items.Clear()
        lbx40.Items.Add("7000")
        lbx40.Items.Add("7300")

        lbx20.Items.Clear()
        lbx20.Items.Add("14000")
        lbx20.Items.Add("14350")

        lbx10.Items.Clear()
        lbx10.Items.Add("28000")
        lbx10.Items.Add("29700")

        lbx6m.Items.Clear()
        lbx6m.Items.Add("50000")
        lbx6m.Items.Add("54000")

        lbx2m.Items.Clear()
        lbx2m.Items.Add("144000")
        lbx2m.Items.Add("148000")

        lbx70cm.Items.Clear()
        lbx70cm.Items.Add("420000")
        lbx70cm.Items.Add("450000")

        ' lbxOther holds the 902000 to 928000 pair, the same values StartButtons maps to the Other
        ' band.
        lbxOther.Items.Clear()
        lbxOther.Items.Add("902000")
        lbxOther.Items.Add("928000")

    End Sub

End Class
