Imports System.IO
Imports System.Drawing.Printing 'for Printing stuffs related to the drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormLogClock
    Inherits System.Windows.Forms.Form

    Dim grabLocalZone As TimeZoneInfo = TimeZoneInfo.Local
    Dim dateLocalNow As DateTime = DateTime.Now
    Dim utcNow As DateTime = DateTime.UtcNow
    Dim ctz As TimeZone = TimeZone.CurrentTimeZone
    ''' <summary>
    ''' This flag is evaluated only once, when the form is constructed. EasternZone refreshes it
    ''' on each call.
    ''' </summary>
    Dim dls As Boolean = ctz.IsDaylightSavingTime(Now)
    Dim logstarttime As DateTime
    Dim otherzone1, otherzone2, otherzone3, othernow1, othernow2, othernow3 As String
    Dim strModeTag As String 'when combining mode and midpointnumber for display screen
    Dim str12hrlocal As String = "12-HR LOCAL"
    Dim str12hrutc As String = "12-HR UTC"
    Dim str24hrlocal As String = "24-HR LOCAL"
    Dim str24hrutc As String = "24-HR UTC"

    Dim dtrLogTimeDue, dtLclDtTmNow As DateTime 'for log time due daylight savings
    Dim strlogtimedue, strlogtimedue12, strlogtimedue12u, strlogtimedue24, strlogtimedue24u As String
    Dim strlogtimelast, strlogtimelast12, strlogtimelast12u, strlogtimelast24, strlogtimelast24u As String
    Dim strtoptime, strtopzone, strtopdate, strbtmtime, strbtmzone, strbtmdate As String
    Dim strLZ, csinput As String
    ''' <summary>
    ''' Settings values are copied into these fields once, when the form is constructed. A later
    ''' change to My.Settings does not reach these fields unless they are assigned again.
    ''' </summary>
    Dim csname As String = My.Settings.csname
    Dim csFileLog As String = My.Settings.csFileLog
    Dim strPSIDtxt As String = My.Settings.strPSIDtxt
    Dim blnPreviousLog As Boolean = My.Settings.blnPreviousLog
    Dim strPathFileName As String = My.Settings.strPathFileName
    Dim foldfcc As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\RALLAVO\LogClock\LookUpFCC.txt"
    Dim foldPast As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\RALLAVO\LogClock\LookUpPast.txt"
    Dim logPath As String = "C:\KB3SWWlogs\"
    Dim BotLabTxt As String
    Dim blnClearHit As Boolean = False
    Dim logcountstat As Integer
    Dim intPrintRow As Integer 'first log row of the page being printed
    Dim countrunon As Integer = 0

    Dim strFreqLen As String
    Dim strFreqDot As String = "."
    Dim intFreq As Integer
    Dim blnDecimal As Boolean = False
    Dim blnLogId As Boolean = False
    Dim bln12HrOn As Boolean = My.Settings.bln12HrOn
    Dim blnLogLocal As Boolean = My.Settings.blnLogLocal
    Dim blnSoundOn As Boolean = My.Settings.blnSoundOn
    Dim blnMorseOn As Boolean = My.Settings.blnMorseOn
    Dim blnVoiceOn As Boolean = My.Settings.blnVoiceOn
    Dim blnBeepsOn As Boolean = My.Settings.blnBeepsOn
    Dim blnCSHamOn As Boolean = My.Settings.blnCSHamOn
    Dim blnFCCbut As Boolean = My.Settings.blnFCCbut
    Dim strBand As String = My.Settings.strBand
    Dim strMode As String = My.Settings.strMode
    Dim dbiFreq As String = My.Settings.dbiFreq
    Dim strContact As String
    Dim blnCkConNumb As Boolean = False
    Dim intKBcount As Integer = 0
    Dim intNum As Integer = 0

    ''' <summary>
    ''' These hold "True" or "False", taken from the sound flags as they stood when the form was
    ''' built.
    ''' </summary>
    Dim strSoundOnHold As String = blnSoundOn.ToString
    Dim strMorseOnHold As String = blnMorseOn.ToString
    Dim strVoiceOnHold As String = blnVoiceOn.ToString
    Dim strBeepsOnHold As String = blnBeepsOn.ToString
    Dim ofd As New OpenFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FormLogClock_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadcslist() 'where all callsigns in Dictionary file are loaded into lbx for auto-fill (Name of call is paramater)
        If CDbl(dbiFreq) = 0 Then dbiFreq = "1800" ' first run: StartButtons shows 160m at 1800 kHz, as FormLogClock_Show sets it
        ' Runs after the callsign list has been loaded in the line above.
        Call StartButtons(sender, e)  'Action button enablment as appropriate for "default" conditions if any
    End Sub

    ''' <summary>
    ''' Rewrites the top and bottom clock labels and the three extra zone labels. Each call
    ''' rebuilds all of them from the clock readings taken at its start.
    ''' </summary>
    Private Sub EasternZone(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'for displaying other timezones
        Static blnRecalled As Boolean
        ' Both clocks are read once at the top, so every label written in this pass uses the
        ' same pair of values.
        dateLocalNow = DateTime.Now 'get the latest date and time adjustment for current date time
        utcNow = DateTime.UtcNow
        ' The current zone and its DST flag are read again on each pass. The field values set
        ' when the form was built would otherwise keep the offset from that moment.
        ctz = TimeZone.CurrentTimeZone
        dls = ctz.IsDaylightSavingTime(Now)
        'If eastern goes odd again need to recall routines;  seldom on odd times, couple-three times year
        If dateLocalNow.ToLongTimeString = "2:00:00 AM" And Not blnRecalled Then
            ' The static flag is raised before the nested call so that the nested pass skips
            ' this branch. This limits the re-run to one extra pass.
            blnRecalled = True
            ' A nested pass reads DateTime.Now and the DST flag again, then rewrites every
            ' label. The string match above only succeeds when the culture's long time pattern
            ' produces exactly "2:00:00 AM", so a 24-hour culture never takes this branch.
            Call EasternZone(sender, e) 'recall routine as time switched between... every 6 months
            ' Lowered again so the next moment whose long time text is "2:00:00 AM" can
            ' trigger another re-run.
            blnRecalled = False
        End If

        ' The zone label is always EDT or EST, whatever zone the machine is set to. Only the
        ' daylight saving flag of the current zone chooses between the two.
        If dls = True Then 'testing while out of DST
            strLZ = "EDT"
        Else
            strLZ = "EST"
        End If

        ' bln12HrOn picks the text format: the culture's long time string, or "HH:mm:ss".
        ' blnLogLocal picks which clock goes on top. For example, 12-hour mode with UTC
        ' logging puts UTC on top and local time below it.
        If bln12HrOn = True And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToLongTimeString
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ 'was grabLocalZone.Id
            lblBottomTime.Text = utcNow.ToLongTimeString
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"
        ElseIf bln12HrOn = True And blnLogLocal = False Then
            lblTopTime.Text = utcNow.ToLongTimeString
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"
            lblBottomTime.Text = dateLocalNow.ToLongTimeString
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ  'was grabLocalZone.Id
        ElseIf bln12HrOn = False And blnLogLocal = True Then
            lblTopTime.Text = dateLocalNow.ToString("HH:mm:ss")
            lblTopDate.Text = dateLocalNow.ToShortDateString
            lblTopZone.Text = strLZ  'was grabLocalZone.Id
            lblBottomTime.Text = utcNow.ToString("HH:mm:ss")
            lblBottomDate.Text = utcNow.ToShortDateString
            lblBottomZone.Text = "UTC"
        Else
            lblTopTime.Text = utcNow.ToString("HH:mm:ss")
            lblTopDate.Text = utcNow.ToShortDateString
            lblTopZone.Text = "UTC"
            lblBottomTime.Text = dateLocalNow.ToString("HH:mm:ss")
            lblBottomDate.Text = dateLocalNow.ToShortDateString
            lblBottomZone.Text = strLZ  'was grabLocalZone.Id
        End If

        'set values for other zones
        If bln12HrOn = True Then
            ' The other zones are fixed offsets of 1, 2 and 3 hours behind local time, with no
            ' time zone lookup. For example, local 14:30 shows 13:30, 12:30 and 11:30. Local
            ' 01:15 shows 00:15, 23:15 and 22:15, and no date is shown here.
            othernow1 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToShortTimeString  'CenTime
            othernow2 = DateAdd(DateInterval.Hour, -2, dateLocalNow).ToShortTimeString  'MouTime
            othernow3 = DateAdd(DateInterval.Hour, -3, dateLocalNow).ToShortTimeString  'PacTime
        Else
            ' 24-hour mode drops the seconds here, while the top and bottom labels keep them.
            othernow1 = DateAdd(DateInterval.Hour, -1, dateLocalNow).ToString("HH:mm")  'CenTime
            othernow2 = DateAdd(DateInterval.Hour, -2, dateLocalNow).ToString("HH:mm")  'MouTime
            othernow3 = DateAdd(DateInterval.Hour, -3, dateLocalNow).ToString("HH:mm")  'PacTime
        End If
        otherzone1 = "CENTRAL"  'official zone label
        otherzone2 = "MOUNTAIN"  'official zone label
        otherzone3 = "PACIFIC"  'official zone label

        ' Each extra zone label shows two lines: the zone name, then its time.
        lblExZone1.Text = otherzone1 & vbNewLine & othernow1
        lblExZone2.Text = otherzone2 & vbNewLine & othernow2
        lblExZone3.Text = otherzone3 & vbNewLine & othernow3

    End Sub
End Class
