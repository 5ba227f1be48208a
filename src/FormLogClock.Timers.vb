' Runs the form's station-ID clock through timer tick handlers. TimerRemain counts down to
' dtrLogTimeDue, recolors the display, flashes status text and plays cues at 2:00, 1:00 and 0:10
' according to blnSoundOn, blnVoiceOn and blnBeepsOn. At 0:00 it stops itself and calls OTset,
' which turns the display red and starts OverTimer. OverTimer shows the time since logstarttime
' and, when that reads 30:00, stops and clears the display. The countrunon counter is shared by
' both phases to flash the status box, and that flashing only runs while TimerBotLab is stopped.
Option Explicit On
Imports Microsoft.Win32
Imports System.Xml.XPath

Partial Public Class FormLogClock
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub TimerRemain_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRemain.Tick

        'remaining time

        dtLclDtTmNow = DateTime.Now      'setting local variables to current date time.

        ' TimeSpan.Minutes is only the minutes component, from 0 to 59, so whole hours left do not
        ' appear in the label.
        Dim timeLeft As TimeSpan = dtrLogTimeDue - dtLclDtTmNow

        ' Builds "m:ss" with unpadded minutes. For example, 1 minute 5 seconds gives "1:05" and 12
        ' minutes gives "12:00".
        labLogTimeLeft.Text = timeLeft.Minutes.ToString("0") + ":" + timeLeft.Seconds.ToString("00")

        ' These bands compare the label text, not a time, character by character: "9:59" > "2:00"
        ' because '9' > '2'. The bands and the exact matches below depend on the "m:ss" format
        ' built above; a text with two minute digits, such as "10:00", is longer and goes in the
        ' first band.
        If labLogTimeLeft.Text.Length > 4 Or labLogTimeLeft.Text > "2:00" Then

            ' Each tick adds one to countrunon. The message is written on counts 1 and 2 and left
            ' in place on 3 and 4. On 5 the box is blanked and the count returns to 0, so the text
            ' shows for four ticks out of every five.
            If TimerBotLab.Enabled = False Then

                countrunon = countrunon + 1

                If countrunon < 3 Then

                    tbxBottomStatus.Text = "STATION ID TIMER RUNNING!"

                ElseIf countrunon >= 5 Then

                    tbxBottomStatus.Text = ""

                    countrunon = 0

                End If

            End If

        ElseIf labLogTimeLeft.Text = "2:00" Then

            ' With voice on, the voice clip plays whatever the beeps setting is. With only beeps
            ' on, the beep clip plays, and with neither, nothing plays. The exact text match means
            ' this runs on every tick whose text reads 2:00, and a second with no tick is skipped.
            If blnSoundOn = True Then

                If blnVoiceOn = True And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C123, AudioPlayMode.Background)

                ElseIf blnVoiceOn = True And blnBeepsOn = False Then

                    My.Computer.Audio.Play(My.Resources.C123, AudioPlayMode.Background)

                ElseIf blnVoiceOn = False And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C804, AudioPlayMode.Background)

                End If

            End If

            '------------------------------------------ 2-MINUTE ALERT

        ElseIf labLogTimeLeft.Text < "2:00" And labLogTimeLeft.Text > "1:00" Then

            ' This band covers texts "1:01" through "1:59". Every tick in it sets the caution
            ' colors again.
            labLogTimeDue.ForeColor = Color.Yellow

            labLogTimeLeft.ForeColor = Color.Yellow

            ProgressBarTE.BackColor = Color.Yellow

            tbxBottomStatus.ForeColor = Color.Yellow

            If TimerBotLab.Enabled = False Then

                countrunon = countrunon + 1

                If countrunon < 3 Then

                    tbxBottomStatus.Text = "2:00 MINUTE CAUTION!"

                ElseIf countrunon >= 5 Then

                    tbxBottomStatus.Text = ""

                    countrunon = 0

                End If

            End If

        ElseIf labLogTimeLeft.Text = "1:00" Then

            If blnSoundOn = True Then

                If blnVoiceOn = True And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C136, AudioPlayMode.Background)

                ElseIf blnVoiceOn = True And blnBeepsOn = False Then

                    My.Computer.Audio.Play(My.Resources.C136, AudioPlayMode.Background)

                ElseIf blnVoiceOn = False And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C824, AudioPlayMode.Background)

                End If

            End If

            '------------------------------------------ 1-MINUTE ALERT

        ElseIf labLogTimeLeft.Text < "1:00" And labLogTimeLeft.Text > "0:10" Then

            ' This band covers texts "0:11" through "0:59".
            labLogTimeDue.ForeColor = Color.Orange

            labLogTimeLeft.ForeColor = Color.Orange

            ProgressBarTE.BackColor = Color.Orange

            tbxBottomStatus.ForeColor = Color.Orange

            If TimerBotLab.Enabled = False Then

                countrunon = countrunon + 1

                If countrunon < 3 Then

                    tbxBottomStatus.Text = "1:00 MINUTE WARNING!!"

                ElseIf countrunon >= 5 Then

                    tbxBottomStatus.Text = ""

                    countrunon = 0

                End If

            End If

        ElseIf labLogTimeLeft.Text = "0:10" Then

            If blnSoundOn = True Then

                If blnVoiceOn = True And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C321, AudioPlayMode.Background)

                ElseIf blnVoiceOn = True And blnBeepsOn = False Then

                    My.Computer.Audio.Play(My.Resources.C321, AudioPlayMode.Background)

                ElseIf blnVoiceOn = False And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C827, AudioPlayMode.Background)

                End If

            End If

            ' At exactly 0:10 the colors go back to white before the last ten seconds.
            labLogTimeDue.ForeColor = Color.White

            labLogTimeLeft.ForeColor = Color.White

            ProgressBarTE.BackColor = Color.White

            tbxBottomStatus.ForeColor = Color.White

        ElseIf labLogTimeLeft.Text < "0:10" And labLogTimeLeft.Text > "0:00" Then

            ' This band covers "0:01" to "0:09". The text is written on every tick without the
            ' countrunon cycle, so it does not flash here.
            tbxBottomStatus.Text = "10-SECOND ALERT!!!"

        ElseIf labLogTimeLeft.Text = "0:00" Then

            ' Stopping the countdown first means only this tick runs the hand-off. OTset then
            ' starts OverTimer, which takes over the labels.
            TimerRemain.Stop()

            If blnSoundOn = True Then

                If blnVoiceOn = True And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C309, AudioPlayMode.Background)

                ElseIf blnVoiceOn = True And blnBeepsOn = False Then

                    My.Computer.Audio.Play(My.Resources.C309, AudioPlayMode.Background)

                ElseIf blnVoiceOn = False And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.SpaceAlarm, AudioPlayMode.Background)

                End If

            End If

            lblNextID.Text = ""

            lblLeftID.Text = ""

            tbxBottomStatus.Text = ""

            OTset()

        End If

    End Sub

    ''' <summary>
    ''' Switches the labels to overtime wording in red and starts OverTimer. countrunon is not reset
    ''' here, so the flash cycle carries on from its current count.
    ''' </summary>
    Private Sub OTset()

        labLogTimeDue.ForeColor = Color.Red

        labLogTimeLeft.ForeColor = Color.Red

        lblNextID.Text = "ID WAS DUE BY"

        lblLeftID.Text = "TIME ELAPSED SINCE LAST ID"

        tbxBottomStatus.ForeColor = Color.Red

        OverTimer.Start()

    End Sub

    Private Sub OverTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverTimer.Tick

        'timeleft is an overtime value

        dtLclDtTmNow = DateTime.Now

        ' Elapsed time is measured from logstarttime, not from the due time. Only the minutes and
        ' seconds components are displayed.
        Dim timeElapsed As TimeSpan = dtLclDtTmNow - logstarttime

        ' Under a minute only the seconds show, such as "45". From one minute on the format is
        ' "m:ss", such as "3:07".
        If timeElapsed.Minutes < 1 Then

            labLogTimeLeft.Text = timeElapsed.Seconds.ToString("00")

        Else

            labLogTimeLeft.Text = timeElapsed.Minutes.ToString("0") + ":" + timeElapsed.Seconds.ToString("00")

        End If

        ' The overtime cycle runs eleven ticks. Counts 1–3 show "PLEASE ID NOW!!!", 4–5 blank the
        ' box, and 6–8 show the overdue text. Counts 9–10 blank the box, and count 11 resets to 0
        ' without touching the text.
        If TimerBotLab.Enabled = False Then

            countrunon = countrunon + 1

            If countrunon <= 3 Then

                tbxBottomStatus.Text = "PLEASE ID NOW!!!"

            ElseIf countrunon > 3 And countrunon <= 5 Then

                tbxBottomStatus.Text = ""

            ElseIf countrunon > 5 And countrunon <= 8 Then

                tbxBottomStatus.Text = "STATION ID IS OVERDUE!!!"

            ElseIf countrunon > 8 And countrunon <= 10 Then

                tbxBottomStatus.Text = ""

            Else

                countrunon = 0

            End If

        End If

        ' The exact match needs a tick to land while the display reads 30:00. Both OverTimer and
        ' TimerBotLab stop so nothing else writes the labels while the message box is open.
        If labLogTimeLeft.Text = "30:00" Then

            TimerBotLab.Stop()

            OverTimer.Stop()

            tbxBottomStatus.Text = ""

            If blnSoundOn = True Then

                If blnVoiceOn = True And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C305, AudioPlayMode.Background)

                ElseIf blnVoiceOn = True And blnBeepsOn = False Then

                    My.Computer.Audio.Play(My.Resources.C305, AudioPlayMode.Background)

                ElseIf blnVoiceOn = False And blnBeepsOn = True Then

                    My.Computer.Audio.Play(My.Resources.C710, AudioPlayMode.Background)

                End If

            End If

            ' An OK-only MsgBox returns MsgBoxResult.Ok, so this branch runs when the box is dismissed
            ' with OK.
            If MsgBox("It has been 30-minutes since your last ID!", , "Still Rag-Chewing?") = MsgBoxResult.Ok Then

                ' blnClearHit is set, then the countdown labels, progress bar and clear button are
                ' emptied or hidden and their colors reset. TimerBotLab is then started so its
                ' next tick blanks the "TIMER CLEARED" text.
                blnClearHit = True

                lblNextID.Text = ""

                labLogTimeDue.Text = ""

                labLogTimeDue.ForeColor = Color.Lime

                labLogTimeLast.Text = ""

                labLogTimeLeft.ForeColor = Color.Lime

                labLogTimeLeft.Text = ""

                labLogTimeLeft.ForeColor = Color.Lime

                labLogTimeLeft.Visible = False

                lblLeftID.Visible = False

                lblProgressStatus.Visible = False

                lblNextID.Visible = False

                lblLastID.Visible = True

                ProgressBarTE.ForeColor = Color.Gold

                ProgressBarTE.BackColor = Color.Lime

                ProgressBarTE.Visible = False

                tbxBottomStatus.Text = "TIMER CLEARED"

                tbxBottomStatus.ForeColor = Color.Lime

                ButTimerClr.Visible = False

                TimerBotLab.Start()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Each tick advances the bar by one. Once Value equals 100, the timer stops and the bar turns
    ''' red.
    ''' </summary>
    Private Sub TimerPB_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPB.Tick

        'Progressbar for TE

        ProgressBarTE.Increment(1)

        If ProgressBarTE.Value = 100 Then

            TimerPB.Stop()

            ProgressBarTE.ForeColor = Color.Red

        End If

    End Sub

    ''' <summary>
    ''' Acts as a one-shot delay. The first tick enables the log button, shows the clear button and
    ''' then stops this timer.
    ''' </summary>
    Private Sub TimerLogButLock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLogButLock.Tick

        'Log button wait for timer to use

        ButLogID.Enabled = True

        ButLogID.Text = "LOG ID NOW"

        ButTimerClr.Visible = True

        TimerLogButLock.Stop()

    End Sub

    ''' <summary>
    ''' A one-shot that blanks the status box. While it is running, the flash code in the countdown
    ''' and overtime handlers leaves the status box alone.
    ''' </summary>
    Private Sub TimerBotLab_Tick(sender As Object, e As EventArgs) Handles TimerBotLab.Tick

        tbxBottomStatus.Text = ""

        TimerBotLab.Stop()

    End Sub

    Private Sub TmrZones_Tick(sender As Object, e As EventArgs) Handles TmrZones.Tick

        ' The local zone is read again on every tick and its Windows name is matched against four
        ' zones. The tick's sender and e are passed on to the matching handler.
        grabLocalZone = TimeZoneInfo.Local

        Dim gettz As String = WindowsZoneName(grabLocalZone)

        ' The Windows standard-time name stands even during daylight time, so one name covers
        ' both seasons. Any other zone leads to the exit below.
        Select Case gettz

            Case "Eastern Standard Time"

                EasternZone(sender, e)

            Case "Central Standard Time"

                CentralZone(sender, e)

            Case "Mountain Standard Time"

                MountainZone(sender, e)

            Case "Pacific Standard Time"

                PacificZone(sender, e)

            Case Else

                MsgBox("Sorry, I don't support your TimeZone!")

                ' Application.Exit runs only after the message box is closed, and it closes all of
                ' the application's forms.
                System.Windows.Forms.Application.Exit()

        End Select

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form dispose runs even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
