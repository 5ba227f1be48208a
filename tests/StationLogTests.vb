Imports System.IO
Imports RALLAVO.My

' The Station Log, opened through the launcher on a first run's settings, with the contacts file
' installed where the program reads it, as the start command does.
Public Class StationLogTests
    ''' <summary>
    ''' The contacts file holds one contact per line as call, colon and name; tests that change it
    ''' restore its text afterwards.
    ''' </summary>
    Private Shared ReadOnly Contacts As String = FileIO.SpecialDirectories.ProgramFiles & "\RALLAVO\LogClock\LookUpPast.txt"
    ''' <summary>
    ''' Friend so ClockTests can delete the log before it opens the station log.
    ''' </summary>
    Friend Const HamLog As String = "C:\KB3SWWlogs\HAM_Station_ID_Log.txt"

    ''' <summary>
    ''' Returns the default FormLogClock instance after a launch on default settings; the contacts
    ''' file is copied from the test output's LogClock folder only when it is not already installed.
    ''' </summary>
    Friend Shared Function OpenLog(Optional answerWelcome As Boolean = False) As FormLogClock
        If Not File.Exists(Contacts) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LogClock", "LookUpPast.txt"), Contacts)
        ' Resetting settings gives the first-run state, such as 160 m at 1800 kHz, that the tests
        ' expect.
        MySettings.Default.Reset()
        ' Pass answerWelcome when the launch will show a message, such as the welcome for an
        ' existing log or the contact load error.
        If answerWelcome Then Ui.AnswerNextDialog(DialogResult.OK)
        Ui.Launcher().ButStationLog.PerformClick()
        ' DoEvents lets the messages queued by opening the form be handled before the form is
        ' returned.
        Application.DoEvents()
        Return MyProject.Forms.FormLogClock
    End Function

    ''' <summary>
    ''' Runs a test on a station log opened over a deleted log file and closes the form in Finally,
    ''' so the close-time save runs even when an assertion fails and later code finds the log
    ''' written.
    ''' </summary>
    Private Shared Sub WithNewLog(test As Action(Of FormLogClock))
        Ui.Run(Sub()
                   File.Delete(HamLog)
                   Dim log = OpenLog()
                   Try
                       test(log)
                   Finally
                       log.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsContactsBandAndClocks()
        WithNewLog(Sub(log)
                       Assert.Equal({"CQ", "QRZ", "QST"}, log.lbxContact.Items.Cast(Of String)().Take(3))
                       Assert.Equal("CQ", log.lbxContact.SelectedItem)
                       ' The first contact is selected on open, and its stored name is shown after
                       ' the call and three dots.
                       Assert.Equal("CQ... Calling any station", log.lblLicName.Text)
                       ' The zone labels are read after one tick of TmrZones: the top one is the
                       ' local abbreviation and the three extra ones are the eastern, mountain and
                       ' pacific zones.
                       Ui.CallPrivate(log, "TmrZones_Tick", log, EventArgs.Empty)
                       Assert.Equal(If(TimeZoneInfo.Local.IsDaylightSavingTime(Date.Now), "CDT", "CST"), log.lblTopZone.Text)
                       Assert.Equal("UTC", log.lblBottomZone.Text)
                       Assert.StartsWith("EASTERN", log.lblExZone1.Text)
                       Assert.StartsWith("MOUNTAIN", log.lblExZone2.Text)
                       Assert.StartsWith("PACIFIC", log.lblExZone3.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunShows160mAt1800kHzThroughout()
        WithNewLog(Sub(log)
                       Assert.True(log.rb160.Checked)
                       Assert.Equal(Color.Lime, log.rb160.ForeColor)
                       Assert.NotEqual(Color.Lime, log.rbOther.ForeColor)
                       Assert.True(log.lbx160.Visible)
                       Assert.False(log.lbxOther.Visible)
                       Assert.Equal("160m: 1800-2000 KHz", log.lblBandPlan.Text)
                       Assert.Equal("1800", log.tbxFreq.Text)
                       log.ButLogID.PerformClick()
                       ' Column 8 of a logged row is the band, so even the first ID carries 160.
                       Assert.Equal("160", log.lvLog.Items(0).SubItems(8).Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LogIdNowAddsARowAndSetsTheNextIdDue()
        WithNewLog(Sub(log)
                       log.ButLogID.PerformClick()
                       ' A row has ten columns; after the date and times, columns 6 to 9 hold
                       ' frequency, mode, band and contact.
                       Dim row = log.lvLog.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
                       Assert.Equal(10, row.Length)
                       Assert.Equal({"1800", "SSB", "160", "CQ"}, row.Skip(6))
                       Assert.Equal(Date.Now.ToShortDateString(), row(0))
                       Assert.Equal("1", log.lblStatNumIDs.Text)
                       ' The next ID is due ten minutes after the press: at 14:00:00 the parsed
                       ' due time must fall between 14:09:57 and 14:10:01.
                       Assert.InRange(Date.Parse(log.labLogTimeDue.Text), Date.Now.AddMinutes(10).AddSeconds(-3), Date.Now.AddMinutes(10).AddSeconds(1))
                       Assert.Equal(log.lvLog.Items(0).SubItems(1).Text, log.labLogTimeLast.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CountdownWarnsThenShowsOverdueAndTheThirtyMinuteMessage()
        WithNewLog(Sub(log)
                       log.ButLogID.PerformClick()
                       ' Sets the private due time to now plus the given span and runs one tick of
                       ' TimerRemain, so each stage of the countdown is reached without waiting.
                       Dim tickAt = Sub(left As TimeSpan)
                                        Ui.SetPrivate(log, "dtrLogTimeDue", Date.Now.Add(left))
                                        Ui.CallPrivate(log, "TimerRemain_Tick", log, EventArgs.Empty)
                                    End Sub
                       ' Two minute digits sort as text below "1:00"; they stay in the first band.
                       tickAt(TimeSpan.FromSeconds(600.5))
                       ' 600.5 seconds show as 10:00: the extra half second absorbs the time spent
                       ' before the tick, as 299.5 below shows 4:59.
                       Assert.Equal("10:00", log.labLogTimeLeft.Text)
                       Assert.Equal(Color.Lime, log.labLogTimeLeft.ForeColor)
                       tickAt(TimeSpan.FromSeconds(299.5))
                       Assert.Equal("4:59", log.labLogTimeLeft.Text)
                       Assert.Equal(Color.Lime, log.labLogTimeLeft.ForeColor)
                       tickAt(TimeSpan.FromSeconds(90.5))
                       ' The colour steps down as time runs out: lime at 4:59, yellow at 1:30,
                       ' orange at 0:30, white at 0:10, then the status box gives the alert at
                       ' 0:05.
                       Assert.Equal(Color.Yellow, log.labLogTimeLeft.ForeColor)
                       tickAt(TimeSpan.FromSeconds(30.5))
                       Assert.Equal(Color.Orange, log.labLogTimeLeft.ForeColor)
                       tickAt(TimeSpan.FromSeconds(10.5))
                       Assert.Equal(Color.White, log.labLogTimeLeft.ForeColor)
                       tickAt(TimeSpan.FromSeconds(5.5))
                       Assert.Equal("10-SECOND ALERT!!!", log.tbxBottomStatus.Text)
                       ' Half a second past due, the caption changes to the overdue form, the time
                       ' turns red and OverTimer starts.
                       tickAt(TimeSpan.FromSeconds(-0.5))
                       Assert.Equal("ID WAS DUE BY", log.lblNextID.Text)
                       Assert.Equal(Color.Red, log.labLogTimeLeft.ForeColor)
                       Assert.True(log.OverTimer.Enabled)
                       ' Moving the log start thirty minutes and a fraction back makes the next
                       ' OverTimer tick find half an hour elapsed; its question is answered OK,
                       ' which clears the timer and stops OverTimer.
                       Ui.SetPrivate(log, "logstarttime", Date.Now.AddMinutes(-30).AddSeconds(-0.3))
                       Ui.AnswerNextDialog(DialogResult.OK)
                       Ui.CallPrivate(log, "OverTimer_Tick", log, EventArgs.Empty)
                       Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Still Rag-Chewing?"))
                       Assert.Equal("TIMER CLEARED", log.tbxBottomStatus.Text)
                       Assert.False(log.OverTimer.Enabled)
                       ' The next ID shows the normal captions again.
                       Ui.CallPrivate(log, "TimerLogButLock_Tick", log, EventArgs.Empty)
                       log.ButLogID.PerformClick()
                       Assert.Equal({"NEXT ID DUE BY", "OVERDUE IN"}, {log.lblNextID.Text, log.lblLeftID.Text})
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClearTimerStopsTheCountdown()
        WithNewLog(Sub(log)
                       log.ButLogID.PerformClick()
                       Ui.CallPrivate(log, "TimerLogButLock_Tick", log, EventArgs.Empty)
                       log.ButTimerClr.PerformClick()
                       Assert.False(log.TimerRemain.Enabled)
                       Assert.False(log.labLogTimeDue.Visible)
                       Assert.Equal("TIMER CLEARED", log.tbxBottomStatus.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TogglesSwitchColumnsLabelsAndSounds()
        WithNewLog(Sub(log)
                       log.ButHrMode.PerformClick()
                       Assert.Equal("24-HOURS", log.ButHrMode.Text)
                       ' Each time mode shows one of two columns by width: 24-hour mode sets the
                       ' 24-hour local column to 110 and the 12-hour one to 0.
                       Assert.Equal(110, log.colTimeLocal24.Width)
                       Assert.Equal(0, log.colTimeLocal12.Width)
                       log.ButLogMode.PerformClick()
                       Assert.Equal("UTC", log.ButLogMode.Text)
                       ' UTC logging widens the UTC date to 100 and the 24-hour UTC time to 110
                       ' and labels the mode 24-HR UTC.
                       Assert.Equal(100, log.colDateUTC.Width)
                       Assert.Equal(110, log.colTimeUTC24.Width)
                       Assert.Equal("24-HR UTC", log.labPSID.Text)
                       log.ButVoice.PerformClick()
                       log.ButBeeps.PerformClick()
                       log.ButMorse.PerformClick()
                       Assert.Equal({"VOICE OFF", "BEEPS OFF", "MORSE OFF"}, {log.ButVoice.Text, log.ButBeeps.Text, log.ButMorse.Text})
                       log.ButSounds.PerformClick()
                       Assert.Equal("SOUNDS OFF", log.ButSounds.Text)
                       ' Turning all sounds off disables the Morse button as well.
                       Assert.False(log.ButMorse.Enabled)
                   End Sub)
        ' Run after the form is closed: every toggle pressed above must have been stored as False
        ' at close.
        Ui.Run(Sub() Assert.False(MySettings.Default.bln12HrOn OrElse MySettings.Default.blnLogLocal OrElse MySettings.Default.blnSoundOn))
    End Sub

    <Fact>
    Public Sub EnterACallsignSavesTheLogAndSwitchesToTheNewCallsLog()
        WithNewLog(Sub(log)
                       ' The new call's log is deleted so its line count at the end comes only
                       ' from this test.
                       File.Delete("C:\KB3SWWlogs\K1ABC_Station_ID_Log.txt")
                       log.ButLogID.PerformClick()
                       ' The callsign is answered in lower case and must come back as K1ABC in the
                       ' label and in the file name.
                       Ui.AnswerNextDialog(DialogResult.OK, "k1abc")
                       log.ButCS.PerformClick()
                       ' Switching call saves the old log first, with its one ID, then starts an
                       ' empty list for the new call.
                       Assert.Single(File.ReadAllLines(HamLog))
                       Assert.Equal("K1ABC", log.lblCallsign.Text)
                       Assert.Empty(log.lvLog.Items)
                       Assert.Equal("C:\KB3SWWlogs\K1ABC_Station_ID_Log.txt", MySettings.Default.strPathFileName)
                       ' The band lists are set back as the designer has them: strings, 20 m up to 14350.
                       Assert.Equal({"14000", "14350"}, log.lbx20.Items.Cast(Of Object)())
                       log.rb20.PerformClick()
                       Assert.True(log.lbx20.Visible)
                       ' This ID goes to the K1ABC log, written when WithNewLog closes the form.
                       log.ButLogID.PerformClick()
                   End Sub)
        Ui.Run(Sub()
                   Assert.Single(File.ReadAllLines("C:\KB3SWWlogs\K1ABC_Station_ID_Log.txt"))
                   ' Settings go back to the defaults so strPathFileName no longer names the K1ABC
                   ' log.
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub FrequencyAndModeEntryPickTheBandAndList()
        WithNewLog(Sub(log)
                       ' 14074.1 kHz selects 20 m on Enter and joins the 20 m list with three
                       ' decimals, as 14074.100.
                       log.tbxFreq.Text = "14074.1"
                       Ui.CallPrivate(log, "tbxFreq_KeyDown", log.tbxFreq, New KeyEventArgs(Keys.Enter))
                       Assert.True(log.rb20.Checked)
                       Assert.Contains("14074.100", log.lbx20.Items.Cast(Of String)())
                       log.rbModeCW.Checked = True
                       log.ButLogID.PerformClick()
                       ' Columns 6 to 8 of the row hold frequency, mode and band.
                       Assert.Equal({"14074.100", "CW", "20"}, log.lvLog.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(6).Take(3).Select(Function(s) s.Text))
                       ' The upper edges 2000 and 4000 belong to 160 m and 80 m, by Enter and by the add button.
                       log.tbxFreq.Text = "2000"
                       Ui.CallPrivate(log, "tbxFreq_KeyDown", log.tbxFreq, New KeyEventArgs(Keys.Enter))
                       Assert.True(log.rb160.Checked)
                       Assert.Equal("2000", log.tbxFreq.Text)
                       log.tbxFreq.Text = "4000"
                       log.ButFreqAdd.PerformClick()
                       Assert.True(log.rb80.Checked)
                       Ui.CallPrivate(log, "TimerLogButLock_Tick", log, EventArgs.Empty)
                       log.ButLogID.PerformClick()
                       Assert.Equal({"4000", "CW", "80"}, log.lvLog.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(6).Take(3).Select(Function(s) s.Text))
                       ' Text that is no number leaves the frequency as it was, also in the log and at close.
                       For Each typed In {"abc", ""}
                           ' Both non-number text and an empty box are tried by Enter and by the
                           ' add button; the band stays 80 m and the next row still logs 4000.
                           log.tbxFreq.Text = typed
                           Ui.CallPrivate(log, "tbxFreq_KeyDown", log.tbxFreq, New KeyEventArgs(Keys.Enter))
                           log.ButFreqAdd.PerformClick()
                       Next
                       Assert.True(log.rb80.Checked)
                       Ui.CallPrivate(log, "TimerLogButLock_Tick", log, EventArgs.Empty)
                       log.ButLogID.PerformClick()
                       Assert.Equal("4000", log.lvLog.Items(2).SubItems(6).Text)
                   End Sub)
        ' After the form has closed, the stored frequency is the last valid one.
        Ui.Run(Sub() Assert.Equal(4000.0, MySettings.Default.dbiFreq))
    End Sub

    <Fact>
    Public Sub ContactEntryShowsKnownNamesOffersLookUpAndDeletes()
        WithNewLog(Sub(log)
                       log.tbxContact.Text = "QRZ"
                       log.ButContactAdd.PerformClick()
                       ' A contact found in the contacts file shows its name and leaves the
                       ' look-up button off; an unknown call asks for a look-up and turns it on.
                       Assert.Equal("QRZ... Who is calling me?", log.lblLicName.Text)
                       Assert.False(log.ButFCC.Enabled)
                       log.tbxContact.Text = "W9NEW"
                       log.ButContactAdd.PerformClick()
                       Assert.Equal("Logging W9NEW... Lookup Name?", log.lblLicName.Text)
                       Assert.True(log.ButFCC.Enabled)
                       ' The first three contacts stay; a later one goes from the list and the file.
                       log.lbxContact.SelectedIndex = 0
                       ' Delete on index 0 keeps CQ, the first of the three fixed contacts.
                       Ui.CallPrivate(log, "lbxContact_KeyDown", log.lbxContact, New KeyEventArgs(Keys.Delete))
                       Assert.Equal("CQ", log.lbxContact.Items(0))
                       ' A contact added to the file is reloaded by LoadCSlist, so Delete can
                       ' remove it from the list and, once the confirmation is answered OK, from
                       ' the file.
                       File.AppendAllText(Contacts, "ZZ9DEL:To Delete" & vbNewLine)
                       Ui.CallPrivate(log, "LoadCSlist")
                       log.lbxContact.SelectedItem = "ZZ9DEL"
                       Ui.AnswerNextDialog(DialogResult.OK)
                       Ui.CallPrivate(log, "lbxContact_KeyDown", log.lbxContact, New KeyEventArgs(Keys.Delete))
                       Assert.DoesNotContain("ZZ9DEL", log.lbxContact.Items.Cast(Of String)())
                       Assert.DoesNotContain(File.ReadAllLines(Contacts), Function(l) l.StartsWith("ZZ9DEL"))
                       ' Delete in the log removes the selected rows.
                       log.ButLogID.PerformClick()
                       log.lvLog.Items(0).Selected = True
                       Ui.AnswerNextDialog(DialogResult.OK)
                       ' Delete in the log, confirmed OK, removes the selected row, and the ID
                       ' count drops to 0.
                       Ui.CallPrivate(log, "lvLog_KeyDown", log.lvLog, New KeyEventArgs(Keys.Delete))
                       Assert.Empty(log.lvLog.Items)
                       Assert.Equal("0", log.lblStatNumIDs.Text)
                   End Sub)
        ' A line that fails to parse after the match keeps the name and asks no look-up.
        Dim before = File.ReadAllText(Contacts)
        ' The quote is opened and never closed, which makes the load report Error Loading
        ' Contacts.
        File.AppendAllText(Contacts, """N0BAD:unclosed quote" & vbNewLine)
        Try
            Ui.Run(Sub()
                       File.Delete(HamLog)
                       ' The log file was deleted, so the OK answered here goes to the contact
                       ' load error rather than to a welcome.
                       Dim log = OpenLog(answerWelcome:=True)
                       Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Error Loading Contacts"))
                       ' The look-up address is moved to the loopback interface; the name must
                       ' still come from the contacts file.
                       MySettings.Default("strFccURL") = "http://127.0.0.1:9/?searchValue="
                       log.tbxContact.Text = "QRZ"
                       log.ButContactAdd.PerformClick()
                       Assert.Equal("QRZ... Who is calling me?", log.lblLicName.Text)
                       log.Close()
                   End Sub)
        Finally
            File.WriteAllText(Contacts, before)
        End Try
    End Sub

    <Fact>
    Public Sub FccLookUpFindsTheNameThroughTheStandIn()
        ' A data file with one record, call, name and a number separated by bars, is written to
        ' the work folder and served on port 18765, where strFccURL points.
        Dim data = Path.Combine(Ui.WorkFolder, "licences.txt")
        ' A long name runs past character 100 of the answer.
        File.WriteAllLines(data, {"N0FCC|VAN DER BERGHE-MONTGOMERY, ALEXANDRA ELIZABETH|0001112223"})
        Dim server = FccLicenseView.FccServer.Start(18765, data)
        Dim before = File.ReadAllText(Contacts)
        Try
            WithNewLog(Sub(log)
                           MySettings.Default("strFccURL") = "http://127.0.0.1:18765/api/license-view/basicSearch/getLicenses?searchValue="
                           log.tbxContact.Text = "N0FCC"
                           log.ButContactAdd.PerformClick()
                           log.ButFCC.PerformClick()
                           ' A found name is shown after the call, appended to the contacts file
                           ' as call, colon and name, and its call is selected in the list.
                           Assert.Equal("N0FCC... VAN DER BERGHE-MONTGOMERY, ALEXANDRA ELIZABETH", log.lblLicName.Text)
                           Assert.Contains("N0FCC:VAN DER BERGHE-MONTGOMERY, ALEXANDRA ELIZABETH", File.ReadAllLines(Contacts))
                           Assert.Equal("N0FCC", log.lbxContact.SelectedItem)
                           log.tbxContact.Text = "N0NONE"
                           log.ButContactAdd.PerformClick()
                           log.ButFCC.PerformClick()
                           ' A call with no record reports that no name was found and adds nothing
                           ' to the file.
                           Assert.Equal("N0NONE... Unable to find name!", log.lblLicName.Text)
                           Assert.DoesNotContain(File.ReadAllLines(Contacts), Function(l) l.StartsWith("N0NONE"))
                       End Sub)
        Finally
            ' The server is stopped and the contacts text restored even when an assertion fails.
            server.Stop()
            File.WriteAllText(Contacts, before)
        End Try
    End Sub

    <Fact>
    Public Sub CloseSavesANewLogThenRewritesThePreviousOne()
        WithNewLog(Sub(log) log.ButLogID.PerformClick())
        Ui.Run(Sub()
                   ' The close saved the one ID as a tab-separated line ending in frequency, mode,
                   ' band and contact, and stored 1800 as the frequency.
                   Assert.EndsWith(vbTab & "1800" & vbTab & "SSB" & vbTab & "160" & vbTab & "CQ", File.ReadAllLines(HamLog).Single())
                   Assert.Equal(1800.0, MySettings.Default.dbiFreq)
                   ' The log file now exists, so the launch shows Welcome Back and loads the saved
                   ' row.
                   Dim log = OpenLog(answerWelcome:=True)
                   Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Welcome Back"))
                   Assert.Single(log.lvLog.Items)
                   log.ButLogID.PerformClick()
                   log.Close()
                   ' Two lines, not three, show that the close rewrites the whole file from the
                   ' list instead of appending to it.
                   Assert.Equal(2, File.ReadAllLines(HamLog).Length)
               End Sub)
    End Sub
    <Fact>
    Public Sub ABadLineStopsTheLoadButTheLogKeepsAllItsLines()
        WithNewLog(Sub(log) log.ButLogID.PerformClick())
        Ui.Run(Sub()
                   Dim good = File.ReadAllLines(HamLog).Single()
                   ' A line with no tabs sits between two good ones.
                   File.WriteAllLines(HamLog, {good, "short line", good})
                   MySettings.Default.Reset()
                   ' blnPreviousLog is set after the reset so the launch loads the file.
                   MySettings.Default.blnPreviousLog = True
                   Ui.AnswerNextDialog(DialogResult.OK)
                   Ui.Launcher().ButStationLog.PerformClick()
                   Application.DoEvents()
                   Dim log = MyProject.Forms.FormLogClock
                   ' Loading stops at the short line with an Info message, answered OK.
                   Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Info"))
                   ' The file is closed again.
                   File.Open(HamLog, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                   log.ButLogID.PerformClick()
                   log.Close()
                   ' Four lines, the three already in the file plus the new ID, show that the save
                   ' keeps the lines the load did not reach.
                   Assert.Equal(4, File.ReadAllLines(HamLog).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintAndPreviewDrawTheLog()
        WithNewLog(Sub(log)
                       log.ButLogID.PerformClick()
                       Ui.PreviewPrintPreview(log.PrintDocument1, log.ButPrint, log.ButPreview)
                       ' A long log goes on to a second page.
                       For i = 1 To 59
                           log.lvLog.Items.Add(CType(log.lvLog.Items(0).Clone(), ListViewItem))
                       Next
                       ' Sixty rows, the first and its 59 clones, need two pages.
                       Assert.Equal(2, Ui.PagesPrinted(log.PrintDocument1))
                   End Sub)
    End Sub
End Class
