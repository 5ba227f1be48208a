Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports System.Drawing.Text


Partial Public Class swlog
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This runs on every timMain tick and rewrites every clock label, so a change of display
    ''' format shows on the next tick.
    ''' </summary>
    Private Sub timMain_Tick(sender As Object, e As EventArgs) Handles timMain.Tick

        ' Each tick reads the clock into LocalNow4 and utcNow4, which are not declared in this
        ' method. Every label below formats these two values instead of calling Date.Now again, so
        ' all the clocks on one tick agree.
        LocalNow4 = Date.Now
        utcNow4 = Date.UtcNow

        ' This compares text, not a Date value, so it matches only when the current culture's long
        ' time string is exactly "2:00:00 AM". The daylight state is read again for the new names.
        If LocalNow4.ToLongTimeString = "2:00:00 AM" Then
            dls4 = ctz4.IsDaylightSavingTime(LocalNow4)
            ' The test above matches only during that one second. This runs once for each tick
            ' that falls inside it: more than once if several ticks land in that second, and not
            ' at all that day if none does.
            SetStandDayZone()
        End If

        ' The Case values are variables and are checked top to bottom, so the first equal string
        ' wins. A zone string that matches none of them lands in Case Else, which shows Eastern,
        ' Central and Mountain at +3, +2 and +1 hours.
        Select Case strSwlTZ
            '==============================MODES====================================
            Case EasternStandDayStr
                ' The 12-hour look comes from the culture's long and short time patterns. The
                ' 24-hour branch forces HH instead, so it stays 24-hour under any culture.
                If bln12OnSWL = True Then
                    lblClockLocal.Text = LocalNow4.ToLongTimeString
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    ' The UTC labels use the same culture patterns as the local ones, so within a
                    ' branch only the values differ, not the format.
                    lblClockUTC.Text = utcNow4.ToLongTimeString
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    ' The other US clocks are fixed whole-hour shifts of local time, not zone
                    ' conversions. At 14:00 local this shows Central 13:00, Mountain 12:00 and
                    ' Pacific 11:00.
                    lblClock1.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToShortTimeString
                    lblClock2.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, -2, LocalNow4).ToShortTimeString
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -3, LocalNow4).ToShortTimeString
                Else
                    ' The 24-hour branches differ from the 12-hour ones only in the time text, so
                    ' at 14:05:09 this shows "14:05:09". The date labels keep the long date
                    ' pattern in both branches.
                    lblClockLocal.Text = LocalNow4.ToString("HH:mm:ss")
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToString("HH:mm:ss")
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    ' "HH:mm" leaves out the seconds on the three side clocks. Only the time is
                    ' shown, so a shift that crosses midnight shows no date change: at 00:30
                    ' local, CENTRAL reads 23:30.
                    lblClock1.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToString("HH:mm")
                    lblClock2.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, -2, LocalNow4).ToString("HH:mm")
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -3, LocalNow4).ToString("HH:mm")
                End If

             '==============================MODES====================================
            Case CentralStandDayStr
                If bln12OnSWL = True Then
                    lblClockLocal.Text = LocalNow4.ToLongTimeString
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToLongTimeString
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    ' In the Central case the shifts are +1, -1 and -2 hours, so at 14:00 local
                    ' this shows Eastern 15:00, Mountain 13:00 and Pacific 12:00.
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToShortTimeString
                    lblClock2.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToShortTimeString
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -2, LocalNow4).ToShortTimeString
                Else
                    lblClockLocal.Text = LocalNow4.ToString("HH:mm:ss")
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToString("HH:mm:ss")
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToString("HH:mm")
                    lblClock2.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToString("HH:mm")
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -2, LocalNow4).ToString("HH:mm")
                End If
            '==============================MODES====================================
            Case MountainStandDayStr
                If bln12OnSWL = True Then
                    lblClockLocal.Text = LocalNow4.ToLongTimeString
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToLongTimeString
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    ' In the Mountain case the shifts are +2, +1 and -1 hours, so at 14:00 local
                    ' this shows Eastern 16:00, Central 15:00 and Pacific 13:00.
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 2, LocalNow4).ToShortTimeString
                    lblClock2.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToShortTimeString
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToShortTimeString
                Else
                    lblClockLocal.Text = LocalNow4.ToString("HH:mm:ss")
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToString("HH:mm:ss")
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 2, LocalNow4).ToString("HH:mm")
                    lblClock2.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToString("HH:mm")
                    lblClock3.Text = "PACIFIC" & vbNewLine & DateAdd(DateInterval.Hour, -1, LocalNow4).ToString("HH:mm")
                End If

                '==============================MODES====================================
            Case Else
                ' Here lblClock3 carries MOUNTAIN, whereas each named case puts PACIFIC in it. At
                ' 14:00 local this branch shows Eastern 17:00, Central 16:00 and Mountain 15:00.
                If bln12OnSWL = True Then
                    lblClockLocal.Text = LocalNow4.ToLongTimeString
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToLongTimeString
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    ' At 22:30 local, +3 hours gives 01:30 on the next day, but only the short
                    ' time is shown, so the label gives no sign of the date change.
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 3, LocalNow4).ToShortTimeString
                    lblClock2.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, 2, LocalNow4).ToShortTimeString
                    lblClock3.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToShortTimeString
                Else
                    lblClockLocal.Text = LocalNow4.ToString("HH:mm:ss")
                    lblDateLocal.Text = LocalNow4.ToLongDateString
                    lblClockUTC.Text = utcNow4.ToString("HH:mm:ss")
                    lblDateUTC.Text = utcNow4.ToLongDateString
                    lblClock1.Text = "EASTERN" & vbNewLine & DateAdd(DateInterval.Hour, 3, LocalNow4).ToString("HH:mm")
                    lblClock2.Text = "CENTRAL" & vbNewLine & DateAdd(DateInterval.Hour, 2, LocalNow4).ToString("HH:mm")
                    lblClock3.Text = "MOUNTAIN" & vbNewLine & DateAdd(DateInterval.Hour, 1, LocalNow4).ToString("HH:mm")
                End If

        End Select

        ' The world clock sits outside the Select, so it updates on every tick whatever strSwlTZ
        ' holds. It follows bln12OnSWL the same way as the other clocks.
        If bln12OnSWL = True Then
            ' OffSetInt is a count of minutes added to UTC, so 330 turns 12:00 UTC into 17:30 and
            ' a negative value goes back. The date label uses the same shifted value, so it
            ' follows any day change.
            lblClockWorld.Text = DateAdd(DateInterval.Minute, OffSetInt, utcNow4).ToLongTimeString
            lblDateWorld.Text = DateAdd(DateInterval.Minute, OffSetInt, utcNow4).ToLongDateString
        Else
            ' With OffSetInt at -300 and 03:00:00 UTC this shows 22:00:00, and the date label
            ' beside it shows the previous day.
            lblClockWorld.Text = DateAdd(DateInterval.Minute, OffSetInt, utcNow4).ToString("HH:mm:ss")
            lblDateWorld.Text = DateAdd(DateInterval.Minute, OffSetInt, utcNow4).ToLongDateString
        End If

        ' When blnRunning is False the elapsed label is not touched, so it keeps the last value it
        ' showed.
        If blnRunning = True Then
            ' strRunTime must hold a local time, since it is subtracted from Date.Now.
            ' The hours count whole days too, so a session of 25 h 30 min reads 25:30:00.
            SWLdifference = LocalNow4 - strRunTime
            ' Int drops the fraction of TotalHours, so 1.99 hours reads 01:59:24. The "00" format
            ' pads to two digits but never cuts, so 100 hours or more show three digits in the
            ' hour field.
            lblInfoTimer.Text = Int(SWLdifference.TotalHours).ToString("00") & ":" & SWLdifference.Minutes.ToString("00") & ":" & SWLdifference.Seconds.ToString("00")
        End If

    End Sub

    Private Sub TimerInfo_Tick(sender As Object, e As EventArgs) Handles TimerInfo.Tick
        ' The timer acts once: it stops itself after hiding the message. strInfo is cleared, so a
        ' later ShowInfo needs fresh text.
        lblInfo.Visible = False
        lblInfo.Text = ""
        strInfo = ""
        ' Because the handler stops the timer itself, no further tick fires until ShowInfo starts
        ' it again.
        TimerInfo.Stop()

    End Sub

    ''' <summary>
    ''' A width of zero hides a column. Each case leaves one date column and one start/end pair
    ''' visible, 250 pixels in all.
    ''' </summary>
    Private Sub DisplayLVcols()
        '===============================================================================
        ' This controls the amount of info (columns) seen in the SWL list view box
        '===============================================================================

        If bln12OnSWL = True And blnLocalOnSWL = True Then
            ' Both flags are tested together, so exactly one of the four branches runs.
            ' blnLocalOnSWL chooses between the colL and colU columns, and bln12OnSWL chooses the
            ' 12 or 24 start/end pair within them.
            colLDate.Width = 90
            colL12Start.Width = 80
            colL12End.Width = 80
            colL24Start.Width = 0
            colL24End.Width = 0
            colUDate.Width = 0
            colU12Start.Width = 0
            colU12End.Width = 0
            colU24Start.Width = 0
            ' Every branch sets all ten widths, so a column made visible by an earlier call is
            ' hidden again rather than left showing.
            colU24End.Width = 0
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            colLDate.Width = 90
            colL12Start.Width = 0
            colL12End.Width = 0
            colL24Start.Width = 80
            colL24End.Width = 80
            colUDate.Width = 0
            colU12Start.Width = 0
            colU12End.Width = 0
            colU24Start.Width = 0
            colU24End.Width = 0
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            colLDate.Width = 0
            colL12Start.Width = 0
            colL12End.Width = 0
            colL24Start.Width = 0
            colL24End.Width = 0
            colUDate.Width = 90
            colU12Start.Width = 80
            colU12End.Width = 80
            colU24Start.Width = 0
            colU24End.Width = 0
        Else
            colLDate.Width = 0
            colL12Start.Width = 0
            colL12End.Width = 0
            colL24Start.Width = 0
            colL24End.Width = 0
            colUDate.Width = 90
            colU12Start.Width = 0
            colU12End.Width = 0
            colU24Start.Width = 80
            colU24End.Width = 80
        End If

    End Sub

    ''' <summary>
    ''' ShowInfo shows whatever strInfo holds when called, so callers must set strInfo first. If it
    ''' is empty, the label becomes visible with no text until the timer hides it.
    ''' </summary>
    Private Sub ShowInfo()

        ' Stopping before starting restarts the countdown, so a new message gets the full interval
        ' instead of what was left of the previous one.
        TimerInfo.Stop()
        lblInfo.Text = strInfo
        lblInfo.Visible = True
        TimerInfo.Start()

    End Sub

    ''' <summary>
    ''' ShowBandCmb turns the number in swlFreq into a band list and preselects its first entry, so
    ''' the order of the Add calls in each branch decides the default band.
    ''' </summary>
    Private Sub ShowBandCmb()
        '===============================================================================
        ' This does the SWL Band drop down box
        '===============================================================================

        Dim dblMHz As Double

        ' A frequency that is empty or no number leaves the previous band list and selection
        ' untouched, because the clear below is skipped.
        If Not IsNumeric(swlFreq) Then Exit Sub

        ' From here the list is rebuilt from scratch, so any earlier items and selection are
        ' dropped.
        cbxBand.Items.Clear()
        ' CDbl follows the current culture and throws on text that is not a number.
        dblMHz = CDbl(swlFreq)

        ' The ElseIf branches are tried in order and the first hit wins, so the < and > ends
        ' decide where shared edges go. For example, 3900 gets the 80M H and 75M list, and 7200
        ' gets the 41M and 40M H list.
        If dblMHz >= 30 And dblMHz <= 300 Then
            cbxBand.Items.Add("LW")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Time")
        ElseIf dblMHz >= 530 And dblMHz <= 1700 Then
            cbxBand.Items.Add("MW")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 1800 And dblMHz <= 2000 Then
            cbxBand.Items.Add("160M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 2300 And dblMHz < 2500 Then
            cbxBand.Items.Add("120M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 2500 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("120M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 3200 And dblMHz <= 3400 And dblMHz <> 3330 Then
            cbxBand.Items.Add("90M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 3330 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("90M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 3500 And dblMHz < 3900 Then
            cbxBand.Items.Add("80M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 3900 And dblMHz <= 4000 Then
            cbxBand.Items.Add("80M H")
            cbxBand.Items.Add("75M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz > 4000 And dblMHz <= 4050 Then
            cbxBand.Items.Add("75M")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 4700 And dblMHz <= 5100 And dblMHz <> 5000 Then
            cbxBand.Items.Add("60M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 5000 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("60M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 5332 And dblMHz <= 5405 Then
            cbxBand.Items.Add("60M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 5800 And dblMHz <= 6300 Then
            cbxBand.Items.Add("49M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 7000 And dblMHz < 7200 Then
            cbxBand.Items.Add("40M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 7200 And dblMHz <= 7300 Then
            cbxBand.Items.Add("41M")
            cbxBand.Items.Add("40M H")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz > 7300 And dblMHz <= 7600 Then
            cbxBand.Items.Add("41M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 7850 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 9300 And dblMHz <= 9995 Then
            cbxBand.Items.Add("31M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 10000 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 10100 And dblMHz <= 10150 Then
            cbxBand.Items.Add("30M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 11500 And dblMHz <= 12200 Then
            cbxBand.Items.Add("25M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 13500 And dblMHz <= 13900 Then
            cbxBand.Items.Add("22M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 14000 And dblMHz <= 14350 Then
            cbxBand.Items.Add("20M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz = 14670 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz = 15000 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("19M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz > 15000 And dblMHz <= 15900 Then
            cbxBand.Items.Add("19M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 17400 And dblMHz <= 17995 Then
            cbxBand.Items.Add("16M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 18068 And dblMHz <= 18168 Then
            cbxBand.Items.Add("17M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 18800 And dblMHz <= 19100 Then
            cbxBand.Items.Add("15M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz = 20000 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 21000 And dblMHz < 21450 Then
            cbxBand.Items.Add("15M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 21450 And dblMHz <= 21995 Then
            cbxBand.Items.Add("13M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 24890 And dblMHz <= 24990 Then
            cbxBand.Items.Add("12M H")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz = 25000 Then
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 25500 And dblMHz <= 26200 Then
            cbxBand.Items.Add("11M")
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        ElseIf dblMHz >= 26500 And dblMHz <= 27995 Then
            cbxBand.Items.Add("CB")
            cbxBand.Items.Add("Other")
        ElseIf dblMHz >= 28000 And dblMHz <= 29700 Then
            cbxBand.Items.Add("10M H")
            cbxBand.Items.Add("Other")
        Else
            cbxBand.Items.Add("Other")
            cbxBand.Items.Add("Aircraft")
            cbxBand.Items.Add("Clan")
            cbxBand.Items.Add("Number")
            cbxBand.Items.Add("Pirate")
            cbxBand.Items.Add("Time")
            cbxBand.Items.Add("Weather")
        End If

        ' Every branch adds at least two items, so index 0 always exists.
        cbxBand.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The list is cleared first so repeated calls do not stack duplicates, and index 0 makes AM
    ''' the default.
    ''' </summary>
    Private Sub ShowModeCmb()
        '===============================================================================
        ' This does the 'Mode' combo box
        '===============================================================================

        cbxMode.Items.Clear()
        ' The Add order is the index order, so index 0, set below, is "AM". Inserting a mode
        ' before it changes the default.
        cbxMode.Items.Add("AM")
        cbxMode.Items.Add("LSB")
        cbxMode.Items.Add("USB")
        cbxMode.Items.Add("CW")
        cbxMode.Items.Add("RTTY")
        cbxMode.Items.Add("NFM")
        cbxMode.Items.Add("DRM")
        cbxMode.Items.Add("FAX")
        cbxMode.Items.Add("SSTV")
        cbxMode.Items.Add("OTHER")

        ' Clear leaves no item selected, so this assignment changes the index and raises
        ' SelectedIndexChanged on every call.
        cbxMode.SelectedIndex = 0

    End Sub

End Class
