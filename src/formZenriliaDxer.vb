' Shows the local time, UTC, and fifteen world clocks on one form; each world clock is UTC shifted
' by a fixed number of minutes. Each zone procedure writes a display name, a minute offset and a
' "UTC ±h:mm Hrs." string into three shared fields. Load15Clocks and butChange_Click copy those
' fields into the per-clock arrays and labels straight after each call. On load, SetStandDayZone
' must run before Load15Clocks because the four US zone procedures read dls4 to pick daylight or
' standard offsets. After that, every timer tick reads UTC once and redraws all clocks from
' intOffSet, in 12- or 24-hour form as bln12on says.
Option Strict On
Option Explicit On

Public Class formZenriliaDxer

#Region "Declarations"

    ''' <summary>
    ''' The fields ending in 4 hold the local zone, the latest local and UTC readings, and the
    ''' daylight flag. Their initializers capture values when the form object is constructed, and
    ''' SetStandDayZone and the timer overwrite them later.
    ''' </summary>
    Dim grabLocalZone4 As TimeZoneInfo = TimeZoneInfo.Local
    Dim dateLocalNow4 As Date = Date.Now
    ''' <summary>
    ''' utcNow4 is the one base from which every world clock's time is derived. Load15Clocks and
    ''' butChange_Click use whatever value it last held. At load this is the reading taken at
    ''' construction, until the first tick replaces it.
    ''' </summary>
    Dim utcNow4 As Date = Date.UtcNow
    Dim ctz4 As TimeZone = TimeZone.CurrentTimeZone
    ''' <summary>
    ''' Read by Eastern, Central, Mountain and Pacific. When True they return offsets 60 minutes
    ''' closer to UTC, so Eastern gives -240 instead of -300.
    ''' </summary>
    Dim dls4 As Boolean = ctz4.IsDaylightSavingTime(Now)

    ''' <summary>
    ''' An upper bound of 14 gives fifteen slots, indices 0 to 14, one per clock.
    ''' </summary>
    Private LabelZone(14) As String
    Private LabelUtcDiff(14) As String

    ''' <summary>
    ''' Every zone procedure overwrites all three of these fields. A caller must copy them before
    ''' calling another zone procedure, or the first zone's values are lost.
    ''' </summary>
    Dim OffSetInt As Integer 'For generating the offset in minutes integer for each user selected zone and possibly store for setting Global variables
    Dim OffSetStr As String 'For storing the formatted string eg: UTC +3:00 Hrs. to put into each users selected zone's UTC_Diff label
    Dim ZoneStr As String 'For storing as so, "CENTRAL STANDARD TIME" to put into each of the users selected zone labels

    ''' <summary>
    ''' strZone, intOffSet and strUtcDiff are indexed by clock number 0 to 14, matching LabelZoneN,
    ''' LabelTimeN, LabelDateN and LabelUtcDiffN with the same N.
    ''' </summary>
    Private strZone(14) As String
    Private strZone1, strZone2, strZone3, strZone4 As String
    ''' <summary>
    ''' Minutes to add to UTC for each clock. An entry that is still 0 makes that clock show plain
    ''' UTC time.
    ''' </summary>
    Dim intOffSet(14) As Integer
    Dim intOffSet1, intOffSet2, intOffSet3, intOffSet4 As Integer
    Private strUtcDiff(14) As String
    Dim strUtcDiff1, strUtcDiff2, strUtcDiff3, strUtcDiff4 As String
    Dim strZone5, strZone6, strZone7, strZone8 As String
    Dim intOffSet5, intOffSet6, intOffSet7, intOffSet8 As Integer
    Dim strUtcDiff5, strUtcDiff6, strUtcDiff7, strUtcDiff8 As String
    Dim strZone9, strZone10, strZone11, strZone12 As String
    Dim intOffSet9, intOffSet10, intOffSet11, intOffSet12 As Integer
    Dim strUtcDiff9, strUtcDiff10, strUtcDiff11, strUtcDiff12 As String
    Dim strZone13, strZone14, strZone15 As String
    Dim intOffSet13, intOffSet14, intOffSet15 As Integer
    Dim strUtcDiff13, strUtcDiff14, strUtcDiff15 As String
    ''' <summary>
    ''' True shows times through ToLongTimeString, the current culture's long time pattern. False
    ''' uses the fixed "HH:mm:ss" pattern. Dates use ToLongDateString in both modes.
    ''' </summary>
    Dim bln12on As Boolean = True

#End Region

#Region "Form_Load"

    ''' <summary>
    ''' The order matters here: the pickers get a selection, the daylight flag is read, the fifteen
    ''' clocks are filled, and only then does the timer start. This way the first tick finds
    ''' intOffSet already set.
    ''' </summary>
    Private Sub formZenriliaDxer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 on both pickers means that pressing Change with no further choice targets clock
        ' 0 with zone index 0, which maps to Eastern in butChange_Click.
        cmbxClockPick.SelectedIndex = 0
        cmbxZonePick.SelectedIndex = 0
        ' Must come before Load15Clocks, because Eastern, Central, Mountain and Pacific choose
        ' their offsets from the dls4 set here.
        SetStandDayZone()
        Load15Clocks()
        ' Enabled last so that no tick redraws clocks before their offsets exist.
        TimerDX.Enabled = True
    End Sub

#End Region

#Region "Local Standard Time  Zone Determine"

    ''' <summary>
    ''' Sets dls4 from this computer and titles the local group box. The title changes only when the
    ''' local zone's Windows name exactly equals one of the four US names compared below. Any other name
    ''' keeps the text "Local".
    ''' </summary>
    Private Sub SetStandDayZone()
        ' These fields are re-read on each call, so a later call from the timer sees the machine's
        ' current zone and daylight state rather than the values from construction.
        grabLocalZone4 = TimeZoneInfo.Local
        ctz4 = TimeZone.CurrentTimeZone
        ' Now is local time, so the answer is for this computer's own zone at this moment.
        dls4 = ctz4.IsDaylightSavingTime(Now)
        Dim EasternST As String
        Dim CentralST As String
        Dim MountainST As String
        Dim PacificST As String
        ' The wording chosen here depends only on dls4. The zone match below decides which of the
        ' four strings, if any, is shown.
        If dls4 = True Then
            EasternST = "EASTERN DAYLIGHT TIME"
            CentralST = "CENTRAL DAYLIGHT TIME"
            MountainST = "MOUNTAIN DAYLIGHT TIME"
            PacificST = "PACIFIC DAYLIGHT TIME"
        Else
            EasternST = "EASTERN STANDARD TIME"
            CentralST = "CENTRAL STANDARD TIME"
            MountainST = "MOUNTAIN STANDARD TIME"
            PacificST = "PACIFIC STANDARD TIME"
        End If

        ' Each comparison uses the standard-time name in both seasons, while the displayed text
        ' follows dls4. For example, a machine in the Central zone during daylight saving shows
        ' "CENTRAL DAYLIGHT TIME".
        If WindowsZoneName(grabLocalZone4) = "Eastern Standard Time" Then
            grbxLocal.Text = EasternST
        ElseIf WindowsZoneName(grabLocalZone4) = "Central Standard Time" Then
            grbxLocal.Text = CentralST
        ElseIf WindowsZoneName(grabLocalZone4) = "Mountain Standard Time" Then
            grbxLocal.Text = MountainST
        ElseIf WindowsZoneName(grabLocalZone4) = "Pacific Standard Time" Then
            grbxLocal.Text = PacificST
        End If
    End Sub

#End Region

#Region "Timer"

    ''' <summary>
    ''' Redraws the local and UTC labels and all fifteen world clocks from intOffSet on every tick.
    ''' Only bln12on decides the time format.
    ''' </summary>
    Private Sub TimerDX_Tick(sender As Object, e As EventArgs) Handles TimerDX.Tick
        ' Both clocks are read once per tick, so every label written in this tick is based on the
        ' same instant.
        dateLocalNow4 = Date.Now
        utcNow4 = Date.UtcNow
        ' Compares the culture's short time text with "2:00 AM". On every tick that falls within
        ' that minute, dls4 and the local title are refreshed.
        If dateLocalNow4.ToShortTimeString = "2:00 AM" Then
            ' Only dls4 and grbxLocal change here. intOffSet keeps the values copied earlier, so a
            ' US clock takes a new offset the next time Load15Clocks or butChange_Click fills it.
            SetStandDayZone()
        End If
        If bln12on = True Then 'Local 12 Hour Time
            ' The local and UTC labels use the real readings directly; only the fifteen world
            ' clocks are derived by offset.
            labDXLocalTime.Text = dateLocalNow4.ToLongTimeString
            labDxLocalDate.Text = dateLocalNow4.ToLongDateString
            labDxUtcTime.Text = utcNow4.ToLongTimeString
            labDxUtcDate.Text = utcNow4.ToLongDateString
            ' Worked example: with Eastern standard (-300) and UTC 15:00:00, DateAdd gives
            ' 10:00:00. The date label is computed from the same shifted value, so it can differ
            ' from the UTC date.
            LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongTimeString
            ' Each time/date pair repeats DateAdd with the same inputs, so both labels describe
            ' the same shifted instant.
            LabelDate0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongDateString
            LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongTimeString
            LabelDate1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongDateString
            LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongTimeString
            LabelDate2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongDateString
            LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongTimeString
            LabelDate3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongDateString
            LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongTimeString
            LabelDate4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongDateString
            LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongTimeString
            LabelDate5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongDateString
            LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongTimeString
            LabelDate6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongDateString
            LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongTimeString
            LabelDate7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongDateString
            LabelTime8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongTimeString
            LabelDate8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongDateString
            LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongTimeString
            LabelDate9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongDateString
            LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongTimeString
            LabelDate10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongDateString
            LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongTimeString
            LabelDate11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongDateString
            LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongTimeString
            LabelDate12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongDateString
            LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongTimeString
            LabelDate13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongDateString
            ' Index 14 is the last clock; intOffSet has no slot beyond it.
            LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongTimeString
            LabelDate14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongDateString
        Else  'Local 24 Hour Time
            ' "HH" is the 0–23 hour, so 9:05:03 PM appears as "21:05:03" whatever the culture's
            ' own time pattern is.
            labDXLocalTime.Text = dateLocalNow4.ToString("HH:mm:ss")
            labDxLocalDate.Text = dateLocalNow4.ToLongDateString
            ' The UTC label follows the same 12/24 mode as the local one.
            labDxUtcTime.Text = utcNow4.ToString("HH:mm:ss")
            labDxUtcDate.Text = utcNow4.ToLongDateString
            ' Worked example of a day rollover: a +720 offset at UTC 14:30:00 yields "02:30:00",
            ' and LabelDate0 then shows the following day.
            LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToString("HH:mm:ss")
            LabelDate0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongDateString
            LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToString("HH:mm:ss")
            LabelDate1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongDateString
            LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToString("HH:mm:ss")
            LabelDate2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongDateString
            LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToString("HH:mm:ss")
            LabelDate3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongDateString
            LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToString("HH:mm:ss")
            LabelDate4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongDateString
            LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToString("HH:mm:ss")
            LabelDate5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongDateString
            LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToString("HH:mm:ss")
            LabelDate6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongDateString
            LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToString("HH:mm:ss")
            LabelDate7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongDateString
            LabelTime8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToString("HH:mm:ss")
            LabelDate8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongDateString
            LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToString("HH:mm:ss")
            LabelDate9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongDateString
            LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToString("HH:mm:ss")
            LabelDate10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongDateString
            LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToString("HH:mm:ss")
            LabelDate11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongDateString
            LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToString("HH:mm:ss")
            LabelDate12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongDateString
            LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToString("HH:mm:ss")
            LabelDate13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongDateString
            LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToString("HH:mm:ss")
            LabelDate14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongDateString
        End If
    End Sub

#End Region

#Region "Load All 15 Clocks"

    ''' <summary>
    ''' Fills the fifteen clocks with a fixed default set of zones. Each block calls one zone
    ''' procedure and copies ZoneStr, OffSetInt and OffSetStr into slot N before the next call
    ''' overwrites them.
    ''' </summary>
    Private Sub Load15Clocks()
        ' The US zones read dls4 at this moment, so the offsets stored for clocks 0 to 3 reflect
        ' daylight saving as of load.
        Eastern()
        strZone(0) = ZoneStr
        LabelZone0.Text = strZone(0)
        intOffSet(0) = OffSetInt
        ' Draws the time once now, so the labels are filled before the first tick arrives.
        If bln12on = True Then
            LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongTimeString
        Else
            LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToString("HH:mm:ss")
        End If
        ' The date is taken from the shifted time, so a clock far east or west of UTC can show a
        ' different day from the UTC date label.
        LabelDate0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongDateString
        strUtcDiff(0) = OffSetStr
        LabelUtcDiff0.Text = strUtcDiff(0)

        ' Central standard gives -360, which is 6 hours behind UTC; under daylight saving it gives
        ' -300.
        Central()
        strZone(1) = ZoneStr
        LabelZone1.Text = strZone(1)
        intOffSet(1) = OffSetInt
        If bln12on = True Then
            LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongTimeString
        Else
            LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongDateString
        strUtcDiff(1) = OffSetStr
        LabelUtcDiff1.Text = strUtcDiff(1)

        Mountain()
        strZone(2) = ZoneStr
        LabelZone2.Text = strZone(2)
        intOffSet(2) = OffSetInt
        If bln12on = True Then
            LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongTimeString
        Else
            LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongDateString
        strUtcDiff(2) = OffSetStr
        LabelUtcDiff2.Text = strUtcDiff(2)

        Pacific()
        strZone(3) = ZoneStr
        LabelZone3.Text = strZone(3)
        intOffSet(3) = OffSetInt
        If bln12on = True Then
            LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongTimeString
        Else
            LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongDateString
        strUtcDiff(3) = OffSetStr
        LabelUtcDiff3.Text = strUtcDiff(3)

        ' Alaskan returns -540 whatever dls4 holds, so clock 4 does not switch with daylight
        ' saving.
        Alaskan()
        strZone(4) = ZoneStr
        LabelZone4.Text = strZone(4)
        intOffSet(4) = OffSetInt
        If bln12on = True Then
            LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongTimeString
        Else
            LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongDateString
        strUtcDiff(4) = OffSetStr
        LabelUtcDiff4.Text = strUtcDiff(4)

        Hawaiian()
        strZone(5) = ZoneStr
        LabelZone5.Text = strZone(5)
        intOffSet(5) = OffSetInt
        If bln12on = True Then
            LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongTimeString
        Else
            LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongDateString
        strUtcDiff(5) = OffSetStr
        LabelUtcDiff5.Text = strUtcDiff(5)

        ' 270 minutes is 4 hours 30 minutes; non-whole-hour zones work because the offset is added
        ' in minutes.
        Afghanistan()
        strZone(6) = ZoneStr
        LabelZone6.Text = strZone(6)
        intOffSet(6) = OffSetInt
        If bln12on = True Then
            LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongTimeString
        Else
            LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongDateString
        strUtcDiff(6) = OffSetStr
        LabelUtcDiff6.Text = strUtcDiff(6)

        ' CenAustralia gives 570 minutes, i.e. 9 hours 30 minutes. With UTC 20:00 that shows 05:30
        ' on the next day.
        CenAustralia()
        strZone(7) = ZoneStr
        LabelZone7.Text = strZone(7)
        intOffSet(7) = OffSetInt
        If bln12on = True Then
            LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongTimeString
        Else
            LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongDateString
        strUtcDiff(7) = OffSetStr
        LabelUtcDiff7.Text = strUtcDiff(7)

        ' CentralAsia gives +360, six hours ahead of UTC.
        CentralAsia()
        strZone(8) = ZoneStr
        LabelZone8.Text = strZone(8)
        intOffSet(8) = OffSetInt
        If bln12on = True Then
            LabelTime8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongTimeString
        Else
            LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongDateString
        strUtcDiff(8) = OffSetStr
        LabelUtcDiff8.Text = strUtcDiff(8)

        ' CentralEurope gives a fixed +60 with no daylight variant.
        CentralEurope()
        strZone(9) = ZoneStr
        LabelZone9.Text = strZone(9)
        intOffSet(9) = OffSetInt
        If bln12on = True Then
            LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongTimeString
        Else
            LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongDateString
        strUtcDiff(9) = OffSetStr
        LabelUtcDiff9.Text = strUtcDiff(9)

        China()
        strZone(10) = ZoneStr
        LabelZone10.Text = strZone(10)
        intOffSet(10) = OffSetInt
        If bln12on = True Then
            LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongTimeString
        Else
            LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongDateString
        strUtcDiff(10) = OffSetStr
        LabelUtcDiff10.Text = strUtcDiff(10)

        Egypt()
        strZone(11) = ZoneStr
        LabelZone11.Text = strZone(11)
        intOffSet(11) = OffSetInt
        If bln12on = True Then
            LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongTimeString
        Else
            LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongDateString
        strUtcDiff(11) = OffSetStr
        LabelUtcDiff11.Text = strUtcDiff(11)

        ' Fiji is +720, so this clock moves to the next calendar day once UTC passes 12:00.
        Fiji()
        strZone(12) = ZoneStr
        LabelZone12.Text = strZone(12)
        intOffSet(12) = OffSetInt
        If bln12on = True Then
            LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongTimeString
        Else
            LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongDateString
        strUtcDiff(12) = OffSetStr
        LabelUtcDiff12.Text = strUtcDiff(12)

        ' Korea gives +540; at UTC 18:00 it shows 03:00 the next day.
        Korea()
        strZone(13) = ZoneStr
        LabelZone13.Text = strZone(13)
        intOffSet(13) = OffSetInt
        If bln12on = True Then
            LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongTimeString
        Else
            LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongDateString
        strUtcDiff(13) = OffSetStr
        LabelUtcDiff13.Text = strUtcDiff(13)

        ' Russian gives +180 for the last slot, index 14.
        Russian()
        strZone(14) = ZoneStr
        LabelZone14.Text = strZone(14)
        intOffSet(14) = OffSetInt
        If bln12on = True Then
            LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongTimeString
        Else
            LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToString("HH:mm:ss")
        End If
        LabelDate14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongDateString
        strUtcDiff(14) = OffSetStr
        LabelUtcDiff14.Text = strUtcDiff(14)
    End Sub

#End Region

#Region "Change One Clock"

    ''' <summary>
    ''' Replaces one chosen clock with one chosen zone. The zone procedure fills the shared fields,
    ''' and the matching slot then copies them into its arrays and labels.
    ''' </summary>
    Private Sub butChange_Click(sender As Object, e As EventArgs) Handles butChange.Click
        ' The shared fields are cleared first, so a zone index that matches no procedure leaves an
        ' empty name, an empty offset string and offset 0. That clock then shows UTC time.
        ZoneStr = ""
        OffSetInt = 0
        OffSetStr = ""
        ' SelectedIndex is -1 when nothing is selected. Load sets both pickers to 0, so that case
        ' needs the user to clear the selection.
        Dim SelectedClock As Integer = cmbxClockPick.SelectedIndex
        Dim SelectedZone As Integer = cmbxZonePick.SelectedIndex

        ' These indices must stay in the same order as the items in cmbxZonePick; inserting an
        ' item shifts every later index. The order differs from Load15Clocks: index 4 here is
        ' Afghanistan, while default clock 4 is Alaskan.
        If SelectedZone = 0 Then Eastern()
        If SelectedZone = 1 Then Central()
        If SelectedZone = 2 Then Mountain()
        If SelectedZone = 3 Then Pacific()
        If SelectedZone = 4 Then Afghanistan()
        If SelectedZone = 5 Then Alaskan()
        If SelectedZone = 6 Then Arab()
        If SelectedZone = 7 Then Arabian()
        If SelectedZone = 8 Then Arabic()
        If SelectedZone = 9 Then Atlantic()
        If SelectedZone = 10 Then AusCentral()
        If SelectedZone = 11 Then AusEastern()
        If SelectedZone = 12 Then Azores()
        If SelectedZone = 13 Then CanadaCentral()
        If SelectedZone = 14 Then CapeVerde()
        If SelectedZone = 15 Then Caucasus()
        If SelectedZone = 16 Then CenAustralia()
        If SelectedZone = 17 Then CentralAmerica()
        If SelectedZone = 18 Then CentralAsia()
        If SelectedZone = 19 Then CentralEurope()
        If SelectedZone = 20 Then CentralPacific()
        If SelectedZone = 21 Then China()
        ' Dateline gives -720. At UTC 05:00 the clock shows 17:00 on the previous day.
        If SelectedZone = 22 Then Dateline()
        If SelectedZone = 23 Then EAfrica()
        If SelectedZone = 24 Then EAustralia()
        If SelectedZone = 25 Then EEurope()
        If SelectedZone = 26 Then ESouthAmerica()
        If SelectedZone = 27 Then Egypt()
        If SelectedZone = 28 Then Ekaterinburg()
        If SelectedZone = 29 Then Fiji()
        If SelectedZone = 30 Then FLE()
        ' GMT and Greenwich set identical name, offset and text, so indices 31 and 33 produce the
        ' same clock.
        If SelectedZone = 31 Then GMT()
        If SelectedZone = 32 Then Greenland()
        If SelectedZone = 33 Then Greenwich()
        If SelectedZone = 34 Then GTB()
        If SelectedZone = 35 Then Hawaiian()
        If SelectedZone = 36 Then India()
        If SelectedZone = 37 Then Iran()
        If SelectedZone = 38 Then Jerusalem()
        If SelectedZone = 39 Then Korea()
        If SelectedZone = 40 Then MalayPeninsula()
        If SelectedZone = 41 Then Mexico()
        If SelectedZone = 42 Then MidAtlantic()
        If SelectedZone = 43 Then Myanmar()
        If SelectedZone = 44 Then NCentralAsia()
        If SelectedZone = 45 Then Nepal()
        If SelectedZone = 46 Then NewZealand()
        If SelectedZone = 47 Then Newfoundland()
        If SelectedZone = 48 Then NorthAsiaEast()
        If SelectedZone = 49 Then NorthAsia()
        If SelectedZone = 50 Then PacificSA()
        If SelectedZone = 51 Then Romance()
        If SelectedZone = 52 Then Russian()
        If SelectedZone = 53 Then SAEastern()
        If SelectedZone = 54 Then SAPacific()
        If SelectedZone = 55 Then SAWestern()
        If SelectedZone = 56 Then Samoa()
        If SelectedZone = 57 Then SEAsia()
        If SelectedZone = 58 Then SouthAfrica()
        If SelectedZone = 59 Then SriLanka()
        If SelectedZone = 60 Then Taipei()
        If SelectedZone = 61 Then Tasmania()
        If SelectedZone = 62 Then Tokyo()
        If SelectedZone = 63 Then Tonga()
        If SelectedZone = 64 Then Vladivostok()
        If SelectedZone = 65 Then WAustralia()
        If SelectedZone = 66 Then WCentralAfrica()
        If SelectedZone = 67 Then WEurope()
        If SelectedZone = 68 Then WestAsia()
        If SelectedZone = 69 Then WestPacific()
        ' Index 70 is the highest that maps to a procedure; 71 zone entries are recognised in all.
        If SelectedZone = 70 Then Yakutsk()

        ' Only one block runs, chosen by the clock picker. A value outside 0 to 14 changes no
        ' clock.
        If SelectedClock = 0 Then
            strZone(0) = ZoneStr
            LabelZone0.Text = strZone(0)
            intOffSet(0) = OffSetInt
            ' The time is drawn from utcNow4 as left by the last tick, so it can lag by up to one
            ' tick until the next redraw.
            If bln12on = True Then
                LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongTimeString
            Else
                LabelTime0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate0.Text = DateAdd(DateInterval.Minute, intOffSet(0), utcNow4).ToLongDateString
            ' The UTC-difference text comes straight from the zone procedure and is not recomputed
            ' from the minute offset.
            strUtcDiff(0) = OffSetStr
            LabelUtcDiff0.Text = strUtcDiff(0)
        ElseIf SelectedClock = 1 Then
            strZone(1) = ZoneStr
            LabelZone1.Text = strZone(1)
            intOffSet(1) = OffSetInt
            If bln12on = True Then
                LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongTimeString
            Else
                LabelTime1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate1.Text = DateAdd(DateInterval.Minute, intOffSet(1), utcNow4).ToLongDateString
            strUtcDiff(1) = OffSetStr
            LabelUtcDiff1.Text = strUtcDiff(1)
        ElseIf SelectedClock = 2 Then
            strZone(2) = ZoneStr
            LabelZone2.Text = strZone(2)
            intOffSet(2) = OffSetInt
            If bln12on = True Then
                LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongTimeString
            Else
                LabelTime2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate2.Text = DateAdd(DateInterval.Minute, intOffSet(2), utcNow4).ToLongDateString
            strUtcDiff(2) = OffSetStr
            LabelUtcDiff2.Text = strUtcDiff(2)
        ElseIf SelectedClock = 3 Then
            strZone(3) = ZoneStr
            LabelZone3.Text = strZone(3)
            intOffSet(3) = OffSetInt
            If bln12on = True Then
                LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongTimeString
            Else
                LabelTime3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate3.Text = DateAdd(DateInterval.Minute, intOffSet(3), utcNow4).ToLongDateString
            strUtcDiff(3) = OffSetStr
            LabelUtcDiff3.Text = strUtcDiff(3)
        ElseIf SelectedClock = 4 Then
            strZone(4) = ZoneStr
            LabelZone4.Text = strZone(4)
            intOffSet(4) = OffSetInt
            If bln12on = True Then
                LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongTimeString
            Else
                LabelTime4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate4.Text = DateAdd(DateInterval.Minute, intOffSet(4), utcNow4).ToLongDateString
            strUtcDiff(4) = OffSetStr
            LabelUtcDiff4.Text = strUtcDiff(4)
        ElseIf SelectedClock = 5 Then
            strZone(5) = ZoneStr
            LabelZone5.Text = strZone(5)
            intOffSet(5) = OffSetInt
            If bln12on = True Then
                LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongTimeString
            Else
                LabelTime5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate5.Text = DateAdd(DateInterval.Minute, intOffSet(5), utcNow4).ToLongDateString
            strUtcDiff(5) = OffSetStr
            LabelUtcDiff5.Text = strUtcDiff(5)
        ElseIf SelectedClock = 6 Then
            strZone(6) = ZoneStr
            LabelZone6.Text = strZone(6)
            intOffSet(6) = OffSetInt
            If bln12on = True Then
                LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongTimeString
            Else
                LabelTime6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate6.Text = DateAdd(DateInterval.Minute, intOffSet(6), utcNow4).ToLongDateString
            strUtcDiff(6) = OffSetStr
            LabelUtcDiff6.Text = strUtcDiff(6)
        ElseIf SelectedClock = 7 Then
            strZone(7) = ZoneStr
            LabelZone7.Text = strZone(7)
            intOffSet(7) = OffSetInt
            If bln12on = True Then
                LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongTimeString
            Else
                LabelTime7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate7.Text = DateAdd(DateInterval.Minute, intOffSet(7), utcNow4).ToLongDateString
            strUtcDiff(7) = OffSetStr
            LabelUtcDiff7.Text = strUtcDiff(7)
        ElseIf SelectedClock = 8 Then
            strZone(8) = ZoneStr
            LabelZone8.Text = strZone(8)
            intOffSet(8) = OffSetInt
            If bln12on = True Then
                LabelTime8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongTimeString
            Else
                LabelTime8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate8.Text = DateAdd(DateInterval.Minute, intOffSet(8), utcNow4).ToLongDateString
            strUtcDiff(8) = OffSetStr
            LabelUtcDiff8.Text = strUtcDiff(8)
        ElseIf SelectedClock = 9 Then
            strZone(9) = ZoneStr
            LabelZone9.Text = strZone(9)
            intOffSet(9) = OffSetInt
            If bln12on = True Then
                LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongTimeString
            Else
                LabelTime9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate9.Text = DateAdd(DateInterval.Minute, intOffSet(9), utcNow4).ToLongDateString
            strUtcDiff(9) = OffSetStr
            LabelUtcDiff9.Text = strUtcDiff(9)
        ElseIf SelectedClock = 10 Then
            strZone(10) = ZoneStr
            LabelZone10.Text = strZone(10)
            intOffSet(10) = OffSetInt
            If bln12on = True Then
                LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongTimeString
            Else
                LabelTime10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate10.Text = DateAdd(DateInterval.Minute, intOffSet(10), utcNow4).ToLongDateString
            strUtcDiff(10) = OffSetStr
            LabelUtcDiff10.Text = strUtcDiff(10)
        ElseIf SelectedClock = 11 Then
            strZone(11) = ZoneStr
            LabelZone11.Text = strZone(11)
            intOffSet(11) = OffSetInt
            If bln12on = True Then
                LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongTimeString
            Else
                LabelTime11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate11.Text = DateAdd(DateInterval.Minute, intOffSet(11), utcNow4).ToLongDateString
            strUtcDiff(11) = OffSetStr
            LabelUtcDiff11.Text = strUtcDiff(11)
        ElseIf SelectedClock = 12 Then
            strZone(12) = ZoneStr
            LabelZone12.Text = strZone(12)
            intOffSet(12) = OffSetInt
            If bln12on = True Then
                LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongTimeString
            Else
                LabelTime12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate12.Text = DateAdd(DateInterval.Minute, intOffSet(12), utcNow4).ToLongDateString
            strUtcDiff(12) = OffSetStr
            LabelUtcDiff12.Text = strUtcDiff(12)
        ElseIf SelectedClock = 13 Then
            strZone(13) = ZoneStr
            LabelZone13.Text = strZone(13)
            intOffSet(13) = OffSetInt
            If bln12on = True Then
                LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongTimeString
            Else
                LabelTime13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate13.Text = DateAdd(DateInterval.Minute, intOffSet(13), utcNow4).ToLongDateString
            strUtcDiff(13) = OffSetStr
            LabelUtcDiff13.Text = strUtcDiff(13)
        ElseIf SelectedClock = 14 Then
            strZone(14) = ZoneStr
            LabelZone14.Text = strZone(14)
            intOffSet(14) = OffSetInt
            If bln12on = True Then
                LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongTimeString
            Else
                LabelTime14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToString("HH:mm:ss")
            End If
            LabelDate14.Text = DateAdd(DateInterval.Minute, intOffSet(14), utcNow4).ToLongDateString
            strUtcDiff(14) = OffSetStr
            LabelUtcDiff14.Text = strUtcDiff(14)
        End If
        ' Plays the C704 resource in the background, so the click returns without waiting for the
        ' sound. It plays even when no clock was changed.
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

#End Region

#Region "Clock Cases"
    ''' <summary>
    ''' The four US procedures are the only ones that branch on dls4; all later zone procedures set
    ''' constant values.
    ''' </summary>
    Private Sub Eastern()
        If dls4 Then
            'NOTE: THIS IS FOR DAYLIGHT SAVING TIME---WHEN DAYLIGHT SAVING TIME IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "EASTERN DAYLIGHT TIME"
            ' -240 minutes is 4 hours behind UTC. At UTC 16:00 this clock shows 12:00.
            OffSetInt = -240
            OffSetStr = "UTC -4:00 Hrs."
        Else
            ZoneStr = "EASTERN STANDARD TIME"
            OffSetInt = -300
            OffSetStr = "UTC -5:00 Hrs."
        End If
    End Sub

    Private Sub Central()
        If dls4 Then
            'NOTE: THIS IS FOR DAYLIGHT SAVING TIME---WHEN DAYLIGHT SAVING TIME IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "CENTRAL DAYLIGHT TIME"
            ' Daylight Central shares -300 with standard Eastern, so the two show the same time
            ' while dls4 is True.
            OffSetInt = -300
            OffSetStr = "UTC -5:00 Hrs."
        Else
            'NOTE: THIS IS FOR STANDARD SAVING TIME---WHEN DAYLIGHT SAVING TIME IS NOT IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "CENTRAL STANDARD TIME"
            OffSetInt = -360
            OffSetStr = "UTC -6:00 Hrs."
        End If
    End Sub

    Private Sub Mountain()
        If dls4 Then
            'NOTE: THIS IS FOR DAYLIGHT SAVING TIME---WHEN DAYLIGHT SAVING TIME IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "MOUNTAIN DAYLIGHT TIME"
            ' Each US daylight value is exactly 60 minutes above its standard value (-360 against
            ' -420 here).
            OffSetInt = -360
            OffSetStr = "UTC -6:00 Hrs."
        Else
            'NOTE: THIS IS FOR STANDARD SAVING TIME---WHEN DAYLIGHT SAVING TIME IS NOT IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "MOUNTAIN STANDARD TIME"
            OffSetInt = -420
            OffSetStr = "UTC -7:00 Hrs."
        End If
    End Sub

    Private Sub Pacific()
        If dls4 Then
            'NOTE: THIS IS FOR DAYLIGHT SAVING TIME---WHEN DAYLIGHT SAVING TIME IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "PACIFIC DAYLIGHT TIME"
            ' Pacific daylight -420 equals Mountain standard; Pacific standard -480 is the most
            ' negative of the four US zones.
            OffSetInt = -420
            OffSetStr = "UTC -7:00 Hrs."
        Else
            'NOTE: THIS IS FOR STANDARD SAVING TIME---WHEN DAYLIGHT SAVING TIME IS NOT IN EFFECT ADJUST ALL OTHERS
            ZoneStr = "PACIFIC STANDARD TIME"
            OffSetInt = -480
            OffSetStr = "UTC -8:00 Hrs."
        End If
    End Sub

    ''' <summary>
    ''' From here on, offsets are fixed, and the strings are written by hand to match them, e.g. 270
    ''' minutes with "+4:30".
    ''' </summary>
    Private Sub Afghanistan()
        ZoneStr = "Afghanistan"
        OffSetInt = 270
        OffSetStr = "UTC +4:30 Hrs."
    End Sub

    ''' <summary>
    ''' -540 is 9 hours behind UTC; at UTC 03:00 this clock shows 18:00 on the previous day.
    ''' </summary>
    Private Sub Alaskan()
        ZoneStr = "Alaskan"
        OffSetInt = -540
        OffSetStr = "UTC -9:00 Hrs."
    End Sub

    Private Sub Arab()
        ZoneStr = "Arab"
        OffSetInt = 180
        OffSetStr = "UTC +3:00 Hrs."
    End Sub

    Private Sub Arabian()
        ZoneStr = "Arabian"
        OffSetInt = 240
        OffSetStr = "UTC +4:00 Hrs."
    End Sub

    Private Sub Arabic()
        ZoneStr = "Arabic"
        OffSetInt = 180
        OffSetStr = "UTC +3:00 Hrs."
    End Sub

    Private Sub Atlantic()
        ZoneStr = "Atlantic"
        OffSetInt = -240
        OffSetStr = "UTC -4:00 Hrs."
    End Sub

    ''' <summary>
    ''' AusCentral and CenAustralia store the same 570 offset and differ only in name text.
    ''' </summary>
    Private Sub AusCentral()
        ZoneStr = "Australia Central"
        OffSetInt = 570
        OffSetStr = "UTC +9:30 Hrs."
    End Sub

    Private Sub AusEastern()
        ZoneStr = "Australia Eastern"
        OffSetInt = 600
        OffSetStr = "UTC +10:00 Hrs."
    End Sub

    Private Sub Azores()
        ZoneStr = "Azores"
        OffSetInt = -60
        OffSetStr = "UTC -1:00 Hrs."
    End Sub

    ''' <summary>
    ''' Canada Central, Central America and Mexico each give -360, matching Central standard time.
    ''' </summary>
    Private Sub CanadaCentral()
        ZoneStr = "Canada Central"
        OffSetInt = -360
        OffSetStr = "UTC -6:00 Hrs."
    End Sub

    Private Sub CapeVerde()
        ZoneStr = "Cape Verde"
        OffSetInt = -60
        OffSetStr = "UTC -1:00 Hrs."
    End Sub

    Private Sub Caucasus()
        ZoneStr = "Caucasus"
        OffSetInt = 240
        OffSetStr = "UTC +4:00 Hrs."
    End Sub

    Private Sub CenAustralia()
        ZoneStr = "Central Australia"
        OffSetInt = 570
        OffSetStr = "UTC +9:30 Hrs."
    End Sub

    Private Sub CentralAmerica()
        ZoneStr = "Central America"
        OffSetInt = -360
        OffSetStr = "UTC -6:00 Hrs."
    End Sub

    Private Sub CentralAsia()
        ZoneStr = "Central Asia"
        OffSetInt = 360
        OffSetStr = "UTC +6:00 Hrs."
    End Sub

    Private Sub CentralEurope()
        ZoneStr = "Central Europe"
        OffSetInt = 60
        OffSetStr = "UTC +1:00 Hrs."
    End Sub

    ''' <summary>
    ''' +660 places this clock 11 hours ahead; at UTC 13:00 it shows 00:00 on the next day.
    ''' </summary>
    Private Sub CentralPacific()
        ZoneStr = "Central Pacific"
        OffSetInt = 660
        OffSetStr = "UTC +11:00 Hrs."
    End Sub

    Private Sub China()
        ZoneStr = "China"
        OffSetInt = 480
        OffSetStr = "UTC +8:00 Hrs."
    End Sub

    Private Sub Dateline()
        ZoneStr = "Date Line"
        OffSetInt = -720
        OffSetStr = "UTC -12:00 Hrs."
    End Sub

    Private Sub EAfrica()
        ZoneStr = "East Africa"
        OffSetInt = 180
        OffSetStr = "UTC +3:00 Hrs."
    End Sub

    Private Sub EAustralia()
        ZoneStr = "E. Australia"
        OffSetInt = 600
        OffSetStr = "UTC +10:00 Hrs."
    End Sub

    Private Sub EEurope()
        ZoneStr = "East Europe"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    Private Sub ESouthAmerica()
        ZoneStr = "E. South America"
        OffSetInt = -180
        OffSetStr = "UTC -3:00 Hrs."
    End Sub

    Private Sub Egypt()
        ZoneStr = "Egypt"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    Private Sub Ekaterinburg()
        ZoneStr = "Ekaterinburg"
        OffSetInt = 300
        OffSetStr = "UTC +5:00 Hrs."
    End Sub

    Private Sub Fiji()
        ZoneStr = "Fiji"
        OffSetInt = 720
        OffSetStr = "UTC +12:00 Hrs."
    End Sub

    Private Sub FLE()
        ZoneStr = "FLE"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    ''' <summary>
    ''' Offset 0 makes this clock identical to the UTC labels in time and date.
    ''' </summary>
    Private Sub GMT()
        ZoneStr = "Greenwich Mean Time"
        OffSetInt = 0
        OffSetStr = "UTC +0:00 Hrs."
    End Sub

    Private Sub Greenland()
        ZoneStr = "Greenland"
        OffSetInt = -180
        OffSetStr = "UTC -3:00 Hrs."
    End Sub

    Private Sub Greenwich()
        ZoneStr = "Greenwich Mean Time"
        OffSetInt = 0
        OffSetStr = "UTC +0:00 Hrs."
    End Sub

    Private Sub GTB()
        ZoneStr = "GTB"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    Private Sub Hawaiian()
        ZoneStr = "Hawaiian"
        OffSetInt = -600
        OffSetStr = "UTC -10:00 Hrs."
    End Sub

    ''' <summary>
    ''' 330 minutes is 5 hours 30 minutes; at UTC 10:00 the clock shows 15:30.
    ''' </summary>
    Private Sub India()
        ZoneStr = "India"
        OffSetInt = 330
        OffSetStr = "UTC +5:30 Hrs."
    End Sub

    ''' <summary>
    ''' 210 minutes gives a half-hour offset, 3:30 ahead of UTC.
    ''' </summary>
    Private Sub Iran()
        ZoneStr = "Iran"
        OffSetInt = 210
        OffSetStr = "UTC +3:30 Hrs."
    End Sub

    Private Sub Jerusalem()
        ZoneStr = "Jerusalem"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    Private Sub Korea()
        ZoneStr = "Korea"
        OffSetInt = 540
        OffSetStr = "UTC +9:00 Hrs."
    End Sub

    Private Sub MalayPeninsula()
        ZoneStr = "Malay Peninsula"
        OffSetInt = 480
        OffSetStr = "UTC +8:00 Hrs."
    End Sub

    Private Sub Mexico()
        ZoneStr = "Mexico"
        OffSetInt = -360
        OffSetStr = "UTC -6:00 Hrs."
    End Sub

    Private Sub MidAtlantic()
        ZoneStr = "Mid Atlantic"
        OffSetInt = -120
        OffSetStr = "UTC -2:00 Hrs."
    End Sub

    Private Sub Myanmar()
        ZoneStr = "Myanmar"
        OffSetInt = 390
        OffSetStr = "UTC +6:30 Hrs."
    End Sub

    Private Sub NCentralAsia()
        ZoneStr = "N. Central Asia"
        OffSetInt = 360
        OffSetStr = "UTC +6:00 Hrs."
    End Sub

    ''' <summary>
    ''' 345 is 5 × 60 + 45, the only quarter-hour offset in this list.
    ''' </summary>
    Private Sub Nepal()
        ZoneStr = "Nepal"
        OffSetInt = 345
        OffSetStr = "UTC +5:45 Hrs."
    End Sub

    Private Sub NewZealand()
        ZoneStr = "New Zealand"
        OffSetInt = 720
        OffSetStr = "UTC +12:00 Hrs."
    End Sub

    ''' <summary>
    ''' A negative half-hour offset: at UTC 12:00, -210 minutes gives 08:30.
    ''' </summary>
    Private Sub Newfoundland()
        ZoneStr = "Newfoundland"
        OffSetInt = -210
        OffSetStr = "UTC -3:30 Hrs."
    End Sub

    Private Sub NorthAsiaEast()
        ZoneStr = "North Asia East"
        OffSetInt = 480
        OffSetStr = "UTC +8:00 Hrs."
    End Sub

    Private Sub NorthAsia()
        ZoneStr = "North Asia"
        OffSetInt = 420
        OffSetStr = "UTC +7:00 Hrs."
    End Sub

    Private Sub PacificSA()
        ZoneStr = "Pacific South America"
        OffSetInt = -240
        OffSetStr = "UTC -4:00 Hrs."
    End Sub

    Private Sub Romance()
        ZoneStr = "Romance"
        OffSetInt = 60
        OffSetStr = "UTC +1:00 Hrs."
    End Sub

    Private Sub Russian()
        ZoneStr = "Russian"
        OffSetInt = 180
        OffSetStr = "UTC +3:00 Hrs."
    End Sub

    Private Sub SAEastern()
        ZoneStr = "South America Eastern"
        OffSetInt = -180
        OffSetStr = "UTC -3:00 Hrs."
    End Sub

    Private Sub SAPacific()
        ZoneStr = "South America Pacific"
        OffSetInt = -300
        OffSetStr = "UTC -5:00 Hrs."
    End Sub

    Private Sub SAWestern()
        ZoneStr = "South America Western"
        OffSetInt = -240
        OffSetStr = "UTC -4:00 Hrs."
    End Sub

    ''' <summary>
    ''' Samoa -660 and Tonga +780 are the western and eastern extremes here, 24 hours apart, so they
    ''' show the same clock time on different dates.
    ''' </summary>
    Private Sub Samoa()
        ZoneStr = "Samoa"
        OffSetInt = -660
        OffSetStr = "UTC -11:00 Hrs."
    End Sub

    Private Sub SEAsia()
        ZoneStr = "South East Asia"
        OffSetInt = 420
        OffSetStr = "UTC +7:00 Hrs."
    End Sub

    Private Sub SouthAfrica()
        ZoneStr = "South Africa"
        OffSetInt = 120
        OffSetStr = "UTC +2:00 Hrs."
    End Sub

    Private Sub SriLanka()
        ZoneStr = "Sri Lanka"
        OffSetInt = 360
        OffSetStr = "UTC +6:00 Hrs."
    End Sub

    Private Sub Taipei()
        ZoneStr = "Taipei"
        OffSetInt = 480
        OffSetStr = "UTC +8:00 Hrs."
    End Sub

    Private Sub Tasmania()
        ZoneStr = "Tasmania"
        OffSetInt = 600
        OffSetStr = "UTC +10:00 Hrs."
    End Sub

    Private Sub Tokyo()
        ZoneStr = "Tokyo"
        OffSetInt = 540
        OffSetStr = "UTC +9:00 Hrs."
    End Sub

    ''' <summary>
    ''' +780 is 13 hours ahead, the largest offset in this list; this clock rolls to the next day
    ''' once UTC passes 11:00.
    ''' </summary>
    Private Sub Tonga()
        ZoneStr = "Tonga"
        OffSetInt = 780
        OffSetStr = "UTC +13:00 Hrs."
    End Sub

    Private Sub Vladivostok()
        ZoneStr = "Vladivostok"
        OffSetInt = 600
        OffSetStr = "UTC +10:00 Hrs."
    End Sub

    Private Sub WAustralia()
        ZoneStr = "W. Australia"
        OffSetInt = 480
        OffSetStr = "UTC +8:00 Hrs."
    End Sub

    Private Sub WCentralAfrica()
        ZoneStr = "W. Central Africa"
        OffSetInt = 60
        OffSetStr = "UTC +1:00 Hrs."
    End Sub

    Private Sub WEurope()
        ZoneStr = "W. Europe"
        OffSetInt = 60
        OffSetStr = "UTC +1:00 Hrs."
    End Sub

    Private Sub WestAsia()
        ZoneStr = "West Asia"
        OffSetInt = 300
        OffSetStr = "UTC +5:00 Hrs."
    End Sub

    Private Sub WestPacific()
        ZoneStr = "West Pacific"
        OffSetInt = 600
        OffSetStr = "UTC +10:00 Hrs."
    End Sub

    ''' <summary>
    ''' Yakutsk shares +540 with Korea and Tokyo.
    ''' </summary>
    Private Sub Yakutsk()
        ZoneStr = "Yakutsk"
        OffSetInt = 540
        OffSetStr = "UTC +9:00 Hrs."
    End Sub

#End Region

#Region "New 12_24 Hour Button"

    ''' <summary>
    ''' Flips bln12on only. The clocks change format on the next timer tick, and the button text
    ''' names the mode that is now active.
    ''' </summary>
    Private Sub But1224_Click(sender As Object, e As EventArgs) Handles But1224.Click
        If bln12on = True Then
            ' After this the timer and the load and change paths format times with "HH:mm:ss".
            bln12on = False
            But1224.Text = "24-HR ON"
        Else
            bln12on = True
            But1224.Text = "12-HR ON"
        End If
        ' Same background sound as the Change button, so the toggle does not block the form.
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub
#End Region

#Region "Close DXer's Clock"

    ''' <summary>
    ''' Closing the form raises FormClosed, which plays the closing sound.
    ''' </summary>
    Private Sub butExitDX_Click(sender As Object, e As EventArgs) Handles butExitDX.Click
        Me.Close()
    End Sub

    Private Sub formZenriliaDxer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Played in the background mode, so closing continues without waiting for the sound to
        ' finish.
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

#End Region

End Class
