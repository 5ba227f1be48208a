Imports System.IO
Imports RALLAVO.My

' The SWL log, opened through the launcher in the tests' working folder, where its log is the
' file named C:\KB3SWWlogs\SWLlog.txt.
Public Class SwlLogTests
    ''' <summary>
    ''' OpenSwl deletes this file before every launch, so each test starts from only the rows it
    ''' passes.
    ''' </summary>
    Private Const LogFile As String = "C:\KB3SWWlogs\SWLlog.txt"

    ''' <summary>
    ''' Builds one log line of 17 tab-separated fields; only frequency, station, band and mode vary,
    ''' at positions 0, 1, 4 and 5, and the rest are fixed values.
    ''' </summary>
    Private Shared Function Row(freq As String, station As String, band As String, mode As String) As String
        Return String.Join(vbTab, {freq, station, "City", "Country", band, mode, "45434", "12/1/2026", "1:00P", "1:30P", "13:00", "13:30", "12/1/2026", "7:00P", "7:30P", "19:00", "19:30"})
    End Function

    ''' <summary>
    ''' Closes any open SWL window so the launcher creates a new one, writes the given rows as the
    ''' previous log, resets settings and returns the default swlog instance.
    ''' </summary>
    Friend Shared Function OpenSwl(ParamArray previousRows As String()) As swlog
        For Each open In Application.OpenForms.OfType(Of swlog)().ToList()
            open.Close()
        Next
        File.Delete(LogFile)
        If previousRows.Length > 0 Then
            ' With previous rows the launch shows Welcome Back, so OK is answered for it; with
            ' none, nothing is written and no answer is set.
            File.WriteAllLines(LogFile, previousRows)
            Ui.AnswerNextDialog(DialogResult.OK)
        End If
        MySettings.Default.Reset()
        Ui.Launcher().ButSWLLog.PerformClick()
        Application.DoEvents()
        Return MyProject.Forms.swlog
    End Function

    ' Types a frequency, presses Enter and moves on to the station, as a user does after Enter Freq.
    Private Shared Sub EnterFrequency(swl As swlog, freq As String)
        swl.butEnterFreq.PerformClick()
        swl.cbxFreq.Text = freq
        Ui.CallPrivate(swl, "cbxFreq_KeyDown", swl.cbxFreq, New KeyEventArgs(Keys.Enter))
        swl.cbxStation.Select()
    End Sub

    ''' <summary>
    ''' Logs one complete entry: frequency by Enter, a station, then Start and End, which leaves a
    ''' row in the list that is not yet in the file.
    ''' </summary>
    Private Shared Sub LogStation(swl As swlog, freq As String, station As String)
        EnterFrequency(swl, freq)
        swl.cbxStation.Text = station
        swl.butEntryStart.PerformClick()
        swl.butEntryEnd.PerformClick()
    End Sub

    <Fact>
    Public Sub OpenLoadsThePreviousLogIntoTheListAndDropDowns()
        Ui.Run(Sub()
                   ' The frequency drop-down orders the three rows by the count of digits before
                   ' the point: 120 has 3, 9650.5 has 4, 15400 has 5.
                   Dim swl = OpenSwl(Row("15400", "BBC", "19M", "AM"), Row("120", "Beacon", "LW", "CW"), Row("9650.5", "BBC", "31M", "AM"))
                   Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Welcome Back"))
                   Assert.Equal(3, swl.lvLogswl.Items.Count)
                   Assert.Equal("3", swl.lblCount.Text)
                   ' Grouped by the digits before the point, fewest first.
                   Assert.Equal({"120", "9650.5", "15400"}, swl.cbxFreq.Items.Cast(Of String)())
                   Assert.Contains("Beacon", swl.cbxStation.Items.Cast(Of String)())
                   ' With reset settings the SWL log opens in 12-hour local mode, and the local
                   ' zone name is the full one for the current season.
                   Assert.Equal("12 HRS", swl.but1224.Text)
                   Assert.Equal("LOCAL", swl.butLocalUTC.Text)
                   Assert.Equal(If(TimeZoneInfo.Local.IsDaylightSavingTime(Date.Now), "Central Daylight Time", "Central Standard Time"), swl.lblZoneLocal.Text)
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FrequencyEntryChecksTheRangeFillsTheBandsAndJoinsTheDropDown()
        Ui.Run(Sub()
                   Dim swl = OpenSwl()
                   Ui.AnswerNextDialog(DialogResult.OK)
                   ' 25 kHz is rejected with Incorrect Freq; the box is reset to 30 and Start
                   ' stays disabled.
                   EnterFrequency(swl, "25")
                   Assert.Contains(Ui.Seen, Function(s) s.StartsWith("Incorrect Freq"))
                   Assert.Equal("30", swl.cbxFreq.Text)
                   Assert.False(swl.butEntryStart.Enabled)
                   EnterFrequency(swl, "3950")
                   ' 3950 kHz fills the band list starting 80M H and 75M, sets mode AM, enables
                   ' Start and joins the drop-down once; entering it again adds no duplicate.
                   Assert.Equal({"80M H", "75M"}, swl.cbxBand.Items.Cast(Of String)().Take(2))
                   Assert.Equal("AM", swl.cbxMode.Text)
                   Assert.True(swl.butEntryStart.Enabled)
                   Assert.Contains("3950", swl.cbxFreq.Items.Cast(Of String)())
                   EnterFrequency(swl, "3950")
                   Assert.Single(swl.cbxFreq.Items.Cast(Of String)(), "3950")
                   ' A frequency typed without Enter is checked when the box is left.
                   swl.butEnterFreq.PerformClick()
                   ' 50000 kHz is rejected on leaving the box the same way 25 was on Enter, again
                   ' resetting it to 30.
                   swl.cbxFreq.Text = "50000"
                   Ui.AnswerNextDialog(DialogResult.OK)
                   Ui.CallPrivate(swl, "cbxFreq_Leave", swl.cbxFreq, EventArgs.Empty)
                   Assert.Equal("30", swl.cbxFreq.Text)
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub StartEndAndCancelAnEntry()
        Ui.Run(Sub()
                   Dim swl = OpenSwl()
                   EnterFrequency(swl, "6055")
                   swl.cbxStation.Text = "Radio X"
                   swl.butEntryStart.PerformClick()
                   Assert.Equal("Radio X on 6055 KHz.", swl.lblInfoCurrent.Text)
                   ' A started entry is already row 0, with column 9 empty until End is pressed;
                   ' End fills column 16 and raises the count to 1.
                   Assert.Equal("", swl.lvLogswl.Items(0).SubItems(9).Text)
                   swl.butEntryEnd.PerformClick()
                   Dim ended = swl.lvLogswl.Items(0)
                   Assert.Equal({"6055", "Radio X"}, {ended.Text, ended.SubItems(1).Text})
                   Assert.NotEqual("", ended.SubItems(16).Text)
                   Assert.Equal("1", swl.lblCount.Text)
                   EnterFrequency(swl, "6070")
                   swl.butEntryStart.PerformClick()
                   Assert.Equal(2, swl.lvLogswl.Items.Count)
                   ' Cancel removes the started but unended second entry, leaving the one finished
                   ' row.
                   swl.butEntryCancel.PerformClick()
                   Assert.Equal(1, swl.lvLogswl.Items.Count)
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SingleClickCopiesTheRowWithBandAndMode()
        Ui.Run(Sub()
                   Dim swl = OpenSwl(Row("9650", "BBC", "31M", "USB"))
                   swl.lvLogswl.Items(0).Focused = True
                   ' A click on the focused row copies frequency, station, band and mode into the
                   ' entry boxes, and the interference box then shows 5.
                   Ui.CallPrivate(swl, "lvLogswl_Click", swl.lvLogswl, EventArgs.Empty)
                   Assert.Equal({"9650", "BBC", "31M", "USB", "5"}, {swl.cbxFreq.Text, swl.cbxStation.Text, swl.cbxBand.Text, swl.cbxMode.Text, swl.cbxInterference.Text})
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EditPanelChangesTheRowAndItsFrequencyJoinsTheDropDown()
        Ui.Run(Sub()
                   Dim swl = OpenSwl(Row("9650", "BBC", "31M", "AM"))
                   swl.lvLogswl.Items(0).Focused = True
                   Ui.CallPrivate(swl, "lvLogswl_DoubleClick", swl.lvLogswl, EventArgs.Empty)
                   Assert.True(swl.grpEdit.Visible)
                   Assert.Equal("9650", swl.tbxEditFreq.Text)
                   ' A click clears the box; leaving it empty keeps the frequency.
                   Ui.CallPrivate(swl, "tbxEditFreq_Click", swl.tbxEditFreq, EventArgs.Empty)
                   Ui.CallPrivate(swl, "tbxEditFreq_Leave", swl.tbxEditFreq, EventArgs.Empty)
                   Assert.Equal("9650", swl.lvLogswl.Items(0).Text)
                   Ui.CallPrivate(swl, "tbxEditCountry_Click", swl.tbxEditCountry, EventArgs.Empty)
                   swl.tbxEditCountry.Text = "Ghana"
                   Ui.CallPrivate(swl, "tbxEditCountry_Leave", swl.tbxEditCountry, EventArgs.Empty)
                   ' A new frequency typed in the edit box changes the row on leave and is added
                   ' to the frequency drop-down.
                   swl.tbxEditFreq.Text = "9655"
                   Ui.CallPrivate(swl, "tbxEditFreq_Leave", swl.tbxEditFreq, EventArgs.Empty)
                   Assert.Equal("9655", swl.lvLogswl.Items(0).Text)
                   Assert.Contains("9655", swl.cbxFreq.Items.Cast(Of String)())
                   Ui.AnswerNextDialog(DialogResult.OK)
                   ' Saving asks for confirmation, answered OK, and rewrites the file with the
                   ' edited row while the count stays 1.
                   swl.butEditSave.PerformClick()
                   Assert.StartsWith(String.Join(vbTab, {"9655", "BBC", "City", "Ghana"}), File.ReadAllLines(LogFile).Single())
                   Assert.Equal("1", swl.lblCount.Text)
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingSeveralSelectedRowsRewritesTheLogAndCount()
        Ui.Run(Sub()
                   Dim swl = OpenSwl(Row("6000", "A", "49M", "AM"), Row("6010", "B", "49M", "AM"), Row("6020", "C", "49M", "AM"))
                   ' Rows 0 and 2 are selected together; Delete, once confirmed, removes both,
                   ' leaving 6010 in the list, the count and the file.
                   swl.lvLogswl.Items(0).Selected = True
                   swl.lvLogswl.Items(2).Selected = True
                   Ui.AnswerNextDialog(DialogResult.OK)
                   Ui.CallPrivate(swl, "lvLogswl_KeyDown", swl.lvLogswl, New KeyEventArgs(Keys.Delete))
                   Assert.Equal("6010", swl.lvLogswl.Items.Cast(Of ListViewItem)().Single().Text)
                   Assert.Equal("1", swl.lblCount.Text)
                   Assert.StartsWith("6010" & vbTab, File.ReadAllLines(LogFile).Single())
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AShortLineLoadsEmptyFieldsAndEverySaveKeepsAllTheLines()
        Ui.Run(Sub()
                   ' The middle line has no tabs; it loads as a row with empty fields, and the
                   ' last message seen is still Welcome Back, so no error is raised.
                   Dim swl = OpenSwl(Row("6000", "A", "49M", "AM"), "broken line", Row("6010", "B", "49M", "AM"))
                   Assert.StartsWith("Welcome Back", Ui.Seen.Last())
                   Assert.Equal(3, swl.lvLogswl.Items.Count)
                   ' Opening the file with no sharing succeeds only when the load left no handle
                   ' on it.
                   File.Open(LogFile, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                   ' Its frequency is no number: a click and the edit panel leave the bands alone.
                   swl.lvLogswl.Items(1).Focused = True
                   Ui.CallPrivate(swl, "lvLogswl_Click", swl.lvLogswl, EventArgs.Empty)
                   Ui.CallPrivate(swl, "lvLogswl_DoubleClick", swl.lvLogswl, EventArgs.Empty)
                   ' The edit panel opened by the double-click is hidden again before the next
                   ' entries.
                   swl.grpEdit.Visible = False
                   LogStation(swl, "5000", "WWV")
                   swl.butSaveSWL.PerformClick()
                   LogStation(swl, "9650", "VOA")
                   swl.butSaveSWL.PerformClick()
                   swl.Close()
                   ' The first field of each line shows every earlier line kept in order, the
                   ' broken one whole, with the two new entries after it, across two saves and a
                   ' close.
                   Assert.Equal({"6000", "broken line", "6010", "5000", "9650"}, File.ReadAllLines(LogFile).Select(Function(l) l.Split(vbTab(0))(0)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheLogAndKeepsTheCountWhichReloads()
        Ui.Run(Sub()
                   Dim swl = OpenSwl()
                   LogStation(swl, "5000", "WWV")
                   ' Each save writes the list so far, so two entries give two lines.
                   swl.butSaveSWL.PerformClick()
                   LogStation(swl, "7490", "WBCQ")
                   swl.butSaveSWL.PerformClick()
                   Assert.Equal(2, File.ReadAllLines(LogFile).Length)
                   LogStation(swl, "9420", "ERT")
                   ' The third entry is counted but stays out of the file until the close writes
                   ' it.
                   Assert.Equal("3", swl.lblCount.Text)
                   swl.Close()
                   Dim saved = File.ReadAllLines(LogFile)
                   Assert.Equal(3, saved.Length)
                   Ui.AnswerNextDialog(DialogResult.OK)
                   Ui.Launcher().ButSWLLog.PerformClick()
                   Application.DoEvents()
                   Dim reopened = MyProject.Forms.swlog
                   Assert.Equal({"5000", "7490", "9420"}, reopened.lvLogswl.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                   Assert.Equal(saved(1).Split(vbTab(0)), reopened.lvLogswl.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
                   reopened.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TogglesAreStoredAtCloseWithTheUnsavedEntry()
        Ui.Run(Sub()
                   Dim swl = OpenSwl()
                   ' Each toggle flips its setting away from the reset default; the close stores
                   ' them as False together with the entry logged but never saved.
                   swl.but1224.PerformClick()
                   swl.butLocalUTC.PerformClick()
                   swl.butBeeps.PerformClick()
                   Assert.Equal({"24 HRS", "UTC"}, {swl.but1224.Text, swl.butLocalUTC.Text})
                   Assert.Equal(Color.Orange, swl.butBeeps.ForeColor)
                   LogStation(swl, "9580", "Radio Australia")
                   swl.Close()
                   Assert.False(MySettings.Default.bln12OnSWL OrElse MySettings.Default.blnLocalOnSWL OrElse MySettings.Default.blnBeepsSWL)
                   Assert.StartsWith("9580" & vbTab & "Radio Australia", File.ReadAllLines(LogFile).Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub WorldClockShowsTheChosenZone()
        Ui.Run(Sub()
                   Dim swl = OpenSwl()
                   Ui.CallPrivate(swl, "timMain_Tick", swl, EventArgs.Empty)
                   Dim utc = Date.UtcNow
                   ' The Date Line is 12 hours behind UTC: at 08:00 UTC its date is the previous
                   ' day.
                   swl.cbxClockWorld.SelectedItem = "Date Line (UTC -12:00 Hrs)"
                   Assert.Equal(utc.AddHours(-12).ToLongDateString(), swl.lblDateWorld.Text)
                   ' Nepal is 345 minutes ahead: at 20:30 UTC the clock reads 2:15, compared in
                   ' h:mm form.
                   swl.cbxClockWorld.SelectedItem = "Nepal (UTC +5:45 Hrs)"
                   Assert.Equal(utc.AddMinutes(345).ToString("h:mm"), Date.Parse(swl.lblClockWorld.Text).ToString("h:mm"))
                   swl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintAndPreviewDrawTheLog()
        Ui.Run(Sub()
                   Dim swl = OpenSwl(Row("9650", "BBC", "31M", "AM"))
                   Ui.PreviewPrintPreview(swl.PrintDocument2, swl.butPrint, swl.butPreview)
                   ' A long log goes on to a second page.
                   For i = 1 To 59
                       swl.lvLogswl.Items.Add(CType(swl.lvLogswl.Items(0).Clone(), ListViewItem))
                   Next
                   ' Sixty rows, the loaded one and its 59 clones, need two pages.
                   Assert.Equal(2, Ui.PagesPrinted(swl.PrintDocument2))
                   swl.Close()
               End Sub)
    End Sub
End Class
