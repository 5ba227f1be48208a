''' <summary>
''' A launcher menu in which each button highlights itself and opens one of the program's other
''' windows, while a timer keeps a time-of-day label current. Every launch handler first calls
''' ResetButtons, which whitens all the launcher buttons and plays a click sound. The handler then
''' colours its own button lime and shows its window.
''' </summary>
Public Class StartUpOptions

    Private Sub ButStationLog_Click(sender As Object, e As EventArgs) Handles ButStationLog.Click
        ' Clearing all highlights first means only the most recently clicked launcher stays lime.
        ResetButtons()
        ButStationLog.ForeColor = Color.Lime
        FormLogClock.Show()
    End Sub

    Private Sub ButSWLLog_Click(sender As Object, e As EventArgs) Handles ButSWLLog.Click
        ResetButtons()
        ButSWLLog.ForeColor = Color.Lime
        swlog.Show()
    End Sub

    Private Sub ButDxers_Click(sender As Object, e As EventArgs) Handles ButDxers.Click
        ResetButtons()
        ButDxers.ForeColor = Color.Lime
        formZenriliaDxer.Show()
    End Sub

    Private Sub ButMegaClock_Click(sender As Object, e As EventArgs) Handles ButMegaClock.Click
        ResetButtons()
        ButMegaClock.ForeColor = Color.Lime
        formZenriliaClock.Show()
    End Sub

    Private Sub ButStopWatch_Click(sender As Object, e As EventArgs) Handles ButStopWatch.Click
        ResetButtons()
        ButStopWatch.ForeColor = Color.Lime
        StopWatch.Show()
    End Sub

    Private Sub ButCountDown_Click(sender As Object, e As EventArgs) Handles ButCountDown.Click
        ResetButtons()
        ButCountDown.ForeColor = Color.Lime
        CountDown.Show()
    End Sub

    Private Sub ButHelp_Click(sender As Object, e As EventArgs) Handles ButHelp.Click
        ResetButtons()
        ButHelp.ForeColor = Color.Lime
        formZenriliaHelp.Show()

    End Sub

    Private Sub ButExit_Click(sender As Object, e As EventArgs) Handles ButExit.Click
        ' Application.Exit closes every open form, including any windows launched from here.
        Application.Exit()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Run Clock Timer
        lblTime.Text = TimeOfDay
    End Sub

    Private Sub StartUpOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initial focus on the station log button lets Enter or Space open it straight away.
        Me.ActiveControl = ButStationLog
        lblVersion.Text = "Version " & Application.ProductVersion
    End Sub
    ''' <summary>
    ''' The Exit button is never recoloured because it is never highlighted.
    ''' </summary>
    Private Sub ResetButtons()

        ButStationLog.ForeColor = Color.White
        ButSWLLog.ForeColor = Color.White

        ButMegaClock.ForeColor = Color.White
        ButDxers.ForeColor = Color.White

        ButStopWatch.ForeColor = Color.White
        ButCountDown.ForeColor = Color.White

        ButHelp.ForeColor = Color.White

        ' Background mode returns immediately, so the chosen window opens without waiting for the
        ' sound to finish.
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)

    End Sub
End Class
