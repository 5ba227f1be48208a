''' <summary>
''' Runs a stopwatch form: a System.Diagnostics.Stopwatch measures time, and a 100 ms timer pushes
''' its elapsed value to the display label. The Start, Split, Stop and Reset buttons switch one
''' another on and off. Split and Stop add numbered rows to two list views, taking each time from
''' the label's current text. The Stop, Split and All button groups copy those rows into other list
''' views, append them to a text file, or clear them, and shared flags decide when the print group
''' can be hidden. Printing places both lists side by side and keeps the next row in a field across
''' pages.
''' </summary>
Public Class StopWatch

    ''' <summary>
    ''' blnSplit and blnStop are set when a row is added to their list and cleared when that list is
    ''' emptied. The clear and save handlers hide grpPrint only when both are False.
    ''' </summary>
    Dim blnSplit As Boolean = False
    Dim blnStop As Boolean = False
    ''' <summary>
    ''' intSplitNumber and intStopNumber hold the last split and stop numbers used. Each new row
    ''' takes the incremented value as its first column.
    ''' </summary>
    Dim intSplitNumber As Integer = 0
    Dim intStopNumber As Integer = 0
    Dim intPrintRow As Integer 'first row of the page being printed
    Dim stopelement As String()
    Dim splitelement As String()
    Private Stopwatch As New System.Diagnostics.Stopwatch
    ''' <summary>
    ''' Ticks every 100 ms once Start enables the timer, so the label can lag the real elapsed time
    ''' by up to one interval.
    ''' </summary>
    Private Sub TimerElapse_Tick(sender As Object, e As EventArgs) Handles TimerElapse.Tick
        If Stopwatch.IsRunning Then
            UpdateDisplay(Stopwatch.Elapsed)
        End If
    End Sub
    ''' <summary>
    ''' Builds a zero-padded hh:mm:ss.fff string first, so plain string comparison orders it like a
    ''' time. For example, 75.5 s gives "00:01:15.500", which falls in the middle band and shows as
    ''' "1:15.500". A time of 9.042 s is below "00:01:00.000" and shows as "9.042".
    ''' </summary>
    Sub UpdateDisplay(ByVal ts As Object)
        Dim str As String = String.Format("{0:00}:{1:00}:{2:00}.{3:000}", ts.Hours, ts.Minutes, ts.Seconds, ts.Milliseconds)
        If str < "00:01:00.000" Then
            labStopWatch.Text = String.Format("{0:#0}.{1:000}", ts.Seconds, ts.Milliseconds)
        ElseIf str >= "00:01:00.000" And str < "01:00:00.000" Then
            labStopWatch.Text = String.Format("{0:#0}:{1:00}.{2:000}", ts.Minutes, ts.Seconds, ts.Milliseconds)
        Else
            labStopWatch.Text = String.Format("{0:#0}:{1:00}:{2:00}.{3:000}", ts.Hours, ts.Minutes, ts.Seconds, ts.Milliseconds)
        End If

    End Sub
    ''' <summary>
    ''' Stopwatch.Start resumes from any elapsed time already accumulated, so pressing Start after
    ''' Stop without Reset carries on from the stopped value. Reset stays disabled while running, so
    ''' the clock cannot be zeroed mid-run.
    ''' </summary>
    Private Sub butELstart_Click(sender As Object, e As EventArgs) Handles butELstart.Click
        butELstart.Enabled = False
        butELstop.Enabled = True
        butELsplit.Enabled = True
        butELreset.Enabled = False
        labStopWatch.ForeColor = Color.Lime
        lblLastTime.ForeColor = Color.Yellow
        lsvwSplit.ForeColor = Color.Yellow
        grpStop.Visible = False
        grpSplit.Visible = False
        grpAll.Visible = False
        grpPrint.Visible = False
        Stopwatch.Start()
        TimerElapse.Interval = 100
        TimerElapse.Enabled = True
    End Sub

    ''' <summary>
    ''' The recorded stop time is the label text from the last tick, not a fresh read of
    ''' Stopwatch.Elapsed.
    ''' </summary>
    Private Sub butELstop_Click(sender As Object, e As EventArgs) Handles butELstop.Click
        butELstart.Enabled = True
        butELstop.Enabled = False
        butELsplit.Enabled = False
        butELreset.Enabled = True
        labStopWatch.ForeColor = Color.Red
        lblLastTime.ForeColor = Color.Red
        Stopwatch.Stop()
        TimerElapse.Enabled = False
        grpStop.Visible = True
        grpPrint.Visible = True
        ' The Integer counter is converted to text for the row's first column, so rows read 1, 2,
        ' 3 in order.
        intStopNumber = intStopNumber + 1
        Dim lvwStopTime As New ListViewItem(intStopNumber)
        lvwStopTime.SubItems.Add(labStopWatch.Text)
        lsvwStop.Items.Add(lvwStopTime)
        lsvwStop.EnsureVisible(lsvwStop.Items.Count - 1)
        ' When splits exist, the stop also closes the split list with one extra row. That row is
        ' marked by a trailing underscore and a LightSalmon colour. For example, splits 1 and 2
        ' followed by a stop add split row 3 as "12.345_".
        If lsvwSplit.Items.Count <> 0 Then
            grpSplit.Visible = True
            grpAll.Visible = True
            intSplitNumber = intSplitNumber + 1
            Dim lvwSplitTime As New ListViewItem(intSplitNumber)
            lvwSplitTime.ForeColor = Color.LightSalmon
            lvwSplitTime.SubItems.Add(labStopWatch.Text + "_")
            lsvwSplit.Items.Add(lvwSplitTime)
            lsvwSplit.EnsureVisible(lsvwSplit.Items.Count - 1)
        End If
        lblLastTime.Visible = False
        blnStop = True
    End Sub

    ''' <summary>
    ''' Split leaves the stopwatch running. It adds a row and mirrors the time in lblLastTime, which
    ''' stays visible until Stop, Reset or a split clear hides it.
    ''' </summary>
    Private Sub butELsplit_Click(sender As Object, e As EventArgs) Handles butELsplit.Click
        intSplitNumber = intSplitNumber + 1
        Dim lvwSplitTime As New ListViewItem(intSplitNumber)
        lvwSplitTime.SubItems.Add(labStopWatch.Text)
        lsvwSplit.Items.Add(lvwSplitTime)
        lsvwSplit.EnsureVisible(lsvwSplit.Items.Count - 1)
        lblLastTime.Text = labStopWatch.Text
        lblLastTime.ForeColor = Color.Yellow
        lblLastTime.Visible = True
        blnSplit = True
    End Sub

    ''' <summary>
    ''' Zeroes the counters and the stopwatch but leaves both lists intact. New rows therefore
    ''' number from 1 again, below any rows already there.
    ''' </summary>
    Private Sub butELreset_Click(sender As Object, e As EventArgs) Handles butELreset.Click
        butELstart.Enabled = True
        butELstop.Enabled = False
        butELsplit.Enabled = False
        butELreset.Enabled = False
        blnSplit = False
        blnStop = False
        Stopwatch.Reset()
        labStopWatch.Text = "00:00:00.00"
        labStopWatch.ForeColor = Color.Lime
        lblLastTime.Visible = False
        lblLastTime.ForeColor = Color.Yellow
        lblLastTime.Text = ""
        intSplitNumber = 0
        intStopNumber = 0
    End Sub

    ''' <summary>
    ''' blnStop has just been set False, so the print group is hidden only when no splits remain
    ''' either.
    ''' </summary>
    Private Sub butStopClear_Click(sender As Object, e As EventArgs) Handles butStopClear.Click
        grpStop.Visible = False
        grpAll.Visible = False
        lsvwStop.Items.Clear()
        blnStop = False
        intStopNumber = 0
        If Not blnStop And Not blnSplit Then
            grpPrint.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each item is cloned because a ListViewItem can belong to only one ListView, and adding the
    ''' original here would fail. The target list is emptied first, so repeated copies replace
    ''' rather than accumulate.
    ''' </summary>
    Private Sub butStopCopy_Click(sender As Object, e As EventArgs) Handles butStopCopy.Click
        lsvwStopCop.Items.Clear()
        For Each s As ListViewItem In lsvwStop.Items
            lsvwStopCop.Items.Add(s.Clone)
        Next
    End Sub

    ''' <summary>
    ''' The StreamWriter opens in append mode, so saving to an existing file adds a new block. Each
    ''' block is a timestamp line, one "number&lt;TAB&gt;time" line per row, and a blank line.
    ''' </summary>
    Private Sub butStopSave_Click(sender As Object, e As EventArgs) Handles butStopSave.Click
        Dim dialog As New SaveFileDialog()
        dialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        dialog.Filter = "Text files (*.txt)|*.txt"
        dialog.FileName = "Stop_Times"
        Dim result As DialogResult = dialog.ShowDialog
        ' DialogResult.Cancel and vbCancel share the value 2, and OK and vbOK share 1. Any result
        ' other than Cancel clears the stop list and resets the stopwatch, but only OK with a file
        ' name writes the file.
        If result <> vbCancel Then
            Select Case result
                Case vbOK
                    If dialog.FileName <> String.Empty Then
                        Dim filename As String = dialog.FileName
                        Dim sw As New System.IO.StreamWriter(filename, True)
                        sw.WriteLine(Date.Now)
                        For Each s As ListViewItem In lsvwStop.Items
                            sw.WriteLine(s.Text + vbTab + s.SubItems.Item(1).Text)
                        Next
                        sw.WriteLine("")
                        sw.Close()
                    End If
            End Select

            grpStop.Visible = False
            grpAll.Visible = False
            lsvwStop.Items.Clear()
            blnStop = False
            labStopWatch.ForeColor = Color.Lime
            labStopWatch.Text = "00:00:00.00"
            Stopwatch.Reset()
            intStopNumber = 0
            If Not blnStop And Not blnSplit Then
                grpPrint.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors butStopClear for the split list, and also blanks lblLastTime so it does not keep
    ''' showing a removed split.
    ''' </summary>
    Private Sub butSplitClear_Click(sender As Object, e As EventArgs) Handles butSplitClear.Click
        grpSplit.Visible = False
        grpAll.Visible = False
        lsvwSplit.Items.Clear()
        lblLastTime.Visible = False
        lblLastTime.ForeColor = Color.Yellow
        lblLastTime.Text = ""
        blnSplit = False
        intSplitNumber = 0
        If Not blnStop And Not blnSplit Then
            grpPrint.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clones each split row for the same single-owner reason as butStopCopy, replacing whatever
    ''' lsvwSplitCop held before.
    ''' </summary>
    Private Sub butSplitCopy_Click(sender As Object, e As EventArgs) Handles butSplitCopy.Click
        lsvwSplitCop.Items.Clear()
        For Each s As ListViewItem In lsvwSplit.Items
            lsvwSplitCop.Items.Add(s.Clone)
        Next
    End Sub

    ''' <summary>
    ''' Same append format and reset rules as butStopSave, applied to the split list and
    ''' lblLastTime. The stopwatch itself is not reset here.
    ''' </summary>
    Private Sub butSplitSave_Click(sender As Object, e As EventArgs) Handles butSplitSave.Click
        Dim dialog As New SaveFileDialog()
        dialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        dialog.Filter = "Text files (*.txt)|*.txt"
        dialog.FileName = "Split_Times"
        Dim result As DialogResult = dialog.ShowDialog
        If result <> vbCancel Then
            Select Case result
                Case vbOK
                    If dialog.FileName <> String.Empty Then
                        Dim filename As String = dialog.FileName
                        Dim sw As New System.IO.StreamWriter(filename, True)
                        sw.WriteLine(Date.Now)
                        For Each s As ListViewItem In lsvwSplit.Items
                            sw.WriteLine(s.Text + vbTab + s.SubItems.Item(1).Text)
                        Next
                        sw.WriteLine("")
                        sw.Close()
                    End If
            End Select
            grpSplit.Visible = False
            grpAll.Visible = False
            lsvwSplit.Items.Clear()
            lblLastTime.Visible = False
            lblLastTime.ForeColor = Color.Yellow
            lblLastTime.Text = ""
            blnSplit = False
            intSplitNumber = 0
            If Not blnStop And Not blnSplit Then
                grpPrint.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the single-list clears, this also empties both copy lists and resets the stopwatch
    ''' and label. It hides grpPrint unconditionally because both flags end up False.
    ''' </summary>
    Private Sub butAllClear_Click(sender As Object, e As EventArgs) Handles butAllClear.Click
        grpStop.Visible = False
        lsvwStop.Items.Clear()
        blnStop = False
        intStopNumber = 0
        grpSplit.Visible = False
        lsvwSplit.Items.Clear()
        lblLastTime.Visible = False
        lblLastTime.ForeColor = Color.Yellow
        lblLastTime.Text = ""
        blnSplit = False
        intSplitNumber = 0
        labStopWatch.ForeColor = Color.Lime
        labStopWatch.Text = "00:00:00.00"
        Stopwatch.Reset()
        blnStop = False
        grpAll.Visible = False
        grpPrint.Visible = False
        lsvwStopCop.Items.Clear()
        lsvwSplitCop.Items.Clear()
    End Sub

    ''' <summary>
    ''' Refreshes both copy lists in one action, each cleared before its cloned rows are added.
    ''' </summary>
    Private Sub butAllCopy_Click(sender As Object, e As EventArgs) Handles butAllCopy.Click
        lsvwStopCop.Items.Clear()
        For Each s As ListViewItem In lsvwStop.Items
            lsvwStopCop.Items.Add(s.Clone)
        Next

        lsvwSplitCop.Items.Clear()

        For Each s As ListViewItem In lsvwSplit.Items
            lsvwSplitCop.Items.Add(s.Clone)
        Next
    End Sub

    ''' <summary>
    ''' Writes one appended block with a "Stop Times" section and a "Split Times" section, each
    ''' followed by a blank line. After any non-Cancel result, it clears every list, flag and
    ''' counter as butAllClear does.
    ''' </summary>
    Private Sub butAllSave_Click(sender As Object, e As EventArgs) Handles butAllSave.Click
        Dim dialog As New SaveFileDialog()
        dialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        dialog.Filter = "Text files (*.txt)|*.txt"
        dialog.FileName = "Stop_Split_Times"
        Dim result As DialogResult = dialog.ShowDialog
        If result <> vbCancel Then
            Select Case result
                Case vbOK
                    If dialog.FileName <> String.Empty Then
                        Dim filename As String = dialog.FileName
                        Dim sw As New System.IO.StreamWriter(filename, True)
                        sw.WriteLine(Date.Now)
                        sw.WriteLine("Stop Times")
                        For Each s As ListViewItem In lsvwStop.Items
                            sw.WriteLine(s.Text + vbTab + s.SubItems.Item(1).Text)
                        Next
                        sw.WriteLine("")
                        sw.WriteLine("Split Times")
                        For Each s As ListViewItem In lsvwSplit.Items
                            sw.WriteLine(s.Text + vbTab + s.SubItems.Item(1).Text)
                        Next
                        sw.WriteLine("")
                        sw.Close()
                    End If
            End Select
            grpStop.Visible = False
            grpSplit.Visible = False
            grpAll.Visible = False
            grpPrint.Visible = False
            lsvwStop.Items.Clear()
            blnStop = False
            lsvwSplit.Items.Clear()
            blnSplit = False
            lsvwStopCop.Items.Clear()
            lsvwSplitCop.Items.Clear()
            labStopWatch.ForeColor = Color.Lime
            labStopWatch.Text = "00:00:00.00"
            Stopwatch.Reset()
            lblLastTime.ForeColor = Color.Yellow
            lblLastTime.Visible = False
            intSplitNumber = 0
            intStopNumber = 0
        End If
    End Sub

    Private Sub butClose_Click(sender As Object, e As EventArgs) Handles butClose.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Stops the timer so no tick runs against a closing form, then plays the sound without
    ''' blocking the close.
    ''' </summary>
    Private Sub StopWatch_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        TimerElapse.Stop()
        TimerElapse.Enabled = False
        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
    End Sub

    Private Sub butPreview_Click(sender As Object, e As EventArgs) Handles butPreview.Click
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub butPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butPrint.Click

        ' The dialog is bound to PrintDocument1, so printer choices made there can be copied back
        ' after OK.
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
        Me.PrintDialog1.AllowSomePages = True

        If Me.PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            ' StandardPrintController prints without showing the default page-progress window.
            Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
            Me.PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Titles are drawn at y 50 and rows every 20 units from y 100, so three stop rows land at 100,
    ''' 120 and 140. Rows past the bottom margin go on the next page, in both columns.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' PrintPage runs once per page and resumes from intPrintRow. lastRow counts how many
        ' 20-unit rows fit below y 100. For example, with MarginBounds.Bottom 1000, (1000-100)\20
        ' = 45, so page one prints rows 0 to 44 and the last row lands at y 980.
        Dim liney As Integer = 0
        Dim printFont As New Font("Times New Roman", 10)
        Dim lastRow As Integer = intPrintRow + (e.MarginBounds.Bottom - 100) \ 20 - 1

        liney = 50
        e.Graphics.DrawString("Stop Count - Times", printFont, Brushes.Black, 40, liney)
        liney = liney + 50

        ' Math.Min stops at the list's end. When this column has already run out on a later page,
        ' the range is empty and only its title is drawn.
        For intRow As Integer = intPrintRow To Math.Min(lastRow, lsvwStop.Items.Count - 1)
            Dim s As ListViewItem = lsvwStop.Items(intRow)
            e.Graphics.DrawString(s.Text, printFont, Brushes.Black, 40, liney)
            e.Graphics.DrawString(s.SubItems.Item(1).Text, printFont, Brushes.Black, 120, liney)
            liney = liney + 20
        Next

        ' Both columns are drawn from the same intPrintRow to lastRow range, so row n of each list
        ' lands on the same line.
        If lsvwSplit.Items.Count <> 0 Then
            liney = 50
            e.Graphics.DrawString("Split Count - Times", printFont, Brushes.Black, 240, liney)

            liney = liney + 50
            For intRow As Integer = intPrintRow To Math.Min(lastRow, lsvwSplit.Items.Count - 1)
                Dim s As ListViewItem = lsvwSplit.Items(intRow)
                e.Graphics.DrawString(s.Text, printFont, Brushes.Black, 240, liney)
                e.Graphics.DrawString(s.SubItems.Item(1).Text, printFont, Brushes.Black, 280, liney)
                liney = liney + 20
            Next
        End If
        ' A further page is needed while either list still has rows. Resetting intPrintRow to 0 at
        ' the end makes the next print or preview start from the first row.
        intPrintRow = lastRow + 1
        e.HasMorePages = intPrintRow < lsvwStop.Items.Count Or intPrintRow < lsvwSplit.Items.Count
        If Not e.HasMorePages Then intPrintRow = 0
        printFont.Dispose()

    End Sub
End Class
