Imports RALLAVO.My

Public Class HelpTests
    <Fact>
    Public Sub HelpOpensOnTheStationLogAndShowsOneTopicAtATime()
        Ui.Run(Sub()
                   ' Any help window still open is closed first, so the one opened below starts on
                   ' its default topic instead of keeping a topic chosen earlier.
                   For Each open In Application.OpenForms.OfType(Of formZenriliaHelp)().ToList()
                       open.Close()
                   Next
                   Ui.Launcher().ButHelp.PerformClick()
                   Dim help = MyProject.Forms.formZenriliaHelp
                   Dim topics = {help.lbxStationLog, help.lbxSWLog, help.lbxMegaClock, help.lbxDXers, help.lbxStopWatch, help.lbxCountDown, help.lbxInfo, help.lbxSWLtips, help.lbxDisclaimer}
                   ' Exactly one topic list may be visible, and on opening it is the station log,
                   ' drawn on a colour different from the form's.
                   Assert.Equal({help.lbxStationLog}, topics.Where(Function(t) t.Visible))
                   Assert.NotEqual(help.BackColor, help.lbxStationLog.BackColor)
                   help.ButDisclaimer.PerformClick()
                   Assert.Equal({help.lbxDisclaimer}, topics.Where(Function(t) t.Visible))
                   ' The selected topic's button turns lime and the previously selected one goes
                   ' back to white.
                   Assert.Equal(Color.Lime, help.ButDisclaimer.ForeColor)
                   Assert.Equal(Color.White, help.butStationLog.ForeColor)
                   Assert.Equal("Version " & System.Windows.Forms.Application.ProductVersion, help.lblVersion.Text)
                   help.butClose.PerformClick()
                   Assert.True(help.IsDisposed)
               End Sub)
    End Sub
End Class
