Imports RALLAVO.My

' The test run is in America/Chicago (test.runsettings).
Public Class ZoneTests
    ''' <summary>
    ''' Picks the standard or daylight name by whether local time is in daylight saving now, because
    ''' the clock's zone label changes with the season.
    ''' </summary>
    Private Shared Function Central(standard As String, daylight As String) As String
        Return If(TimeZoneInfo.Local.IsDaylightSavingTime(Date.Now), daylight, standard)
    End Function

    <Fact>
    Public Sub MegaClockShowsTheCentralZone()
        Ui.Run(Sub()
                   Ui.Launcher().ButMegaClock.PerformClick()
                   Dim clock = MyProject.Forms.formZenriliaClock
                   ' The local zone is Central, so the main label names it and the other three
                   ' labels start with the Eastern, Mountain and Pacific names.
                   Assert.Equal(Central("CENTRAL STANDARD TIME", "CENTRAL DAYLIGHT TIME"), clock.lblmcTZ.Text)
                   Assert.StartsWith("EASTERN", clock.lblmcOT1.Text)
                   Assert.StartsWith("MOUNTAIN", clock.lblmcOT2.Text)
                   Assert.StartsWith("PACIFIC", clock.lblmcOT3.Text)
               End Sub)
    End Sub
End Class
