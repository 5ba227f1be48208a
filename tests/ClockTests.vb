Imports RALLAVO.My

' The Mega-Clock, the DXer's clock and the launcher's own labels (tests run in America/Chicago).
Public Class ClockTests
    <Fact>
    Public Sub LauncherShowsItsClockAndVersion()
        Ui.Run(Sub()
                   Dim launcher = Ui.Launcher()
                   Ui.CallPrivate(launcher, "Timer1_Tick", launcher, EventArgs.Empty)
                   Assert.InRange(Date.Parse(launcher.lblTime.Text).TimeOfDay, Date.Now.TimeOfDay.Add(TimeSpan.FromSeconds(-2)), Date.Now.TimeOfDay)
                   Assert.Equal("Version " & System.Windows.Forms.Application.ProductVersion, launcher.lblVersion.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MegaClockSwitchesTo24HoursAndChime()
        Ui.Run(Sub()
                   Ui.Launcher().ButMegaClock.PerformClick()
                   Dim clock = MyProject.Forms.formZenriliaClock
                   clock.ButmcHrs.PerformClick()
                   Ui.CallPrivate(clock, "MainMC")
                   Assert.Equal("24-HOURS ENGAGED", clock.lblmcHrEng.Text)
                   Assert.Equal(Date.UtcNow.ToString("HH:mm"), clock.lblmcUT.Text.Substring(0, 5))
                   Assert.Equal(Date.Now.ToLongDateString(), clock.lblmcLD.Text)
                   clock.ButChime.PerformClick()
                   Assert.Equal("CHIME ON", clock.ButChime.Text)
                   clock.butExit.PerformClick()
                   Assert.True(clock.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub DxerClockMovesAChosenClockToAZoneWestOrEastOfUtc()
        Ui.Run(Sub()
                   Ui.Launcher().ButDxers.PerformClick()
                   Dim dx = MyProject.Forms.formZenriliaDxer
                   Dim daylight = TimeZoneInfo.Local.IsDaylightSavingTime(Date.Now)
                   Assert.Equal(If(daylight, "CENTRAL DAYLIGHT TIME", "CENTRAL STANDARD TIME"), dx.grbxLocal.Text)
                   Assert.Equal(If(daylight, "EASTERN DAYLIGHT TIME", "EASTERN STANDARD TIME"), dx.LabelZone0.Text)
                   dx.cmbxClockPick.SelectedIndex = 2
                   dx.cmbxZonePick.SelectedItem = "E. South America"
                   dx.butChange.PerformClick()
                   Ui.CallPrivate(dx, "TimerDX_Tick", dx, EventArgs.Empty)
                   Dim utc = Date.UtcNow
                   Assert.Equal({"E. South America", "UTC -3:00 Hrs."}, {dx.LabelZone2.Text, dx.LabelUtcDiff2.Text})
                   Assert.Equal(utc.AddHours(-3).ToString("h:mm"), Date.Parse(dx.LabelTime2.Text).ToString("h:mm"))
                   dx.cmbxZonePick.SelectedItem = "India"
                   dx.butChange.PerformClick()
                   dx.But1224.PerformClick()
                   Ui.CallPrivate(dx, "TimerDX_Tick", dx, EventArgs.Empty)
                   Assert.Equal("UTC +5:30 Hrs.", dx.LabelUtcDiff2.Text)
                   Assert.Equal(utc.AddMinutes(330).ToString("HH:mm"), dx.LabelTime2.Text.Substring(0, 5))
                   Assert.Equal(utc.AddMinutes(330).ToLongDateString(), dx.LabelDate2.Text)
                   dx.butExitDX.PerformClick()
               End Sub)
    End Sub
End Class
