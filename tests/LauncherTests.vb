Imports RALLAVO.My

Public Class LauncherTests
    <Fact>
    Public Sub LauncherButtonsOpenTheirWindows()
        Ui.Run(Sub()
                   ' No SWL log file exists, so opening the SWL log loads no previous entries.
                   IO.File.Delete("C:\KB3SWWlogs\SWLlog.txt")
                   Dim launcher = Ui.Launcher()
                   launcher.ButSWLLog.PerformClick()
                   Assert.True(MyProject.Forms.swlog.Visible)
                   ' The launcher marks the button of the window opened last in lime; opening the
                   ' DXer's clock sets the SWL button back to white.
                   Assert.Equal(Color.Lime, launcher.ButSWLLog.ForeColor)
                   launcher.ButDxers.PerformClick()
                   Assert.True(MyProject.Forms.formZenriliaDxer.Visible)
                   Assert.Equal(Color.White, launcher.ButSWLLog.ForeColor)
                   launcher.ButStopWatch.PerformClick()
                   Assert.True(MyProject.Forms.StopWatch.Visible)
                   launcher.ButCountDown.PerformClick()
                   Assert.True(MyProject.Forms.CountDown.Visible)
                   launcher.ButHelp.PerformClick()
                   Assert.True(MyProject.Forms.formZenriliaHelp.Visible)
               End Sub)
    End Sub
End Class
