Imports System.IO
Imports RALLAVO.My

' The stopwatch and the countdown timer, opened through the launcher.
Public Class TimerTests
    ''' <summary>
    ''' Clicking the launcher's stopwatch button opens the form, and the default StopWatch instance
    ''' is returned for the assertions to act on.
    ''' </summary>
    Private Shared Function OpenStopWatch() As StopWatch
        Ui.Launcher().ButStopWatch.PerformClick()
        Return MyProject.Forms.StopWatch
    End Function

    ''' <summary>
    ''' Ui.Run executes each test body on the UI thread, so the form's own timer cannot tick while
    ''' the body runs. This sleeps for real time, then calls the private tick handler once so the
    ''' display reflects the elapsed milliseconds.
    ''' </summary>
    Private Shared Sub RunFor(sw As StopWatch, milliseconds As Integer)
        Threading.Thread.Sleep(milliseconds)
        Ui.CallPrivate(sw, "TimerElapse_Tick", sw, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub StopWatchStartSplitStopAndReset()
        Ui.Run(Sub()
                   Dim sw = OpenStopWatch()
                   sw.butELstart.PerformClick()
                   ' Under a minute the display shows seconds only, so after 150 ms it reads about
                   ' "0.15" and the parsed value must fall between 0.15 and 0.9.
                   RunFor(sw, 150)
                   sw.butELsplit.PerformClick()
                   Assert.Equal(sw.labStopWatch.Text, sw.lblLastTime.Text)
                   Assert.InRange(Double.Parse(sw.labStopWatch.Text), 0.15, 0.9)
                   RunFor(sw, 50)
                   sw.butELstop.PerformClick()
                   ' Stopping adds a row to the stop list whose second column holds the final
                   ' display, and the split list's second row holds the same time with "_"
                   ' appended.
                   Assert.Equal(sw.labStopWatch.Text, sw.lsvwStop.Items(0).SubItems(1).Text)
                   Assert.Equal(sw.labStopWatch.Text & "_", sw.lsvwSplit.Items(1).SubItems(1).Text)
                   sw.butStopCopy.PerformClick()
                   Assert.Single(sw.lsvwStopCop.Items)
                   sw.butELreset.PerformClick()
                   ' Reset shows the zeroed "00:00:00.00" form, not the growing running format.
                   Assert.Equal("00:00:00.00", sw.labStopWatch.Text)
                   sw.butAllClear.PerformClick()
                   Assert.Empty(sw.lsvwSplit.Items)
                   sw.butClose.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub StopWatchDisplayGrowsFromSecondsToMinutesToHours()
        Ui.Run(Sub()
                   Dim sw = OpenStopWatch()
                   ' With TimeSpan(days, hours, minutes, seconds, ms), 59.999 s shows seconds
                   ' only, 1 min 2 s 3 ms gains a minutes field, and 1 h gains an hours field,
                   ' each with three decimals.
                   sw.UpdateDisplay(New TimeSpan(0, 0, 0, 59, 999))
                   Assert.Equal("59.999", sw.labStopWatch.Text)
                   sw.UpdateDisplay(New TimeSpan(0, 0, 1, 2, 3))
                   Assert.Equal("1:02.003", sw.labStopWatch.Text)
                   sw.UpdateDisplay(New TimeSpan(0, 1, 0, 0, 0))
                   Assert.Equal("1:00:00.000", sw.labStopWatch.Text)
                   sw.butClose.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub StopWatchAllClearStartsTheNextRunFromZero()
        Ui.Run(Sub()
                   Dim sw = OpenStopWatch()
                   sw.butELstart.PerformClick()
                   sw.butELsplit.PerformClick()
                   ' The first run lasts at least 400 ms, so a 10 ms second run reading under 0.3
                   ' shows that AllClear restarted the count from zero.
                   RunFor(sw, 400)
                   sw.butELstop.PerformClick()
                   sw.butAllClear.PerformClick()
                   Assert.Equal("00:00:00.00", sw.labStopWatch.Text)
                   sw.butELstart.PerformClick()
                   RunFor(sw, 10)
                   Assert.InRange(Double.Parse(sw.labStopWatch.Text), 0, 0.3)
                   sw.butELstop.PerformClick()
                   sw.butClose.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub StopWatchSavesPrintsAndPreviewsItsTimes()
        ' The file lands in Ui's temporary work folder, which is also the current directory.
        Dim saved = Path.Combine(Ui.WorkFolder, "Stop_Times.txt")
        Ui.Run(Sub()
                   Dim sw = OpenStopWatch()
                   sw.butELstart.PerformClick()
                   RunFor(sw, 20)
                   sw.butELstop.PerformClick()
                   Ui.PreviewPrintPreview(sw.PrintDocument1, sw.butPrint, sw.butPreview)
                   ' A long list goes on to a second page.
                   For i = 1 To 59
                       ' Fifty-nine clones of the first row give sixty rows, enough for the
                       ' document to print a second page.
                       sw.lsvwStop.Items.Add(CType(sw.lsvwStop.Items(0).Clone(), ListViewItem))
                   Next
                   Assert.Equal(2, Ui.PagesPrinted(sw.PrintDocument1))
                   Dim stopTime = sw.labStopWatch.Text
                   ' The save dialog is modal, so its answer and file name are set up before the
                   ' click, and the helper's timer answers it from inside the dialog's loop.
                   Ui.AnswerNextDialog(DialogResult.OK, saved)
                   sw.butStopSave.PerformClick()
                   ' The file's second line is the first row: its number, a tab, then the stop
                   ' time. Saving also empties the stop list.
                   Assert.Equal("1" & vbTab & stopTime, File.ReadAllLines(saved)(1))
                   Assert.Empty(sw.lsvwStop.Items)
                   sw.butClose.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub CountDownRunsToZeroThenAlarmsAndSaysTimesUp()
        Ui.Run(Sub()
                   Ui.Launcher().ButCountDown.PerformClick()
                   Dim cd = MyProject.Forms.CountDown
                   ' Setting the seconds box updates the countdown label at once.
                   cd.NUDsecs.Value = 2
                   Assert.Equal("00:00:02", cd.labCDtime.Text)
                   cd.butCDStart.PerformClick()
                   ' Two ticks count the 2 s down to zero and fill the progress bar to 2.
                   Ui.CallPrivate(cd, "TimerDown_Tick", cd, EventArgs.Empty)
                   Ui.CallPrivate(cd, "TimerDown_Tick", cd, EventArgs.Empty)
                   Assert.Equal("00:00:00", cd.labCDtime.Text)
                   Assert.Equal(2, cd.ProgressBar1.Value)
                   ' The third tick raises a modal box whose caption or text starts with "YO". It
                   ' is answered in advance because it would otherwise block the UI thread.
                   ' Afterwards the bar is back at 0 and the timer is off.
                   Ui.AnswerNextDialog(DialogResult.OK)
                   Ui.CallPrivate(cd, "TimerDown_Tick", cd, EventArgs.Empty)
                   Assert.Contains(Ui.Seen, Function(s) s.StartsWith("YO"))
                   Assert.Equal(0, cd.ProgressBar1.Value)
                   Assert.False(cd.TimerDown.Enabled)
                   cd.butClose.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub CountDownPausesStopsResetsAndClears()
        Ui.Run(Sub()
                   Ui.Launcher().ButCountDown.PerformClick()
                   Dim cd = MyProject.Forms.CountDown
                   ' With one minute set, a single tick leaves 00:00:59. Pause changes the button
                   ' text to UNPAUSE and disables the timer, and a second click re-enables it.
                   cd.NUDmins.Value = 1
                   cd.butCDStart.PerformClick()
                   Ui.CallPrivate(cd, "TimerDown_Tick", cd, EventArgs.Empty)
                   cd.butCDpause.PerformClick()
                   Assert.Equal("UNPAUSE", cd.butCDpause.Text)
                   Assert.False(cd.TimerDown.Enabled)
                   cd.butCDpause.PerformClick()
                   Assert.True(cd.TimerDown.Enabled)
                   ' Stop keeps the remaining 00:00:59, reset goes back to the set 00:01:00, and
                   ' clear zeroes both the time and the minutes label.
                   cd.butCDStop.PerformClick()
                   Assert.Equal("00:00:59", cd.labCDtime.Text)
                   cd.butCDreset.PerformClick()
                   Assert.Equal("00:01:00", cd.labCDtime.Text)
                   cd.butCDclear.PerformClick()
                   Assert.Equal({"00:00:00", "00"}, {cd.labCDtime.Text, cd.labNUDmins.Text})
                   cd.butClose.PerformClick()
               End Sub)
    End Sub
End Class
