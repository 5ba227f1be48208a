''' <summary>
''' A help window that shows one topic list box at a time, chosen by a row of topic buttons. Each
''' topic handler first calls ResetButtons, which hides every list box and turns every topic button
''' white. It then turns its own button lime and shows its own list box. That order matters, because
''' resetting afterwards would hide the box just shown. On load the form focuses the station log
''' button and shows the product version, and two further buttons close the form or open the
''' download web page.
''' </summary>
Public Class formZenriliaHelp

    ''' <summary>
    ''' Every topic handler follows this pattern, so at most one list box is visible and one button
    ''' is lime after any click.
    ''' </summary>
    Private Sub butStationLog_Click(sender As Object, e As EventArgs) Handles butStationLog.Click
        ResetButtons()
        butStationLog.ForeColor = Color.Lime
        lbxStationLog.Visible = True
    End Sub

    Private Sub butSWLog_Click(sender As Object, e As EventArgs) Handles butSWLog.Click
        ResetButtons()
        butSWLog.ForeColor = Color.Lime
        lbxSWLog.Visible = True
    End Sub

    Private Sub butMegaClock_Click(sender As Object, e As EventArgs) Handles butMegaClock.Click
        ResetButtons()
        butMegaClock.ForeColor = Color.Lime
        lbxMegaClock.Visible = True
    End Sub

    Private Sub butDXers_Click(sender As Object, e As EventArgs) Handles butDXers.Click
        ResetButtons()
        butDXers.ForeColor = Color.Lime
        lbxDXers.Visible = True
    End Sub

    Private Sub butStopWatch_Click(sender As Object, e As EventArgs) Handles butStopWatch.Click
        ResetButtons()
        butStopWatch.ForeColor = Color.Lime
        lbxStopWatch.Visible = True
    End Sub

    Private Sub butCountDown_Click(sender As Object, e As EventArgs) Handles butCountDown.Click
        ResetButtons()
        butCountDown.ForeColor = Color.Lime
        lbxCountDown.Visible = True
    End Sub

    Private Sub ButInfo_Click(sender As Object, e As EventArgs) Handles ButInfo.Click
        ResetButtons()
        ButInfo.ForeColor = Color.Lime
        lbxInfo.Visible = True
    End Sub

    Private Sub butSWLTips_Click(sender As Object, e As EventArgs) Handles butSWLTips.Click
        ResetButtons()
        butSWLTips.ForeColor = Color.Lime
        lbxSWLtips.Visible = True
    End Sub

    Private Sub ButDisclaimer_Click(sender As Object, e As EventArgs) Handles ButDisclaimer.Click
        ResetButtons()
        ButDisclaimer.ForeColor = Color.Lime
        lbxDisclaimer.Visible = True
    End Sub

    Private Sub butClose_Click(sender As Object, e As EventArgs) Handles butClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This shared reset keeps the one-topic-at-a-time rule, so a new topic's list box and button
    ''' must be added here as well.
    ''' </summary>
    Private Sub ResetButtons()
        lbxStationLog.Visible = False
        lbxSWLog.Visible = False
        lbxMegaClock.Visible = False
        lbxDXers.Visible = False
        lbxStopWatch.Visible = False
        lbxCountDown.Visible = False
        lbxInfo.Visible = False
        lbxSWLtips.Visible = False
        lbxDisclaimer.Visible = False

        butStationLog.ForeColor = Color.White
        butSWLog.ForeColor = Color.White
        butMegaClock.ForeColor = Color.White
        butDXers.ForeColor = Color.White
        butStopWatch.ForeColor = Color.White
        butCountDown.ForeColor = Color.White
        ButInfo.ForeColor = Color.White
        butSWLTips.ForeColor = Color.White
        ButDisclaimer.ForeColor = Color.White

    End Sub

    Private Sub formZenriliaHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This only moves keyboard focus and raises no click, so no list box is shown or
        ' highlighted by this line.
        Me.ActiveControl = butStationLog
        lblVersion.Text = "Version "
        ' The label ends up as "Version " followed by the assembly's product version string.
        lblVersion.Text += Application.ProductVersion

    End Sub

    Private Sub butUpdates_Click(sender As Object, e As EventArgs) Handles butUpdates.Click
        ' Passing an address to Process.Start hands it to the system's default handler, normally
        ' the web browser.
        System.Diagnostics.Process.Start("https://homepage.example/LogClock/logclock.php#LogClockDownload")
    End Sub

End Class
