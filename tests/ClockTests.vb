Imports RALLAVO.My

' The Mega-Clock, the DXer's clock and the launcher's own labels (tests run in America/Chicago).
Public Class ClockTests
    <Fact>
    Public Sub LauncherShowsItsClockAndVersion()
        Ui.Run(Sub()
                   Dim launcher = Ui.Launcher()
                   Ui.CallPrivate(launcher, "Timer1_Tick", launcher, EventArgs.Empty)
                   ' lblTime is read right after one tick of Timer1, so its text must be a time at
                   ' most two seconds older than now: at 14:30:05 it must parse to between
                   ' 14:30:03 and 14:30:05.
                   Assert.InRange(Date.Parse(launcher.lblTime.Text).TimeOfDay, Date.Now.TimeOfDay.Add(TimeSpan.FromSeconds(-2)), Date.Now.TimeOfDay)
                   ' The version label must be the assembly's product version with the word
                   ' Version in front, the same text the help window is checked for.
                   Assert.Equal("Version " & System.Windows.Forms.Application.ProductVersion, launcher.lblVersion.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MegaClockSwitchesTo24HoursAndChime()
        Ui.Run(Sub()
                   Ui.Launcher().ButMegaClock.PerformClick()
                   Dim clock = MyProject.Forms.formZenriliaClock
                   clock.ButmcHrs.PerformClick()
                   ' MainMC is run once after the toggle so the labels show the 24-hour state
                   ' before they are read.
                   Ui.CallPrivate(clock, "MainMC")
                   Assert.Equal("24-HOURS ENGAGED", clock.lblmcHrEng.Text)
                   ' The universal-time label is read in 24-hour form: its first five characters
                   ' must equal UtcNow as HH:mm, for example 19:05 rather than 7:05.
                   Assert.Equal(Date.UtcNow.ToString("HH:mm"), clock.lblmcUT.Text.Substring(0, 5))
                   Assert.Equal(Date.Now.ToLongDateString(), clock.lblmcLD.Text)
                   clock.ButChime.PerformClick()
                   Assert.Equal("CHIME ON", clock.ButChime.Text)
                   ' Exit must dispose the form, so the next use of the default instance builds a
                   ' new one.
                   clock.butExit.PerformClick()
                   Assert.True(clock.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub DxerClockMovesAChosenClockToAZoneWestOrEastOfUtc()
        Ui.Run(Sub()
                   Ui.Launcher().ButDxers.PerformClick()
                   Dim dx = MyProject.Forms.formZenriliaDxer
                   ' The expected names depend only on whether daylight saving is in force now for
                   ' the local zone; zone 0 shows the eastern name.
                   Dim daylight = TimeZoneInfo.Local.IsDaylightSavingTime(Date.Now)
                   Assert.Equal(If(daylight, "CENTRAL DAYLIGHT TIME", "CENTRAL STANDARD TIME"), dx.grbxLocal.Text)
                   Assert.Equal(If(daylight, "EASTERN DAYLIGHT TIME", "EASTERN STANDARD TIME"), dx.LabelZone0.Text)
                   ' Index 2 picks the third clock, whose labels carry the suffix 2; the chosen
                   ' zone is applied by butChange.
                   dx.cmbxClockPick.SelectedIndex = 2
                   dx.cmbxZonePick.SelectedItem = "E. South America"
                   dx.butChange.PerformClick()
                   ' One tick of TimerDX is run so the labels of clock 2 show the new zone before
                   ' they are read.
                   Ui.CallPrivate(dx, "TimerDX_Tick", dx, EventArgs.Empty)
                   Dim utc = Date.UtcNow
                   Assert.Equal({"E. South America", "UTC -3:00 Hrs."}, {dx.LabelZone2.Text, dx.LabelUtcDiff2.Text})
                   ' Both sides go through h:mm so the check does not depend on the label's exact
                   ' format: at 22:45 UTC the label must read 7:45.
                   Assert.Equal(utc.AddHours(-3).ToString("h:mm"), Date.Parse(dx.LabelTime2.Text).ToString("h:mm"))
                   dx.cmbxZonePick.SelectedItem = "Iran"
                   dx.butChange.PerformClick()
                   dx.But1224.PerformClick()
                   Ui.CallPrivate(dx, "TimerDX_Tick", dx, EventArgs.Empty)
                   Assert.Equal("UTC +3:30 Hrs.", dx.LabelUtcDiff2.Text)
                   ' Iran is 210 minutes ahead, and after But1224 the time is read in 24-hour
                   ' form: at 22:45 UTC the label starts 02:15 and LabelDate2 must show the next
                   ' day's long date.
                   Assert.Equal(utc.AddMinutes(210).ToString("HH:mm"), dx.LabelTime2.Text.Substring(0, 5))
                   Assert.Equal(utc.AddMinutes(210).ToLongDateString(), dx.LabelDate2.Text)
                   dx.butExitDX.PerformClick()
               End Sub)
    End Sub

    ' Mono draws a label's text only when the label holds a whole line of its font.
    <Fact>
    Public Sub EveryScreenDrawsItsBigTimes()
        Ui.Run(Sub()
                   Dim launcher = Ui.Launcher()
                   launcher.ButMegaClock.PerformClick()
                   Dim mc = MyProject.Forms.formZenriliaClock
                   ' MainMC and the tick handlers below are run once each so every label holds a
                   ' time before it is drawn.
                   Ui.CallPrivate(mc, "MainMC")
                   launcher.ButDxers.PerformClick()
                   Dim dx = MyProject.Forms.formZenriliaDxer
                   Ui.CallPrivate(dx, "TimerDX_Tick", dx, EventArgs.Empty)
                   launcher.ButCountDown.PerformClick()
                   Dim cd = MyProject.Forms.CountDown
                   cd.NUDsecs.Value = 5
                   Dim swl = SwlLogTests.OpenSwl()
                   Ui.CallPrivate(swl, "timMain_Tick", swl, EventArgs.Empty)
                   ' The station log is opened on an empty log file, since OpenLog does not delete
                   ' it, and one ID fills the due and last-ID labels.
                   IO.File.Delete(StationLogTests.HamLog)
                   Dim log = StationLogTests.OpenLog()
                   log.ButLogID.PerformClick()
                   Ui.CallPrivate(log, "TimerRemain_Tick", log, EventArgs.Empty)
                   Dim labels As New List(Of Label) From {mc.lblmcLT, mc.lblmcUT, dx.labDXLocalTime, dx.labDxUtcTime, cd.labCDtime,
                       swl.lblClockLocal, swl.lblClockUTC, swl.lblClockWorld, log.labLogTimeDue, log.labLogTimeLast, log.labLogTimeLeft}
                   ' Fifteen world clocks, LabelTime0 through LabelTime14, are looked up by name
                   ' in all nested containers; taking element 0 fails the test when a name is
                   ' missing.
                   For i = 0 To 14
                       labels.Add(CType(dx.Controls.Find("LabelTime" & i, True)(0), Label))
                   Next
                   For Each label In labels
                       ' Each label is painted into a bitmap of its own size and counts as drawn
                       ' when at least one pixel matches its ForeColor exactly; the scan stops at
                       ' the first match.
                       Using picture As New Bitmap(label.Width, label.Height)
                           label.DrawToBitmap(picture, New Rectangle(Point.Empty, label.Size))
                           Dim drawn = Enumerable.Range(0, picture.Width).Any(Function(x) Enumerable.Range(0, picture.Height).Any(
                               Function(y) picture.GetPixel(x, y).ToArgb() = label.ForeColor.ToArgb()))
                           Assert.True(drawn, label.Name & " (" & label.Text & ") draws no text")
                       End Using
                   Next
                   ' Every window opened here is closed so later tests get fresh default
                   ' instances.
                   log.Close()
                   swl.Close()
                   cd.butClose.PerformClick()
                   dx.butExitDX.PerformClick()
                   mc.butExit.PerformClick()
               End Sub)
    End Sub
End Class
