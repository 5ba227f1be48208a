' Drives a shortwave listening log form: toggles for the 12/24-hour clock, local/UTC time and
' beeps; starting, ending and cancelling a log entry; and printing the log list. Starting an entry
' adds a provisional row with empty end times to lvLogswl and sets blnRunning. Ending it, or
' EntryChanged, removes the list's last row and adds it again from the current combo boxes, so the
' entry in progress must stay the last item. The shared time strings (strL12/L24/U12/U24 Start and
' End) hold every format at once: the toggles and the print page only choose which pair to show.
' When the form closes, the toggles are saved to My.Settings, and an open entry is ended and saved
' before anything else happens.
Imports System.Media
Imports System.Drawing.Printing

Partial Public Class swlog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flips bln12OnSWL and its colours, then shows the start/end pair for the new combination. All
    ''' four pairs were stored when the entry started, so a toggle during an entry recomputes
    ''' nothing.
    ''' </summary>
    Private Sub But1224_Click(sender As Object, e As EventArgs) Handles but1224.Click

        If bln12OnSWL = True Then
            bln12OnSWL = False
            but1224.Text = "24 HRS"
            but1224.ForeColor = Color.Yellow
            lblInfo1224.Text = "24 HOURS"
            lblInfo1224.ForeColor = Color.Yellow
            strInfo = "24 HOURS JUST ENGAGED!"
            lblInfo.BackColor = Color.Yellow
        Else
            bln12OnSWL = True
            but1224.Text = "12 HRS"
            but1224.ForeColor = Color.Lime
            lblInfo1224.Text = "12 HOURS"
            lblInfo1224.ForeColor = Color.Lime
            strInfo = "12 HOURS JUST ENGAGED!"
            lblInfo.BackColor = Color.Lime
        End If

        ' Four-way choice on the two flags. For an entry started at 14:05 local, 12-hour local
        ' shows strL12Start "2:05" plus the first character of the AM/PM designator, and 24-hour
        ' local shows strL24Start "14:05".
        If bln12OnSWL = True And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL12Start
            lblInfoEnd.Text = strL12End
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL24Start
            lblInfoEnd.Text = strL24End
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            lblInfoStart.Text = strU12Start
            lblInfoEnd.Text = strU12End
        Else
            lblInfoStart.Text = strU24Start
            lblInfoEnd.Text = strU24End
        End If

        ' DisplayLVcols and ShowInfo run after the flag has flipped and strInfo is set, so they
        ' see the new mode and message.
        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        DisplayLVcols()

        ShowInfo()

    End Sub

    ''' <summary>
    ''' Same pattern as the 12/24 toggle, but it flips blnLocalOnSWL. The label selection that
    ''' follows uses the same four pairs.
    ''' </summary>
    Private Sub butLocalUTC_Click(sender As Object, e As EventArgs) Handles butLocalUTC.Click

        If blnLocalOnSWL = True Then
            blnLocalOnSWL = False
            butLocalUTC.Text = "UTC"
            butLocalUTC.ForeColor = Color.Yellow
            lblInfoMode.Text = "UTC"
            lblInfoMode.ForeColor = Color.Yellow
            strInfo = "UTC JUST ENGAGED!"
            lblInfo.BackColor = Color.Yellow
        Else
            blnLocalOnSWL = True
            butLocalUTC.Text = "LOCAL"
            butLocalUTC.ForeColor = Color.Lime
            lblInfoMode.Text = "LOCAL"
            lblInfoMode.ForeColor = Color.Lime
            strInfo = "LOCAL JUST ENGAGED!"
            lblInfo.BackColor = Color.Lime
        End If
        If bln12OnSWL = True And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL12Start
            lblInfoEnd.Text = strL12End
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL24Start
            lblInfoEnd.Text = strL24End
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            lblInfoStart.Text = strU12Start
            lblInfoEnd.Text = strU12End
        Else
            lblInfoStart.Text = strU24Start
            lblInfoEnd.Text = strU24End
        End If

        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        DisplayLVcols()

        ShowInfo()

    End Sub

    ''' <summary>
    ''' Toggles blnBeepsSWL, which gates every other beep in this form. Only the enabling branch
    ''' plays the sound, so turning beeps on confirms it with a beep and turning them off stays
    ''' silent.
    ''' </summary>
    Private Sub butBeeps_Click(sender As Object, e As EventArgs) Handles butBeeps.Click

        If blnBeepsSWL = True Then
            blnBeepsSWL = False
            butBeeps.Text = "BEEPS"
            butBeeps.ForeColor = Color.Orange
            strInfo = "BEEPS JUST DISENGAGED!"
            lblInfo.BackColor = Color.Orange
        Else
            blnBeepsSWL = True
            butBeeps.Text = "BEEPS"
            butBeeps.ForeColor = Color.Lime
            strInfo = "BEEPS JUST ENGAGED!"
            lblInfo.BackColor = Color.Lime
            My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        End If

        ShowInfo()

    End Sub

    ''' <summary>
    ''' Opens a new entry. It snapshots the combo boxes and both clocks into the shared fields and
    ''' appends a row whose end columns are blank.
    ''' </summary>
    Private Sub butEntryStart_Click(sender As Object, e As EventArgs) Handles butEntryStart.Click

        lblCurrentTag.Text = "Currently Logging:"
        lblInfoStart.Text = ""
        lblInfoEnd.Text = ""
        lblInfoTimer.Text = ""

        lblCurrentTag.Visible = True
        lblInfoCurrent.Visible = True
        lblLogStartTag.Visible = True
        lblInfoStart.Visible = True
        lblEndTag.Visible = True
        lblInfoEnd.Visible = True
        lblLogRun.Visible = True
        lblInfoTimer.Visible = True

        swlFreq = cbxFreq.Text
        swlStation = cbxStation.Text
        swlCity = cbxCity.Text
        swlCountry = cbxCountry.Text
        swlBand = cbxBand.Text
        swlMode = cbxMode.Text
        ' SINPO is the five rating combos joined with no separator, e.g. 3, 4, 4, 3, 3 gives
        ' "34433". Empty combos give a shorter string.
        swlSinpo = cbxSignal.Text & cbxInterference.Text & cbxNoise.Text & cbxPropagation.Text & cbxOverall.Text

        ' Both clocks are formatted in 12-hour and 24-hour form now, so the End button and later
        ' toggles can reuse these strings without knowing the start time.
        strLDate = LocalNow4.ToShortDateString
        strL12Start = LocalNow4.ToString("h:mmt")
        strL24Start = LocalNow4.ToString("HH:mm")
        strUDate = utcNow4.ToShortDateString
        strU12Start = utcNow4.ToString("h:mmt")
        strU24Start = utcNow4.ToString("HH:mm")
        ' The last entry's end times are cleared, so a toggle while logging shows no end time.
        strL12End = ""
        strL24End = ""
        strU12End = ""
        strU24End = ""

        ' Row layout shared by every writer and by the print page: 0 freq, 1 station, 2 city, 3
        ' country, 4 band, 5 mode, 6 SINPO, 7 local date, 8-11 local 12h start/end and 24h
        ' start/end, 12 UTC date, 13-16 UTC 12h start/end and 24h start/end.
        LogInfo(0) = swlFreq
        LogInfo(1) = swlStation
        LogInfo(2) = swlCity
        LogInfo(3) = swlCountry
        LogInfo(4) = swlBand
        LogInfo(5) = swlMode
        LogInfo(6) = swlSinpo
        LogInfo(7) = strLDate
        LogInfo(8) = strL12Start
        ' End columns stay blank until butEntryEnd_Click removes this row and writes a complete
        ' one.
        LogInfo(9) = ""
        LogInfo(10) = strL24Start
        LogInfo(11) = ""
        LogInfo(12) = strUDate
        LogInfo(13) = strU12Start
        LogInfo(14) = ""
        LogInfo(15) = strU24Start
        LogInfo(16) = ""

        ' Index 0 becomes the item's own Text and 1 to 16 become subitems, giving 17 columns that
        ' match the layout above.
        Dim cnt As Integer = 0
        Dim LV As New ListViewItem(LogInfo(cnt))
        lvLogswl.Items.Add(LV)

        For cnt = 1 To 16
            LV.SubItems.Add(LogInfo(cnt))
        Next

        lvLogswl.HideSelection = True
        lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
        ' blnRunning is set before StartEndCancel, so that routine sees an entry in progress.
        ' Cancel reads this flag to decide whether to remove the provisional row.
        blnRunning = True
        StartEndCancel()

        ' Only the start label is chosen here. The end label keeps the empty text set at the top
        ' of this handler.
        If bln12OnSWL = True And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL12Start
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            lblInfoStart.Text = strL24Start
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            lblInfoStart.Text = strU12Start
        Else
            lblInfoStart.Text = strU24Start
        End If

        lblInfoCurrent.Text = swlStation & " on " & swlFreq & " KHz."

        ' strRunTime is taken from the same LocalNow4 value it is subtracted from, so the
        ' difference is zero and the timer label first shows "00:00:00".
        strRunTime = LocalNow4
        SWLdifference = LocalNow4 - strRunTime
        lblInfoTimer.Text = SWLdifference.Hours.ToString("00") & ":" & SWLdifference.Minutes.ToString("00") & ":" & SWLdifference.Seconds.ToString("00")

        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)

        ' Preview, print and delete are disabled while the provisional row exists. The End button
        ' re-enables preview and print.
        butPreview.Enabled = False
        butPrint.Enabled = False
        butEntryDelete.Enabled = False
        strInfo = "LOG ENGAGED"
        lblInfo.BackColor = Color.Lime

        cbxFreq.Enabled = True

        butEntryEnd.Select()

        ' The station, city and country add routines run after the row is in the list and the
        ' fields are filled.
        StationAdd()
        CityAdd()
        CountryAdd()
        ShowInfo()

    End Sub

    ''' <summary>
    ''' Precondition: the list holds at least one row, and the last row is the open entry. That row
    ''' is removed and rebuilt with the end times, so no duplicate row remains.
    ''' </summary>
    Private Sub butEntryEnd_Click(sender As Object, e As EventArgs) Handles butEntryEnd.Click

        Dim ind As Integer = lvLogswl.Items.Count - 1
        lvLogswl.Items(ind).Selected = True
        lvLogswl.Items(ind).Remove()

        ' The frequency is not read again from cbxFreq. The row keeps swlFreq as it was last set
        ' by Start, EntryChanged or Cancel, while the other fields are re-read from their combo
        ' boxes.
        oldFreq = swlFreq
        swlStation = cbxStation.Text
        swlCity = cbxCity.Text
        swlCountry = cbxCountry.Text
        swlBand = cbxBand.Text
        swlMode = cbxMode.Text
        swlSinpo = cbxSignal.Text & cbxInterference.Text & cbxNoise.Text & cbxPropagation.Text & cbxOverall.Text

        ' Only end times are taken now. The dates and start strings still come from the Start
        ' handler.
        strL12End = LocalNow4.ToString("h:mmt")
        strL24End = LocalNow4.ToString("HH:mm")
        strU12End = utcNow4.ToString("h:mmt")
        strU24End = utcNow4.ToString("HH:mm")

        LogInfo(0) = swlFreq
        LogInfo(1) = swlStation
        LogInfo(2) = swlCity
        LogInfo(3) = swlCountry
        LogInfo(4) = swlBand
        LogInfo(5) = swlMode
        LogInfo(6) = swlSinpo
        LogInfo(7) = strLDate
        LogInfo(8) = strL12Start
        ' Each end string sits beside its matching start, e.g. strL12End in column 9 after
        ' strL12Start in column 8. The print page relies on these positions.
        LogInfo(9) = strL12End
        LogInfo(10) = strL24Start
        LogInfo(11) = strL24End
        LogInfo(12) = strUDate
        LogInfo(13) = strU12Start
        LogInfo(14) = strU12End
        LogInfo(15) = strU24Start
        LogInfo(16) = strU24End

        Dim cnt As Integer = 0
        Dim LV As New ListViewItem(LogInfo(cnt))
        lvLogswl.Items.Add(LV)

        For cnt = 1 To 16
            LV.SubItems.Add(LogInfo(cnt))
        Next

        lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)

        ' Clearing blnRunning here means a later Cancel leaves this finished row in place.
        blnRunning = False

        If bln12OnSWL = True And blnLocalOnSWL = True Then
            lblInfoEnd.Text = strL12End
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            lblInfoEnd.Text = strL24End
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            lblInfoEnd.Text = strU12End
        Else
            lblInfoEnd.Text = strU24End
        End If

        ' intLogCount counts ended entries only. Cancelled and still-open entries are not
        ' included.
        intLogCount = intLogCount + 1
        lblCount.Text = intLogCount

        lblCurrentTag.Text = "Ended Logging:"

        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)

        butPreview.Enabled = True
        butPrint.Enabled = True

        strInfo = "LOG DISENGAGED"
        lblInfo.BackColor = Color.Red
        ShowInfo()
        ShowEntryLabels()
        ' Enabling save marks unsaved work. The FormClosed handler checks this to decide whether
        ' to save on exit.
        butSaveSWL.Enabled = True

    End Sub

    ''' <summary>
    ''' Rebuilds the last row from the current combo boxes, including the frequency, with all end
    ''' times blank. It keeps the dates and start times from the Start handler, so the row stays an
    ''' open entry. It has the same precondition as End: the list must not be empty.
    ''' </summary>
    Private Sub EntryChanged()

        Dim ind As Integer = lvLogswl.Items.Count - 1
        lvLogswl.Items(ind).Selected = True
        lvLogswl.Items(ind).Remove()

        swlFreq = cbxFreq.Text
        swlStation = cbxStation.Text
        swlCity = cbxCity.Text
        swlCountry = cbxCountry.Text
        swlBand = cbxBand.Text
        swlMode = cbxMode.Text
        swlSinpo = cbxSignal.Text & cbxInterference.Text & cbxNoise.Text & cbxPropagation.Text & cbxOverall.Text

        strL12End = ""
        strL24End = ""
        strU12End = ""
        strU24End = ""

        LogInfo(0) = swlFreq
        LogInfo(1) = swlStation
        LogInfo(2) = swlCity
        LogInfo(3) = swlCountry
        LogInfo(4) = swlBand
        LogInfo(5) = swlMode
        LogInfo(6) = swlSinpo
        LogInfo(7) = strLDate
        LogInfo(8) = strL12Start
        LogInfo(9) = strL12End
        LogInfo(10) = strL24Start
        LogInfo(11) = strL24End
        LogInfo(12) = strUDate
        LogInfo(13) = strU12Start
        LogInfo(14) = strU12End
        LogInfo(15) = strU24Start
        LogInfo(16) = strU24End

        Dim cnt As Integer = 0
        Dim LV As New ListViewItem(LogInfo(cnt))
        lvLogswl.Items.Add(LV)

        For cnt = 1 To 16
            LV.SubItems.Add(LogInfo(cnt))
        Next

        lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)

    End Sub

    Private Sub butEntryCancel_Click(sender As Object, e As EventArgs) Handles butEntryCancel.Click

        ' Val of non-numeric text is 0, so "abc", "" and "12" all reset the frequency to "30". A
        ' value such as "15000" is kept. The check runs whether or not an entry is open.
        If cbxFreq.Text = "" Or Val(cbxFreq.Text) < 30 Or Val(cbxFreq.Text) > 30000 Then
            cbxFreq.Text = "30"
            swlFreq = cbxFreq.Text
        End If

        ' The last row is removed only while an entry is running. A finished entry at the end of
        ' the list is never removed by this handler.
        If blnRunning = True Then
            blnRunning = False
            Dim ind As Integer = lvLogswl.Items.Count - 1
            lvLogswl.Items(ind).Selected = True
            lvLogswl.Items(ind).Remove()
            lblInfoCurrent.Text = "Waiting"
            lblInfoStart.Text = "Waiting"
            lblInfoEnd.Text = "Waiting"
            lblInfoTimer.Text = "Waiting"
            ' The count check avoids EnsureVisible(-1) when cancelling the only row left the list
            ' empty.
            If lvLogswl.Items.Count > 0 Then lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
        End If
        If lvLogswl.SelectedItems.Count > -1 Then lvLogswl.HideSelection = True
        butEntryEnd.Enabled = False
        ShowEntryLabels()

    End Sub

    ''' <summary>
    ''' Beeps before the dialog opens. StandardPrintController prints without the progress dialog
    ''' the default controller shows.
    ''' </summary>
    Private Sub butPrint_Click(sender As Object, e As EventArgs) Handles butPrint.Click

        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)
        PrintDialog2.Document = PrintDocument2
        PrintDocument2.PrinterSettings = PrintDialog2.PrinterSettings
        PrintDialog2.AllowSomePages = True

        If (PrintDialog2.ShowDialog = DialogResult.OK) Then
            PrintDocument2.PrinterSettings = PrintDialog2.PrinterSettings
            PrintDocument2.PrintController = New StandardPrintController()
            PrintDocument2.Print()
        End If

    End Sub

    ''' <summary>
    ''' Layout: the current local time is at y 30, headers at 50, the first row at 100, then 20
    ''' units per row. With 10 entries the last row is at y 280. Rows past the bottom margin go on
    ''' the next page.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        ' Example of the per-page row count: with MarginBounds.Bottom 1000, (1000 - 100) \ 20 - 1
        ' = 44, so rows intPrintRow through intPrintRow + 44 print, 45 rows per page. Integer
        ' division drops any partial row.
        Dim intY As Integer = 0
        Dim printFont As New Font("Times New Roman", 10)
        ' Rows printed on earlier pages are skipped; rows past the bottom margin go on the next
        ' page, under the same headers.
        Dim lastRow As Integer = intPrintRow + (e.MarginBounds.Bottom - 100) \ 20 - 1
        intY = 30
        ' Prints the LocalNow4 value at print time, not an entry's date.
        e.Graphics.DrawString(LocalNow4, printFont, Brushes.Black, 20, intY)
        ' Each of the four branches prints the same first seven columns, then the date, start and
        ' end for the active mode: 12h local uses 7/8/9, 24h local 7/10/11, 12h UTC 12/13/14, 24h
        ' UTC 12/15/16.
        If bln12OnSWL = True And blnLocalOnSWL = True Then
            intY = 50
            e.Graphics.DrawString("Freq            Station              City                     State/Country       Band         Mode     SINPO     Local Date      Start              End", printFont, Brushes.Black, 20, intY)
            intY = intY + 50
            ' Math.Min stops at the last existing row. On an empty list the range 0 to -1 runs no
            ' rows.
            For intRow As Integer = intPrintRow To Math.Min(lastRow, lvLogswl.Items.Count - 1)
                Dim swLogEntry As ListViewItem = lvLogswl.Items(intRow)
                e.Graphics.DrawString(swLogEntry.Text, printFont, Brushes.Black, 20, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(1).Text, printFont, Brushes.Black, 90, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(2).Text, printFont, Brushes.Black, 180, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(3).Text, printFont, Brushes.Black, 280, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(4).Text, printFont, Brushes.Black, 380, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(5).Text, printFont, Brushes.Black, 440, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(6).Text, printFont, Brushes.Black, 490, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(7).Text, printFont, Brushes.Black, 550, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(8).Text, printFont, Brushes.Black, 630, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(9).Text, printFont, Brushes.Black, 710, intY)
                intY = intY + 20
            Next
        ElseIf bln12OnSWL = False And blnLocalOnSWL = True Then
            intY = 50
            e.Graphics.DrawString("Freq            Station              City                     State/Country       Band         Mode     SINPO     Local Date      Start              End", printFont, Brushes.Black, 20, intY)
            intY = intY + 50
            For intRow As Integer = intPrintRow To Math.Min(lastRow, lvLogswl.Items.Count - 1)
                Dim swLogEntry As ListViewItem = lvLogswl.Items(intRow)
                e.Graphics.DrawString(swLogEntry.Text, printFont, Brushes.Black, 20, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(1).Text, printFont, Brushes.Black, 90, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(2).Text, printFont, Brushes.Black, 180, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(3).Text, printFont, Brushes.Black, 280, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(4).Text, printFont, Brushes.Black, 380, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(5).Text, printFont, Brushes.Black, 440, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(6).Text, printFont, Brushes.Black, 490, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(7).Text, printFont, Brushes.Black, 550, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(10).Text, printFont, Brushes.Black, 630, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(11).Text, printFont, Brushes.Black, 710, intY)
                intY = intY + 20
            Next
        ElseIf bln12OnSWL = True And blnLocalOnSWL = False Then
            intY = 50
            ' The UTC branches change only the header's date label, from Local Date to UTC Date.
            e.Graphics.DrawString("Freq            Station              City                     State/Country       Band         Mode     SINPO     UTC Date        Start              End", printFont, Brushes.Black, 20, intY)
            intY = intY + 50
            For intRow As Integer = intPrintRow To Math.Min(lastRow, lvLogswl.Items.Count - 1)
                Dim swLogEntry As ListViewItem = lvLogswl.Items(intRow)
                e.Graphics.DrawString(swLogEntry.Text, printFont, Brushes.Black, 20, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(1).Text, printFont, Brushes.Black, 90, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(2).Text, printFont, Brushes.Black, 180, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(3).Text, printFont, Brushes.Black, 280, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(4).Text, printFont, Brushes.Black, 380, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(5).Text, printFont, Brushes.Black, 440, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(6).Text, printFont, Brushes.Black, 490, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(12).Text, printFont, Brushes.Black, 550, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(13).Text, printFont, Brushes.Black, 630, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(14).Text, printFont, Brushes.Black, 710, intY)
                intY = intY + 20
            Next
        Else
            intY = 50
            e.Graphics.DrawString("Freq            Station              City                     State/Country       Band         Mode     SINPO     UTC Date        Start              End", printFont, Brushes.Black, 20, intY)
            intY = intY + 50
            For intRow As Integer = intPrintRow To Math.Min(lastRow, lvLogswl.Items.Count - 1)
                Dim swLogEntry As ListViewItem = lvLogswl.Items(intRow)
                e.Graphics.DrawString(swLogEntry.Text, printFont, Brushes.Black, 20, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(1).Text, printFont, Brushes.Black, 90, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(2).Text, printFont, Brushes.Black, 180, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(3).Text, printFont, Brushes.Black, 280, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(4).Text, printFont, Brushes.Black, 380, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(5).Text, printFont, Brushes.Black, 440, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(6).Text, printFont, Brushes.Black, 490, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(12).Text, printFont, Brushes.Black, 550, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(15).Text, printFont, Brushes.Black, 630, intY)
                e.Graphics.DrawString(swLogEntry.SubItems(16).Text, printFont, Brushes.Black, 710, intY)
                intY = intY + 20
            Next
        End If
        ' intPrintRow keeps its value between PrintPage calls. With 50 rows, page 1 prints 0-44
        ' and sets intPrintRow to 45, which is less than 50, so another page follows. Page 2 sets
        ' it to 90, which ends the job and resets it to 0 so the next job starts at the top.
        intPrintRow = lastRow + 1
        e.HasMorePages = intPrintRow < lvLogswl.Items.Count
        If Not e.HasMorePages Then intPrintRow = 0
        ' A new font is made and disposed on each page, so none stays open between pages.
        printFont.Dispose()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks, so the beep plays only after the preview closes.
    ''' </summary>
    Private Sub butPreview_Click(sender As Object, e As EventArgs) Handles butPreview.Click

        PrintPreviewDialog2.ShowDialog()
        If blnBeepsSWL Then My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)

    End Sub

    Private Sub butExit_Click(sender As Object, e As EventArgs) Handles butExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the three toggles, then resolves unsaved work in order: an open entry is ended and
    ''' saved; otherwise pending changes are saved; otherwise DelOldLogSwl runs only if the row
    ''' count differs from intStartCount. The close sound ignores blnBeepsSWL.
    ''' </summary>
    Private Sub swlog_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        My.Settings.bln12OnSWL = bln12OnSWL
        My.Settings.blnLocalOnSWL = blnLocalOnSWL
        My.Settings.blnBeepsSWL = blnBeepsSWL

        My.Computer.Audio.Play(My.Resources.C704, AudioPlayMode.Background)

        If butEntryEnd.Enabled Then
            ' butEntryEnd_Click rebuilds the last row and enables butSaveSWL, so the save that
            ' follows includes the finished entry.
            butEntryEnd_Click(sender, e)
            butSaveSWL_Click(sender, e)
        Else
            If butSaveSWL.Enabled Then
                butSaveSWL_Click(sender, e)
            Else
                If lvLogswl.Items.Count = intStartCount Then

                Else
                    DelOldLogSwl(sender, e)
                End If
            End If
        End If

    End Sub

End Class
