''' <summary>
''' Runs a countdown timer form where three numeric inputs set hours, minutes and seconds, held as
''' the time of day of a date value. Each input change rebuilds that value and shows it. Start
''' freezes the inputs and starts the timer, and each tick takes off one second and moves the
''' progress bar one step. At zero, the form plays an alarm and returns to its idle state. The
''' Pause, Stop, Reset and Clear buttons share the timer and the held time, and each one enables
''' only the buttons that make sense next.
''' </summary>
Public Class CountDown

    Dim CDsetTime As Date
    ''' <summary>
    ''' Holds the whole countdown length in seconds, for example 1 h 2 m 3 s gives 3723. It is only
    ''' read to set the progress bar maximum.
    ''' </summary>
    Dim totalCDsecs As Integer = 0

    Private Sub TimerDown_Tick(sender As Object, e As EventArgs) Handles TimerDown.Tick
        ' The text comparison works because both sides are zero-padded and the same width, so text
        ' order matches time order. If the start time is zero, the first tick comes straight here.
        If CDsetTime.ToString("HH:mm:ss") > "00:00:00" Then
            ProgressBar1.Increment(1)
            CDsetTime = CDsetTime.AddSeconds(-1)
            labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        Else
            TimerDown.Stop()
            TimerDown.Enabled = False
            NUDhrs.Enabled = True
            NUDmins.Enabled = True
            NUDsecs.Enabled = True

            butCDStart.Enabled = True
            butCDStop.Enabled = False
            butCDpause.Enabled = False
            butCDreset.Enabled = False
            butCDclear.Enabled = True
            ' WaitToComplete blocks this handler until the sound ends, so the message box appears
            ' only after the alarm finishes.
            My.Computer.Audio.Play(My.Resources.SpaceAlarm, AudioPlayMode.WaitToComplete)
            MessageBox.Show("Times Up.", "YO")
            ProgressBar1.Value = 0
        End If

    End Sub

    Private Sub NUDhrs_ValueChanged(sender As Object, e As EventArgs) Handles NUDhrs.ValueChanged
        labNUDhrs.Text = NUDhrs.Value.ToString("00")
        ' The year, month and day are fixed placeholders, and only the time part is formatted or
        ' counted down.
        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        butCDStart.Enabled = True
        butCDclear.Enabled = True
    End Sub

    Private Sub NUDmins_ValueChanged(sender As Object, e As EventArgs) Handles NUDmins.ValueChanged
        labNUDmins.Text = NUDmins.Value.ToString("00")
        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        butCDStart.Enabled = True
        butCDclear.Enabled = True
    End Sub

    Private Sub NUDsecs_ValueChanged(sender As Object, e As EventArgs) Handles NUDsecs.ValueChanged
        labNUDsecs.Text = NUDsecs.Value.ToString("00")
        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        butCDStart.Enabled = True
        butCDclear.Enabled = True
    End Sub

    Private Sub butCDStart_Click(sender As Object, e As EventArgs) Handles butCDStart.Click
        TimerDown.Enabled = True
        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        ' The bar gets one step per tick, so its maximum equals the tick count needed to reach
        ' zero.
        totalCDsecs = NUDhrs.Value * 3600 + NUDmins.Value * 60 + NUDsecs.Value
        ProgressBar1.Maximum = totalCDsecs
        ProgressBar1.Visible = True
        NUDhrs.Enabled = False
        NUDmins.Enabled = False
        NUDsecs.Enabled = False
        butCDStart.Enabled = False
        butCDStop.Enabled = True
        butCDpause.Enabled = True
        butCDreset.Enabled = False
        butCDclear.Enabled = False
        TimerDown.Start()
    End Sub

    Private Sub butCDStop_Click(sender As Object, e As EventArgs) Handles butCDStop.Click
        TimerDown.Stop()
        TimerDown.Enabled = False
        ' Start stays disabled, so a stopped countdown can't resume. Only Reset or Clear can
        ' follow.
        butCDStart.Enabled = False
        butCDStop.Enabled = False
        butCDpause.Enabled = False
        butCDreset.Enabled = True
        butCDclear.Enabled = True
    End Sub

    Private Sub butCDpause_Click(sender As Object, e As EventArgs) Handles butCDpause.Click
        ' Stop clears Enabled, so Enabled tells whether the countdown is paused. Resuming keeps
        ' the CDsetTime value it had before the pause.
        If TimerDown.Enabled = True Then
            TimerDown.Stop()
            butCDStart.Enabled = False
            butCDStop.Enabled = False
            butCDpause.Enabled = True
            butCDpause.Text = "UNPAUSE"
            butCDreset.Enabled = False
            butCDclear.Enabled = False
        Else
            TimerDown.Start()
            butCDStart.Enabled = False
            butCDStop.Enabled = True
            butCDpause.Enabled = True
            butCDpause.Text = "PAUSE"
            butCDreset.Enabled = False
            butCDclear.Enabled = False
        End If
    End Sub

    Private Sub butCDreset_Click(sender As Object, e As EventArgs) Handles butCDreset.Click
        TimerDown.Stop()
        TimerDown.Enabled = False
        ' Rebuilds the start time from the inputs, which were left as they were, so the same
        ' duration can be run again.
        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        totalCDsecs = 0
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
        butCDStart.Enabled = True
        butCDStop.Enabled = False
        butCDpause.Enabled = False
        butCDreset.Enabled = False
        butCDclear.Enabled = True
    End Sub

    Private Sub butCDclear_Click(sender As Object, e As EventArgs) Handles butCDclear.Click
        TimerDown.Stop()
        TimerDown.Enabled = False

        ' These assignments raise the ValueChanged handlers when a value actually changes, and
        ' those handlers enable Start and Clear. That is why the button states are set again
        ' below.
        NUDhrs.Value = 0
        NUDmins.Value = 0
        NUDsecs.Value = 0

        ' These label updates are needed when a value was already zero, because then no
        ' ValueChanged event fires.
        labNUDhrs.Text = NUDhrs.Value.ToString("00")
        labNUDmins.Text = NUDmins.Value.ToString("00")
        labNUDsecs.Text = NUDsecs.Value.ToString("00")

        CDsetTime = New DateTime(1, 1, 1, NUDhrs.Value, NUDmins.Value, NUDsecs.Value)
        labCDtime.Text = CDsetTime.ToString("HH:mm:ss")
        totalCDsecs = 0
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
        NUDhrs.Enabled = True
        NUDmins.Enabled = True
        NUDsecs.Enabled = True
        butCDStart.Enabled = False

        butCDStop.Enabled = False
        butCDpause.Enabled = False
        butCDreset.Enabled = False
        butCDclear.Enabled = False
    End Sub

    Private Sub butClose_Click(sender As Object, e As EventArgs) Handles butClose.Click
        Me.Close()
    End Sub

    Private Sub CountDown_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping here keeps the timer from ticking against a closed form.
        TimerDown.Stop()
        TimerDown.Enabled = False
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

End Class
