' Shows a desktop clock for the four mainland US zones: on load it classifies the local Windows
' zone, then each timer tick redraws local and UTC time and date, a standard or daylight zone
' label and the other three zones' times. GetZone sets strmcTZ and then calls MainMC, which reads
' the clock into shared fields and picks its label set from strmcTZ. MainMC calls GetZone back
' once at 2:00:00 AM, guarded by a static flag. The tick handler checks the minutes left by the
' previous refresh before calling MainMC, and that check drives the optional hourly chime.
Option Explicit On
Imports System.Media
Public Class formZenriliaClock

    ''' <summary>
    ''' Read once when the form is created, and every later GetZone call tests this same object.
    ''' </summary>
    Dim grabLocalZone2 As TimeZoneInfo = TimeZoneInfo.Local
    ''' <summary>
    ''' True selects the culture's long and short time strings; False selects the fixed HH:mm:ss and
    ''' HH:mm formats. Only ButmcHrs changes it, and MainMC reads it on each call.
    ''' </summary>
    Dim bln12HrOn2 As Boolean = True  ' standard display 12 hours clock time
    ''' <summary>
    ''' Shared snapshot of the clock that MainMC overwrites on each call; the tick handler reads the
    ''' minutes of the previous snapshot.
    ''' </summary>
    Dim dateLocalNow2 As DateTime = DateTime.Now
    Dim utcNow2 As DateTime = DateTime.UtcNow
    Dim ctz2 As TimeZone = TimeZone.CurrentTimeZone
    ''' <summary>
    ''' Whether daylight time is in effect now, which picks the STANDARD or DAYLIGHT wording of the
    ''' zone label.
    ''' </summary>
    Dim dls2 As Boolean = ctz2.IsDaylightSavingTime(Now)
    ''' <summary>
    ''' Holds Eastern, Central, Mountain or Pacific once GetZone matches; MainMC's Select keys on
    ''' these exact words.
    ''' </summary>
    Dim strmcTZ As String
    ''' <summary>
    ''' Starts True, so no hourly chime sounds until ButChime is pressed once.
    ''' </summary>
    Dim blnChimeOff As Boolean = True
    ''' <summary>
    ''' Two-digit minutes text from 00 to 59, used only to detect the change into minute 00.
    ''' </summary>
    Dim minutesNow As String
    Dim minutesLast As String
    Private Sub formZenriliaClock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the zone and paints the labels right away, so they show values before the first
        ' timer tick.
        GetZone()
    End Sub

    Private Sub butExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExit.Click
        Me.Close()
    End Sub

    Private Sub formZenriliaClock_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Background mode starts the sound and returns at once instead of waiting for it to
        ' finish.
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

    Private Sub ButmcHrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButmcHrs.Click
        ' Repaints nothing here, so the new format appears on the next MainMC call, at most one
        ' tick later.
        If bln12HrOn2 = False Then
            bln12HrOn2 = True
            lblmcHrEng.Text = "12-HOURS ENGAGED"
        Else
            bln12HrOn2 = False
            lblmcHrEng.Text = "24-HOURS ENGAGED"
        End If
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' Matches the local zone's Windows name exactly and case-sensitively. Any other name shows the
    ''' message and requests exit.
    ''' </summary>
    Private Sub GetZone()
        If WindowsZoneName(grabLocalZone2) = "Eastern Standard Time" Then
            strmcTZ = "Eastern"
        ElseIf WindowsZoneName(grabLocalZone2) = "Central Standard Time" Then
            strmcTZ = "Central"
        ElseIf WindowsZoneName(grabLocalZone2) = "Mountain Standard Time" Then
            strmcTZ = "Mountain"
        ElseIf WindowsZoneName(grabLocalZone2) = "Pacific Standard Time" Then
            strmcTZ = "Pacific"
        Else
            'No other zones will work
            MsgBox("Sorry, your Time Zone isn't supported!")
            Application.Exit()
        End If
        ' Runs after the zone is chosen, so the labels are repainted as soon as strmcTZ is set.
        MainMC()
    End Sub
    Private Sub MainMC()
        ' Static keeps the value across calls, so the guard survives the nested call through
        ' GetZone.
        Static blnRecalled As Boolean

        ' All four values are refreshed together at the start of every call, so the labels, the
        ' daylight wording and the 2 AM check all use one reading.
        dateLocalNow2 = DateTime.Now
        utcNow2 = DateTime.UtcNow
        ctz2 = TimeZone.CurrentTimeZone
        dls2 = ctz2.IsDaylightSavingTime(Now)
        ' GetZone runs MainMC once more from the top; the flag stops that inner call from calling
        ' GetZone again in the same second.
        If dateLocalNow2.ToLongTimeString = "2:00:00 AM" And Not blnRecalled Then
            blnRecalled = True
            GetZone()
            blnRecalled = False
        End If
        ' Each branch writes the same eight labels; only the zone wording and the fixed hour
        ' offsets to the other three zones differ.
        Select Case strmcTZ
            Case "Eastern"
                If dls2 = False Then
                    lblmcTZ.Text = "EASTERN STANDARD TIME"
                Else
                    lblmcTZ.Text = "EASTERN DAYLIGHT TIME"
                End If
                If bln12HrOn2 = True Then
                    lblmcLT.Text = dateLocalNow2.ToLongTimeString
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToLongTimeString
                    lblmcUD.Text = utcNow2.ToLongDateString
                    ' Other zones are local time shifted by whole hours: Eastern 3:15 PM gives
                    ' Central 2:15 PM, Mountain 1:15 PM and Pacific 12:15 PM. DateAdd carries
                    ' across midnight, so 12:30 AM minus one hour shows 11:30 PM, and only the
                    ' time is displayed.
                    lblmcOT1.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToShortTimeString
                    lblmcOT2.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, -2, dateLocalNow2).ToShortTimeString
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -3, dateLocalNow2).ToShortTimeString
                Else
                    ' HH runs from 00 to 23, so 3:15 PM shows as 15:15:00, while dates keep the
                    ' long culture format in both modes.
                    lblmcLT.Text = dateLocalNow2.ToString("HH:mm:ss")
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToString("HH:mm:ss")
                    lblmcUD.Text = utcNow2.ToLongDateString
                    lblmcOT1.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToString("HH:mm")
                    lblmcOT2.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, -2, dateLocalNow2).ToString("HH:mm")
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -3, dateLocalNow2).ToString("HH:mm")
                End If
            Case "Central"
                If dls2 = False Then
                    lblmcTZ.Text = "CENTRAL STANDARD TIME"
                Else
                    lblmcTZ.Text = "CENTRAL DAYLIGHT TIME"
                End If
                If bln12HrOn2 = True Then
                    lblmcLT.Text = dateLocalNow2.ToLongTimeString
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToLongTimeString
                    lblmcUD.Text = utcNow2.ToLongDateString
                    ' Eastern is ahead of Central, so its offset is +1 while the two western zones
                    ' take negative offsets.
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToShortTimeString
                    lblmcOT2.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToShortTimeString
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -2, dateLocalNow2).ToShortTimeString
                Else
                    lblmcLT.Text = dateLocalNow2.ToString("HH:mm:ss")
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToString("HH:mm:ss")
                    lblmcUD.Text = utcNow2.ToLongDateString
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToString("HH:mm")
                    lblmcOT2.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToString("HH:mm")
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -2, dateLocalNow2).ToString("HH:mm")
                End If
            Case "Mountain"
                If dls2 = False Then
                    lblmcTZ.Text = "MOUNTAIN STANDARD TIME"
                Else
                    lblmcTZ.Text = "MOUNTAIN DAYLIGHT TIME"
                End If
                If bln12HrOn2 = True Then
                    lblmcLT.Text = dateLocalNow2.ToLongTimeString
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToLongTimeString
                    lblmcUD.Text = utcNow2.ToLongDateString
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 2, dateLocalNow2).ToShortTimeString
                    lblmcOT2.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToShortTimeString
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToShortTimeString
                Else
                    lblmcLT.Text = dateLocalNow2.ToString("HH:mm:ss")
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToString("HH:mm:ss")
                    lblmcUD.Text = utcNow2.ToLongDateString
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 2, dateLocalNow2).ToString("HH:mm")
                    lblmcOT2.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToString("HH:mm")
                    lblmcOT3.Text = "PACIFIC" & vbCrLf & DateAdd(DateInterval.Hour, -1, dateLocalNow2).ToString("HH:mm")
                End If
            Case Else  ' all other use Pacific
                If dls2 = False Then
                    lblmcTZ.Text = "PACIFIC STANDARD TIME"
                Else
                    lblmcTZ.Text = "PACIFIC DAYLIGHT TIME"
                End If
                If bln12HrOn2 = True Then
                    lblmcLT.Text = dateLocalNow2.ToLongTimeString
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToLongTimeString
                    lblmcUD.Text = utcNow2.ToLongDateString
                    ' From Pacific every other zone is ahead: 9:00 AM local gives Eastern 12:00
                    ' PM, Central 11:00 AM and Mountain 10:00 AM.
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 3, dateLocalNow2).ToShortTimeString
                    lblmcOT2.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, 2, dateLocalNow2).ToShortTimeString
                    lblmcOT3.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToShortTimeString
                Else
                    lblmcLT.Text = dateLocalNow2.ToString("HH:mm:ss")
                    lblmcLD.Text = dateLocalNow2.ToLongDateString
                    lblmcUT.Text = utcNow2.ToString("HH:mm:ss")
                    lblmcUD.Text = utcNow2.ToLongDateString
                    lblmcOT1.Text = "EASTERN" & vbCrLf & DateAdd(DateInterval.Hour, 3, dateLocalNow2).ToString("HH:mm")
                    lblmcOT2.Text = "CENTRAL" & vbCrLf & DateAdd(DateInterval.Hour, 2, dateLocalNow2).ToString("HH:mm")
                    lblmcOT3.Text = "MOUNTAIN" & vbCrLf & DateAdd(DateInterval.Hour, 1, dateLocalNow2).ToString("HH:mm")
                End If
        End Select

    End Sub

    Private Sub tmrAll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAll.Tick

        ' This reads the time stored by the previous MainMC call, about one tick old, because
        ' MainMC refreshes it only afterwards. The chime therefore sounds on the tick after the
        ' first refresh in minute 00, whichever second that refresh landed on; minutesLast holds
        ' the minutes of the refresh before it.
        minutesNow = dateLocalNow2.ToString("mm")
        ' Example: one tick reads 59 from the 9:59:59 refresh, the next reads 00 from the 10:00:00
        ' refresh; minutesLast is still 59, so CheckMinutes runs once, and later ticks in minute
        ' 00 find minutesLast already 00.
        If minutesNow = "00" And minutesLast <> "00" Then CheckMinutes()
        minutesLast = minutesNow
        ' The refresh comes after the check, which is why the next tick sees the minutes of this
        ' call.
        MainMC()
    End Sub

    Private Sub ButChime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButChime.Click
        ' Only flips the flag and the button text; CheckMinutes reads the flag at the next hour
        ' mark.
        If blnChimeOff = True Then
            blnChimeOff = False
            ButChime.Text = "CHIME ON"
        Else
            blnChimeOff = True
            ButChime.Text = "CHIME OFF"
        End If
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

    Private Sub CheckMinutes()
        ' The hourly sound plays only when the chime is on, while the click sound on the toggles
        ' and on close plays in every case.
        If blnChimeOff = False Then
            My.Computer.Audio.Play(My.Resources.C820, AudioPlayMode.Background)
        End If
    End Sub
End Class
