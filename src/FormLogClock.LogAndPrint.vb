Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Drawing.Printing

Partial Public Class FormLogClock
    Inherits System.Windows.Forms.Form

    Private Sub LogID() 'Start of Log ID button click event

        'Fills ID list view 
        '--- and calculates the information to be input into the list view box

        WritePSIDlabs() 'ReWrite PSID labels

        TimerLogButLock.Stop()
        OverTimer.Stop()
        TimerRemain.Stop()
        TimerPB.Stop()

        ' A single reading of Now feeds both the local and UTC values, so the two columns describe
        ' the same instant.
        Dim dtmLocal As DateTime = Now
        Dim dtmUTC As DateTime = dtmLocal.ToUniversalTime

        Dim DateL As String = dtmLocal.ToShortDateString
        Dim DateU As String = dtmUTC.ToShortDateString
        Dim strlocaltime12 As String = dtmLocal.ToLongTimeString
        Dim strutctime12 As String = dtmUTC.ToLongTimeString
        Dim strlocaltime24 As String = dtmLocal.ToString("HH:mm:ss")
        Dim strutctime24 As String = dtmUTC.ToString("HH:mm:ss")

        'declare the time for LogID here
        logstarttime = dtmLocal

        ' create time id ten minutes from last id to show when next id is due
        dtrLogTimeDue = DateAdd(DateInterval.Minute, 10, dtmLocal)

        strlogtimedue12 = dtrLogTimeDue.ToLongTimeString()
        ' The due time is converted separately, so the UTC string follows the UTC offset in effect
        ' at the due time.
        strlogtimedue12u = dtrLogTimeDue.ToUniversalTime.ToLongTimeString()
        strlogtimedue24 = dtrLogTimeDue.ToString("HH:mm:ss")
        strlogtimedue24u = dtrLogTimeDue.ToUniversalTime.ToString("HH:mm:ss")

        ' store last log time here to show when last id 
        strlogtimelast12 = strlocaltime12
        strlogtimelast12u = strutctime12
        strlogtimelast24 = strlocaltime24
        strlogtimelast24u = strutctime24

        ' LogID's variables are populated

        'setup listview box with next log info
        Dim lviewitem = New ListViewItem(DateL)

        'add log info to listview box
        lvLog.Items.Add(lviewitem)
        ' The subitems must be added in this order. Saving and printing read SubItems(1) to (9) by
        ' position.
        lviewitem.SubItems.Add(strlocaltime12)
        lviewitem.SubItems.Add(strlocaltime24)
        lviewitem.SubItems.Add(DateU)
        lviewitem.SubItems.Add(strutctime12)
        lviewitem.SubItems.Add(strutctime24)
        lviewitem.SubItems.Add(dbiFreq)
        lviewitem.SubItems.Add(strMode)
        lviewitem.SubItems.Add(strBand)
        lviewitem.SubItems.Add(strContact)

        'scroll log to next log position -1 to always show the most recent position
        lvLog.EnsureVisible(lvLog.Items.Count - 1)

        ' position local or utc columns in list view
        ' and set column widths

        If (bln12HrOn = True) And (blnLogLocal = True) Then
            colDateLocal.Width = 100
            colTimeLocal12.Width = 110
            colTimeLocal24.Width = 0
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0
        ElseIf (bln12HrOn = True) And (blnLogLocal = False) Then
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 110
            colTimeUTC24.Width = 0
        ElseIf (bln12HrOn = False) And (blnLogLocal = True) Then
            colDateLocal.Width = 100
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 110
            colDateUTC.Width = 0
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 0
        Else
            colDateLocal.Width = 0
            colTimeLocal12.Width = 0
            colTimeLocal24.Width = 0
            colDateUTC.Width = 100
            colTimeUTC12.Width = 0
            colTimeUTC24.Width = 110
        End If


        If (blnSoundOn = True) And (blnMorseOn = True) Then ' start morse 
            PlayMorseCode()
        End If ' end morse check

        ' populate the timer labels here

        labLogTimeDue.Text = strlogtimedue
        labLogTimeDue.ForeColor = Color.Lime
        labLogTimeDue.Visible = True
        lblNextID.Text = "NEXT ID DUE BY"
        lblNextID.Visible = True
        lblLastID.Visible = True

        labLogTimeLast.Text = strlogtimelast
        labLogTimeLast.Visible = True

        labLogTimeLeft.Text = "" ' no time left so cleared
        labLogTimeLeft.ForeColor = Color.Lime
        labLogTimeLeft.Visible = True
        lblLeftID.Text = "OVERDUE IN"
        lblLeftID.Visible = True
        lblProgressStatus.Visible = True
        ProgressBarTE.Value = 0
        ProgressBarTE.ForeColor = Color.Gold
        ProgressBarTE.BackColor = Color.Lime
        ProgressBarTE.Visible = True
        ' The progress bar restarts from 0 for the new ten-minute interval.
        TimerPB.Start()

        WritePSIDlabs()

        SetButtons()

    End Sub

    Private Sub ButTimerClr_Click(sender As Object, e As EventArgs) Handles ButTimerClr.Click

        TimerLogButLock.Stop()
        OverTimer.Stop()
        TimerRemain.Stop()

        labLogTimeDue.Text = ""
        labLogTimeDue.Visible = False
        labLogTimeDue.ForeColor = Color.Lime
        labLogTimeLast.Text = ""
        labLogTimeLast.Visible = False
        labLogTimeLeft.Text = ""
        labLogTimeLeft.ForeColor = Color.Lime
        labLogTimeLeft.Visible = False
        lblLeftID.Visible = False
        lblProgressStatus.Visible = False
        lblNextID.Visible = False
        lblLastID.Visible = False

        TimerPB.Stop()
        ProgressBarTE.Value = 0
        ProgressBarTE.ForeColor = Color.Gold
        ProgressBarTE.BackColor = Color.Lime
        ProgressBarTE.Visible = False
        ButLogID.Enabled = True
        ButLogID.Text = "LOG ID NOW"

        ButTimerClr.Visible = False
        blnClearHit = True
        tbxBottomStatus.Text = "TIMER CLEARED"
        ButTimerClr.Visible = False
        IsBeepOn()

        TimerBotLab.Start()

    End Sub 'End of clear timer button click event

    'If the callsign is changed or a new log file is needed
    'this should activate after the new name is entered
    Private Sub ButCS_Click(sender As Object, e As EventArgs) Handles ButCS.Click

        IsBeepOn()

        If blnSoundOn = True And blnVoiceOn = True Then
            My.Computer.Audio.Play(My.Resources.C308, AudioPlayMode.Background)
        End If

        csinput = InputBox("Enter your Callsign." & vbCrLf & "3 Characters Minimum" & vbCrLf & "8 Characters Maximum", "Enter Callsign", "HAM").ToUpper

        If csinput = "" Then Exit Sub

        If csinput = csname Or csinput = "N0CALL" Then Exit Sub

        ' An invalid length re-prompts by calling this handler again. Each retry adds a nested
        ' call until a valid callsign is entered or the prompt is cancelled.
        If Len(csinput) < 3 Or Len(csinput) > 8 Then ' Validate that input is between 3 and 8 chars

            'If input is NOT correct, then try again
            ButCS_Click(sender, e)

        Else

            If blnLogId = True Then ' If a log is open save and close the log

                resetListBoxes() 'clear listboxes

                SaveAppendLog(sender, e) 'save info to cs log

            End If

            ' CSset builds the file name from csname, so csname must be set first.
            csname = csinput 'input info to parameters
            CSset(sender, e)

        End If

    End Sub

    Private Sub CSset(sender As Object, e As EventArgs)

        'Stop the call back timer
        TimerBotLab.Stop() 'to keep from starting up again 

        'variables setup to define the callsign and create CS file path and name
        If csname = "HAM" Then
            lblCallsign.Text = csname
            csFileLog = "HAM_Station_ID_Log"
            lblStatOp.Text = csname
            tbxBottomStatus.Text = "WELCOME HAM!"
            blnCSHamOn = True
        Else
            lblCallsign.Text = csname
            csFileLog = csname & "_Station_ID_Log"
            lblStatOp.Text = csname
            tbxBottomStatus.Text = "WELCOME " & csname & "!"
            blnCSHamOn = False
        End If

        If (blnSoundOn = True) And (blnMorseOn = True) Then ' start morse 
            PlayMorseCode()
        End If ' end morse check

        'Establish CS path and file name
        strPathFileName = logPath & csFileLog + ".txt"

        ' The path is kept in settings so the same log file is used on the next start.
        My.Settings.strPathFileName = strPathFileName ' set new info to settings

        'Establish the form and variables to work with the CS

        lvLog.Items.Clear()
        logcountstat = 0
        lblStatNumIDs.Text = logcountstat.ToString
        ButPrint.Enabled = False
        ButPreview.Enabled = False

        WritePSIDlabs()

        'reset timers
        TimerLogButLock.Stop()
        OverTimer.Stop()
        TimerRemain.Stop()

        ' reset labels
        labLogTimeDue.Text = ""
        labLogTimeDue.Visible = False
        labLogTimeDue.ForeColor = Color.Lime
        labLogTimeLast.Text = ""
        labLogTimeLast.Visible = False
        labLogTimeLeft.Text = ""
        labLogTimeLeft.ForeColor = Color.Lime
        labLogTimeLeft.Visible = False
        lblLeftID.Visible = False
        lblProgressStatus.Visible = False
        lblNextID.Visible = False
        lblLastID.Visible = False

        ' reset progressbar completely
        TimerPB.Stop()
        ProgressBarTE.Value = 0
        ProgressBarTE.ForeColor = Color.Gold
        ProgressBarTE.BackColor = Color.Lime
        ProgressBarTE.Visible = False
        ButLogID.Enabled = True
        ButLogID.Text = "LOG ID NOW"

        ButTimerClr.Visible = False
        blnClearHit = False


        strBand = "160"
        rb160.Checked = True
        rb160.Focus()

        'Start the call back timer
        TimerBotLab.Start()

        OpenTextfile() 'find the new log, if it exist and import it, if not create it

    End Sub

    Private Sub SaveAppendLog(sender As Object, e As EventArgs)

        'Save and Append - saves the current list view and appends all new or old data to the existing file
        'Create log directory if it doesn't exist

        If blnPreviousLog = True Then

            DelOldLog(sender, e)

        Else

            If Not IO.Directory.Exists(logPath) Then IO.Directory.CreateDirectory(logPath)
            Try
                ' the output file is set to the path and append is true
                Dim fileStream As New StreamWriter(strPathFileName, True)

                Dim item As ListViewItem

                For Each item In lvLog.Items

                    ' This writes ten tab-separated fields, so each row needs SubItems 1 to 9. A
                    ' shorter row throws, and the exception is shown by the Catch below.
                    fileStream.WriteLine(item.Text & vbTab & item.SubItems(1).Text & vbTab & item.SubItems(2).Text & vbTab & item.SubItems(3).Text & vbTab & item.SubItems(4).Text & vbTab & item.SubItems(5).Text & vbTab & item.SubItems(6).Text & vbTab & item.SubItems(7).Text & vbTab & item.SubItems(8).Text & vbTab & item.SubItems(9).Text)

                Next item

                fileStream.Close() 'close the appended file

            Catch ex As Exception

                MessageBox.Show(ex.Message, "Info")

            End Try

            ' This append branch leaves blnLogId False. The delete-and-rewrite path through
            ' WriteIdLog leaves it True.
            blnPreviousLog = True
            blnLogId = False

        End If

    End Sub

    Private Sub DelOldLog(sender As Object, e As EventArgs)
        'deletes the previous file with all of its data, then the old file exists no more, and a new file is appended and written out to the disk

        My.Computer.FileSystem.DeleteFile(strPathFileName)
        WriteIdLog(sender, e)

    End Sub

    Private Sub WriteIdLog(sender As Object, e As EventArgs)

        ' Writes the current listview and any preceding new data to the ID Log file
        'Assume the file doesn't exist so create it.

        If Not File.Exists(strPathFileName) Then
            ' File.Create returns an open stream. Closing it releases the file so the StreamWriter
            ' below can open it.
            File.Create(strPathFileName).Close()
        End If

        'then open the file to write data and append tabs after each field
        Try
            ' the output file is set to the path and append is true
            Dim fileStream As New StreamWriter(strPathFileName, True)

            Dim item As ListViewItem

            For Each item In lvLog.Items

                fileStream.WriteLine(item.Text & vbTab & item.SubItems(1).Text & vbTab & item.SubItems(2).Text & vbTab & item.SubItems(3).Text & vbTab & item.SubItems(4).Text & vbTab & item.SubItems(5).Text & vbTab & item.SubItems(6).Text & vbTab & item.SubItems(7).Text & vbTab & item.SubItems(8).Text & vbTab & item.SubItems(9).Text)

            Next item

            fileStream.Close() 'close the appended file

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Info")

        End Try

        blnPreviousLog = True
        blnLogId = True
        WritePSIDlabs()

    End Sub

    Private Sub ButFCC_Click(sender As Object, e As EventArgs) Handles ButFCC.Click
        'Extract Name from FCC based on Call Sign entered


        ButFCC.Enabled = False
        ButFCC.Cursor = Cursors.Arrow

        FccLookUp()

    End Sub

    Private Sub FccLookUp()

        ' The contact text becomes the searchValue, and the rest of the query asks the service for
        ' JSONP.
        Dim accesscallfcc As String = tbxContact.Text + "&format=jsonp&jsonCallback=?"
        Dim licnamestart As Integer
        Dim licnameend As Integer
        Dim licnamelenfcc As String
        Dim licnamefcc As String

        Try
            Dim request As WebRequest = WebRequest.Create(My.Settings.strFccURL & (accesscallfcc))

            lblLicName.Text = "Extracting..."

            Dim response As WebResponse = request.GetResponse()

            Using dataStream As StreamReader = New StreamReader(response.GetResponseStream())

                ' The response is saved to foldfcc, overwriting the previous lookup, and then read
                ' back for parsing.
                File.WriteAllText(foldfcc, dataStream.ReadToEnd())

                Dim strfcc As String = File.ReadAllText(foldfcc)

                ' position of the licence name in the response
                licnamestart = strfcc.IndexOf("licName") + 10 ' this will find the name beginning        

                ' This steps back three characters from the last "frn" key. If "frn" is absent,
                ' LastIndexOf gives -1 and the end becomes -4.
                licnameend = strfcc.LastIndexOf("frn") - 3

                ' When either key is missing or they are out of order, the end is not past the
                ' start, so the lookup is reported as not found instead of calling Substring with
                ' a bad length.
                If licnameend > licnamestart Then

                    licnamelenfcc = licnameend - licnamestart

                    licnamefcc = strfcc.Substring(licnamestart, licnamelenfcc)

                    strContact = licnamefcc

                    lblLicName.Text = tbxContact.Text + "... " + licnamefcc


                Else
                    licnamefcc = "... Unable to find name!"
                    lblLicName.Text = tbxContact.Text + licnamefcc
                End If

                dataStream.Close()

            End Using

        Catch ex As Exception

            licnamefcc = "... Unable to find name!"
            lblLicName.Text = tbxContact.Text + licnamefcc
        End Try

        ' Only a successful lookup reaches here. The test compares the label with the exact
        ' failure text set in both failure paths.
        If lblLicName.Text <> tbxContact.Text + "... Unable to find name!" Then

            'Open FoldPast and add text from each new contact
            'to add firstname, lastname, call to the folderpast file

            Using fileOutput As StreamWriter = New StreamWriter(foldPast, True)
                fileOutput.WriteLine(tbxContact.Text + ":" + strContact)
                fileOutput.Close()
            End Using


            'Show the new name in the list box, and make it the default calling name
            lbxContact.Items.Add(tbxContact.Text)
            lbxContact.SelectedItem = tbxContact.Text

            strContact = tbxContact.Text

        End If

    End Sub

    Private Sub ButPrint_Click(sender As Object, e As EventArgs) Handles ButPrint.Click

        IsBeepOn()

        PrintDialog1.Document = PrintDocument1
        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings

        PrintDialog1.AllowSomePages = True

        If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The settings chosen in the dialog are copied back so that the selected printer is
            ' used.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.PrintController = New StandardPrintController()
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
          Handles PrintDocument1.PrintPage


        Dim posY As Integer = 0
        Dim printFont As New Font("Times New Roman", 10)

        ' The operator line is drawn at y 50, the header at y 70, and rows from y 120 at 20 units
        ' apart.
        posY = 50
        e.Graphics.DrawString("Operator: " & csname, printFont, Brushes.Black, 20, posY)
        posY += 20
        ' Column titles are spaced by hand to sit over the row x positions below.
        e.Graphics.DrawString("Local Date     Local 12             Local 24     UTC Date     UTC 12           UTC 24      Frequency     Mode    Band   Contact", printFont, Brushes.Black, 20, posY)
        posY += 50

        Dim item As ListViewItem

        ' Rows printed on earlier pages are skipped; rows past the bottom margin go on the next
        ' page.
        Dim lastRow As Integer = intPrintRow + (e.MarginBounds.Bottom - 120) \ 20 - 1
        For intRow As Integer = intPrintRow To Math.Min(lastRow, lvLog.Items.Count - 1)
            item = lvLog.Items(intRow)
            e.Graphics.DrawString(item.Text, printFont, Brushes.Black, 20, posY)
            ' These x offsets line up under the titles in the header string, so change both
            ' together.
            e.Graphics.DrawString(item.SubItems(1).Text, printFont, Brushes.Black, 100, posY)
            e.Graphics.DrawString(item.SubItems(2).Text, printFont, Brushes.Black, 200, posY)
            e.Graphics.DrawString(item.SubItems(3).Text, printFont, Brushes.Black, 270, posY)
            e.Graphics.DrawString(item.SubItems(4).Text, printFont, Brushes.Black, 340, posY)
            e.Graphics.DrawString(item.SubItems(5).Text, printFont, Brushes.Black, 430, posY)
            e.Graphics.DrawString(item.SubItems(6).Text, printFont, Brushes.Black, 500, posY)
            e.Graphics.DrawString(item.SubItems(7).Text, printFont, Brushes.Black, 580, posY)
            e.Graphics.DrawString(item.SubItems(8).Text, printFont, Brushes.Black, 630, posY)
            e.Graphics.DrawString(item.SubItems(9).Text, printFont, Brushes.Black, 670, posY)
            posY += 20
        Next
        intPrintRow = lastRow + 1
        e.HasMorePages = intPrintRow < lvLog.Items.Count
        If Not e.HasMorePages Then intPrintRow = 0
        printFont.Dispose()
    End Sub


    Private Sub ButPreview_Click(sender As Object, e As EventArgs) Handles ButPreview.Click

        IsBeepOn()

        Me.PrintPreviewDialog1.ShowDialog()


    End Sub

    Private Sub ButExit_Click(sender As Object, e As EventArgs) Handles ButExit.Click

        'Exits App
        'Saves open log according to log status and app settings
        'Saves all new information for next startup of the app 
        'Closes the app

        Me.Close()

    End Sub

    ''' <summary>
    ''' This handler runs on FormClosed, so the log is saved after the form has already closed.
    ''' </summary>
    Private Sub FormLogClock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        If blnLogId = True Then ' If a log is open save and close the log

            SaveAppendLog(sender, e) 'save info to cs log

        End If

        'setup my.settings
        My.Settings.bln12HrOn = bln12HrOn
        My.Settings.blnLogLocal = blnLogLocal
        My.Settings.blnSoundOn = blnSoundOn
        My.Settings.blnVoiceOn = blnVoiceOn
        My.Settings.blnMorseOn = blnMorseOn
        My.Settings.blnBeepsOn = blnBeepsOn

        My.Settings.blnCSHamOn = blnCSHamOn
        My.Settings.csname = csname
        My.Settings.csFileLog = csFileLog
        My.Settings.strPSIDtxt = strPSIDtxt
        My.Settings.blnPreviousLog = blnPreviousLog
        My.Settings.strPathFileName = strPathFileName
        ' dbiFreq can hold the text typed in tbxFreq, so it is converted for the Double setting.
        My.Settings.dbiFreq = CDbl(dbiFreq)
        My.Settings.strMode = strMode
        My.Settings.strBand = strBand
        My.Settings.blnFCCbut = blnFCCbut

        ' WaitToComplete lets the sound finish before closing continues.
        My.Computer.Audio.Play(My.Resources.C103, AudioPlayMode.WaitToComplete)

    End Sub

    Private Sub tbxFreq_Click(sender As Object, e As EventArgs) Handles tbxFreq.Click
        tbxFreq.Clear()
    End Sub

    Private Sub tbxFreq_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxFreq.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Empty or non-numeric text is ignored, so dbiFreq keeps the last frequency. With Option
            ' Strict Off, the band comparisons below convert dbiFreq, the raw text, to a number.
            If Not IsNumeric(tbxFreq.Text) Then Exit Sub

            dbiFreq = tbxFreq.Text

            ' fix freq to three decimal places and remove the thousands separator

            If tbxFreq.Text.Contains(".") Then

                ' A whole value is trimmed instead of padded. For example, "7200.000" loses its
                ' trailing zeros and then its point, giving "7200".
                If tbxFreq.Text = Int(tbxFreq.Text) Then
                    tbxFreq.Text = tbxFreq.Text.Trim("0"c)
                    tbxFreq.Text = tbxFreq.Text.Trim("."c)
                Else
                    ' A fractional value gets three decimals with grouping removed. For example,
                    ' "14074.1" becomes "14,074.100" and then "14074.100".
                    tbxFreq.Text = FormatNumber(tbxFreq.Text, 3)
                    tbxFreq.Text = tbxFreq.Text.Replace(",", "")
                End If

            End If

            Dim filterfreq As String = tbxFreq.Text

            ' A frequency already in cmbFreq is only selected in its band list, so it is not added
            ' a second time.
            For Each item As String In cmbFreq.Items

                If item = filterfreq Then 'Then a match is found

                    ' The ranges are in kHz, both edges inclusive.
                    If dbiFreq >= 1800 And dbiFreq <= 2000 Then
                        lbx160.Visible = True
                        lbx160.Focus()
                        lbx160.SelectedItem = tbxFreq.Text
                        rb160.Checked = True
                    ElseIf dbiFreq >= 3500 And dbiFreq <= 4000 Then
                        lbx80.Visible = True
                        lbx80.Focus()
                        lbx80.SelectedItem = tbxFreq.Text
                        rb80.Checked = True
                    ElseIf dbiFreq >= 5332 And dbiFreq <= 5405 Then
                        lbx60.Visible = True
                        lbx60.Focus()
                        lbx60.SelectedItem = tbxFreq.Text
                        rb60.Checked = True
                    ElseIf dbiFreq >= 7000 And dbiFreq <= 7300 Then
                        lbx40.Visible = True
                        lbx40.Focus()
                        lbx40.SelectedItem = tbxFreq.Text
                        rb40.Checked = True
                    ElseIf dbiFreq >= 14000 And dbiFreq <= 14350 Then
                        lbx20.Visible = True
                        lbx20.Focus()
                        lbx20.SelectedItem = tbxFreq.Text
                        rb20.Checked = True
                    ElseIf dbiFreq >= 28000 And dbiFreq <= 29700 Then
                        lbx10.Visible = True
                        lbx10.Focus()
                        lbx10.SelectedItem = tbxFreq.Text
                        rb10.Checked = True
                        'HF BREAK
                    ElseIf dbiFreq >= 50000 And dbiFreq <= 54000 Then
                        lbx6m.Visible = True
                        lbx6m.Focus()
                        lbx6m.SelectedItem = tbxFreq.Text
                        rb6m.Checked = True
                    ElseIf dbiFreq >= 144000 And dbiFreq <= 148000 Then
                        lbx2m.Visible = True
                        lbx2m.Focus()
                        lbx2m.SelectedItem = tbxFreq.Text
                        rb2m.Checked = True
                    ElseIf dbiFreq >= 420000 And dbiFreq <= 450000 Then
                        lbx70cm.Visible = True
                        lbx70cm.Focus()
                        lbx70cm.SelectedItem = tbxFreq.Text
                        rb70cm.Checked = True
                    Else
                        lbxOther.Visible = True
                        lbxOther.Focus()
                        lbxOther.SelectedItem = tbxFreq.Text
                        rbOther.Checked = True
                    End If

                    rb160_Click(sender, e)

                    Exit Sub

                End If

            Next item

            ' A frequency outside every listed range goes to the Other list.
            If dbiFreq >= 1800 And dbiFreq <= 2000 Then
                lbx160.Visible = True
                lbx160.Items.Add(tbxFreq.Text)
                lbx160.Focus()
                lbx160.SelectedItem = tbxFreq.Text
                rb160.Checked = True
                'LF BREAK
            ElseIf dbiFreq >= 3500 And dbiFreq <= 4000 Then
                lbx80.Visible = True
                lbx80.Items.Add(tbxFreq.Text)
                lbx80.Focus()
                lbx80.SelectedItem = tbxFreq.Text
                rb80.Checked = True
            ElseIf dbiFreq >= 5332 And dbiFreq <= 5405 Then
                lbx60.Visible = True
                lbx60.Items.Add(tbxFreq.Text)
                lbx60.Focus()
                lbx60.SelectedItem = tbxFreq.Text
                rb60.Checked = True
            ElseIf dbiFreq >= 7000 And dbiFreq <= 7300 Then
                lbx40.Visible = True
                lbx40.Items.Add(tbxFreq.Text)
                lbx40.Focus()
                lbx40.SelectedItem = tbxFreq.Text
                rb40.Checked = True
                'HF BREAK
            ElseIf dbiFreq >= 14000 And dbiFreq <= 14350 Then
                lbx20.Visible = True
                lbx20.Items.Add(tbxFreq.Text)
                lbx20.Focus()
                lbx20.SelectedItem = tbxFreq.Text
                rb20.Checked = True
            ElseIf dbiFreq >= 28000 And dbiFreq <= 29700 Then
                lbx10.Visible = True
                lbx10.Items.Add(tbxFreq.Text)
                lbx10.Focus()
                lbx10.SelectedItem = tbxFreq.Text
                rb10.Checked = True
                'HF BREAK
            ElseIf dbiFreq >= 50000 And dbiFreq <= 54000 Then
                lbx6m.Visible = True
                lbx6m.Items.Add(tbxFreq.Text)
                lbx6m.Focus()
                lbx6m.SelectedItem = tbxFreq.Text
                rb6m.Checked = True
            ElseIf dbiFreq >= 144000 And dbiFreq <= 148000 Then
                lbx2m.Visible = True
                lbx2m.Items.Add(tbxFreq.Text)
                lbx2m.Focus()
                lbx2m.SelectedItem = tbxFreq.Text
                rb2m.Checked = True
            ElseIf dbiFreq >= 420000 And dbiFreq <= 450000 Then
                lbx70cm.Visible = True
                lbx70cm.Items.Add(tbxFreq.Text)
                lbx70cm.Focus()
                lbx70cm.SelectedItem = tbxFreq.Text
                rb70cm.Checked = True
            Else
                lbxOther.Visible = True
                lbxOther.Items.Add(tbxFreq.Text)
                lbxOther.Focus()
                lbxOther.SelectedItem = tbxFreq.Text
                rbOther.Checked = True
            End If

            ' Adding the frequency here makes a later entry of the same value take the match
            ' branch above.
            cmbFreq.Items.Add(tbxFreq.Text)

            rb160_Click(sender, e)

        End If

    End Sub

End Class
