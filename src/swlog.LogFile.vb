' Loads, shows and saves the swlog form's tab-separated log file and sets up the form's clock and
' time-zone display. After the form is shown, OpenSWLlogTextfile reads the file into lvLogswl,
' fills the station, city, country and frequency pick lists, and sets blnSWLpast when at least one
' row loads. The save button picks its path from blnSWLpast. While it is False, the list is
' appended to the file. Once it is True, DelOldLogSwl deletes the file and WriteSWLlog writes the
' whole list again. Every save writes 17 tab-separated fields per row, the same count a load reads
' back.
Imports System.IO
Imports System.Text

Partial Public Class swlog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the entry combos to their first choices and shows the 12/24-hour, local/UTC and beep
    ''' modes from their flags, in lime when the flag is True. The log itself is loaded later, on
    ''' Shown.
    ''' </summary>
    Private Sub swlog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetStandDayZone()
        cbxSignal.SelectedIndex = 0
        cbxInterference.SelectedIndex = 0
        cbxNoise.SelectedIndex = 0
        cbxPropagation.SelectedIndex = 0
        cbxOverall.SelectedIndex = 0

        DisplayLVcols()

        If bln12OnSWL = True Then
            but1224.Text = "12 HRS"
            but1224.ForeColor = Color.Lime
            lblInfo1224.Text = "12 HOURS"
            lblInfo1224.ForeColor = Color.Lime
        Else
            but1224.Text = "24 HRS"
            but1224.ForeColor = Color.Yellow
            lblInfo1224.Text = "24 HOURS"
            lblInfo1224.ForeColor = Color.Yellow
        End If
        If blnLocalOnSWL = True Then
            butLocalUTC.Text = "LOCAL"
            butLocalUTC.ForeColor = Color.Lime
            lblInfoMode.Text = "LOCAL"
            lblInfoMode.ForeColor = Color.Lime
        Else
            butLocalUTC.Text = "UTC"
            butLocalUTC.ForeColor = Color.Yellow
            lblInfoMode.Text = "UTC"
            lblInfoMode.ForeColor = Color.Yellow
        End If
        ' Both branches keep the same text, so only the colour shows whether beeps are on.
        If blnBeepsSWL = True Then
            butBeeps.Text = "BEEPS"
            butBeeps.ForeColor = Color.Lime
        Else
            butBeeps.Text = "BEEPS"
            butBeeps.ForeColor = Color.Orange
        End If

        ' Placeholder text only; the items of these lists come from the log rows on load.
        cbxStation.Text = "Station"
        cbxCity.Text = "City"
        cbxCountry.Text = "Country"
        cbxBand.Text = "Band"
        cbxMode.Text = "Mode"

        strInfo = "WELCOME!!!"
        MakeWorldList()
        ShowInfo()

    End Sub

    Private Sub swlog_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Runs after the form is first displayed, so the load's message boxes appear over the
        ' visible form.
        OpenSWLlogTextfile()

    End Sub

    Private Sub butSaveSWL_Click(sender As Object, e As EventArgs) Handles butSaveSWL.Click

        ' Once a log has been loaded or saved, the file already holds the rows that are in the
        ' list. It is rewritten from the list rather than appended to, because appending would
        ' write those rows twice.
        If blnSWLpast = True Then
            DelOldLogSwl(sender, e)
            Exit Sub
        End If

        If Not Directory.Exists(foldSwl) Then
            Directory.CreateDirectory(foldSwl)
        End If

        If Not File.Exists(strSWLlogPath) Then
            File.Create(strSWLlogPath).Close()
        End If

        Try
            Using swSWL As New StreamWriter(strSWLlogPath, True)
            For Each lvSWL As ListViewItem In lvLogswl.Items
                ' Every row needs at least 17 subitems. The item text and SubItems(1) to (16) are
                ' joined with tabs, matching the 17 fields a load reads.
                swSWL.WriteLine(lvSWL.Text & vbTab & lvSWL.SubItems(1).Text & vbTab & lvSWL.SubItems(2).Text _
                                & vbTab & lvSWL.SubItems(3).Text & vbTab & lvSWL.SubItems(4).Text _
                                & vbTab & lvSWL.SubItems(5).Text & vbTab & lvSWL.SubItems(6).Text _
                                & vbTab & lvSWL.SubItems(7).Text & vbTab & lvSWL.SubItems(8).Text _
                                & vbTab & lvSWL.SubItems(9).Text & vbTab & lvSWL.SubItems(10).Text _
                                & vbTab & lvSWL.SubItems(11).Text & vbTab & lvSWL.SubItems(12).Text _
                                & vbTab & lvSWL.SubItems(13).Text & vbTab & lvSWL.SubItems(14).Text _
                                & vbTab & lvSWL.SubItems(15).Text & vbTab & lvSWL.SubItems(16).Text)
            Next
            swSWL.Close()
            End Using
            lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
            butSaveSWL.Enabled = False
        Catch ex As Exception
            ' A failed save leaves the button on, so the log can be saved again.
            MessageBox.Show(ex.Message, "Info")
        End Try

        ' This runs even after a failed save, so the next save always takes the delete-and-rewrite
        ' path.
        intStartCount = lvLogswl.Items.Count
        blnSWLpast = True

    End Sub

    Private Sub OpenSWLlogTextfile()

        ' ofd2 is only used to open this path through OpenFile; no dialog is shown here.
        ofd2.FileName = strSWLlogPath
        ofd2.CheckFileExists = True
        ofd2.RestoreDirectory = True

        ' With no file, nothing loads and the first save appends to a new file.
        If Not File.Exists(strSWLlogPath) Then
            blnSWLpast = False
            Exit Sub
        End If

        Dim strSWLfreq As String = ""
        Dim strSWLstation As String = ""
        Dim strSWLcity As String = ""
        Dim strSWLcountry As String = ""

        Try
            Dim fstreamSWL As Stream = ofd2.OpenFile

            ' Read as UTF-8, the encoding the log's StreamWriters write. Using closes the file also
            ' when a read fails.
            Using srSWL As New StreamReader(fstreamSWL, System.Text.Encoding.UTF8)
            srSWL.BaseStream.Seek(0, SeekOrigin.Begin)
            lvLogswl.Items.Clear()

            ' Peek returns -1 at the end of the file, so the loop reads every line, including
            ' blank ones.
            While srSWL.Peek() > -1

                ' The 16 tabs added give every line at least 17 fields: the fields a short line
                ' lacks load empty, so every line of the file is in the list that saves rewrite.
                Dim LineItemsSWL() As String = Split(srSWL.ReadLine & New String(vbTab(0), 16), vbTab)
                ReDim Preserve LineItemsSWL(LineItemsSWL.Count - 1)

                ' Field 0 becomes the item text and also feeds the frequency lists; fields 1 to 16
                ' become subitems. Fields past 16 are ignored.
                Dim iSWL As New ListViewItem(LineItemsSWL(0))
                iSWL.SubItems.Add(LineItemsSWL(1))
                iSWL.SubItems.Add(LineItemsSWL(2))
                iSWL.SubItems.Add(LineItemsSWL(3))
                iSWL.SubItems.Add(LineItemsSWL(4))
                iSWL.SubItems.Add(LineItemsSWL(5))
                iSWL.SubItems.Add(LineItemsSWL(6))
                iSWL.SubItems.Add(LineItemsSWL(7))
                iSWL.SubItems.Add(LineItemsSWL(8))
                iSWL.SubItems.Add(LineItemsSWL(9))
                iSWL.SubItems.Add(LineItemsSWL(10))
                iSWL.SubItems.Add(LineItemsSWL(11))
                iSWL.SubItems.Add(LineItemsSWL(12))
                iSWL.SubItems.Add(LineItemsSWL(13))
                iSWL.SubItems.Add(LineItemsSWL(14))
                iSWL.SubItems.Add(LineItemsSWL(15))
                iSWL.SubItems.Add(LineItemsSWL(16))

                lvLogswl.Items.Add(iSWL)

                ' Each distinct value of fields 0 to 3 is added once to its pick list, in
                ' first-seen order. Contains compares whole strings, so "9580" and "9580.0" are
                ' both kept.
                strSWLfreq = LineItemsSWL(0)
                If Not cbxFreqAll.Items.Contains(strSWLfreq) Then
                    cbxFreqAll.Items.Add(strSWLfreq)
                End If

                strSWLstation = LineItemsSWL(1)
                If Not cbxStation.Items.Contains(strSWLstation) Then
                    cbxStation.Items.Add(strSWLstation)
                End If

                strSWLcity = LineItemsSWL(2)
                If Not cbxCity.Items.Contains(strSWLcity) Then
                    cbxCity.Items.Add(strSWLcity)
                End If

                strSWLcountry = LineItemsSWL(3)
                If Not cbxCountry.Items.Contains(strSWLcountry) Then
                    cbxCountry.Items.Add(strSWLcountry)
                End If

                ' intLogCount is added to, not reset, so it counts on from whatever value it held
                ' on entry.
                intLogCount += 1

            End While

            srSWL.Close()
            End Using

            ' An empty file exits here inside the Try. The preview and print buttons then stay
            ' off, and blnSWLpast keeps its earlier value.
            If intLogCount = 0 Then
                lblCount.Text = intLogCount
                Exit Sub
            End If

            intStartCount = lvLogswl.Items.Count

            ' Groups each frequency by the digit count of its part before the first dot. For
            ' example, "9580.5" gives "9580", which has 4 digits, and "15" has 2.
            For i As Integer = 0 To cbxFreqAll.Items.Count - 1
                If cbxFreqAll.Items(i).Contains(".") Then
                    strNumber = cbxFreqAll.Items(i)
                    arrNumber = strNumber.Split("."c)
                    truncNumber = arrNumber(0)
                    intDigCount = Len(truncNumber)
                Else
                    intDigCount = Len(cbxFreqAll.Items(i))
                End If

                ' One-digit values, values of five or more digits and empty values all fall into
                ' the last group.
                If intDigCount = 2 Then
                    cbxFreq2dig.Items.Add(cbxFreqAll.Items(i))
                ElseIf intDigCount = 3 Then
                    cbxFreq3dig.Items.Add(cbxFreqAll.Items(i))
                ElseIf intDigCount = 4 Then
                    cbxFreq4dig.Items.Add(cbxFreqAll.Items(i))
                Else
                    cbxFreq5dig.Items.Add(cbxFreqAll.Items(i))
                End If
            Next i

            ' Rebuilds cbxFreq grouped by digit count, shortest first, keeping file order within
            ' each group. For example, a file order of 15000, 9580, 15 becomes 15, 9580, 15000.
            cbxFreq.Items.Clear()

            For i As Integer = 0 To cbxFreq2dig.Items.Count - 1
                cbxFreq.Items.Add(cbxFreq2dig.Items(i))
            Next i
            For i As Integer = 0 To cbxFreq3dig.Items.Count - 1
                cbxFreq.Items.Add(cbxFreq3dig.Items(i))
            Next i
            For i As Integer = 0 To cbxFreq4dig.Items.Count - 1
                cbxFreq.Items.Add(cbxFreq4dig.Items(i))
            Next i
            For i As Integer = 0 To cbxFreq5dig.Items.Count - 1
                cbxFreq.Items.Add(cbxFreq5dig.Items(i))
            Next i

            lblCount.Text = intLogCount

            lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)

            MsgBox("Your Previous Log" _
                    & vbCrLf & "Successfully Loaded", MsgBoxStyle.OkOnly, "Welcome Back")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Info")
            ' After a read error the rows read so far are dropped and blnSWLpast stays False, so
            ' the next save appends to the file and the lines not loaded are kept.
            lvLogswl.Items.Clear()
            intLogCount = 0
            Exit Sub
        End Try

        ' Reached only after a load with at least one row. From here on, saves rewrite the file
        ' instead of appending.
        butPreview.Enabled = True
        butPrint.Enabled = True
        blnSWLpast = True

    End Sub

    ''' <summary>
    ''' sender and e are only passed on to WriteSWLlog.
    ''' </summary>
    Private Sub DelOldLogSwl(sender As Object, e As EventArgs)

        ' Either branch leaves the file with no old rows. WriteSWLlog's append then writes the
        ' list as the file's whole content.
        If Not File.Exists(strSWLlogPath) Then
            File.Create(strSWLlogPath).Close()
        Else
            My.Computer.FileSystem.DeleteFile(strSWLlogPath)
        End If
        WriteSWLlog(sender, e)

    End Sub

    ''' <summary>
    ''' Writes the list to the file in append mode. It relies on DelOldLogSwl having emptied or
    ''' removed the file first.
    ''' </summary>
    Private Sub WriteSWLlog(sender As Object, e As EventArgs)

        If Not File.Exists(strSWLlogPath) Then
            File.Create(strSWLlogPath).Close()
        End If

        Try

            ' Same 17-field row format as the append in butSaveSWL_Click, so a later load reads
            ' both the same way.
            Using swSWL As New StreamWriter(strSWLlogPath, True)
            For Each lvSWL As ListViewItem In lvLogswl.Items
                swSWL.WriteLine(lvSWL.Text & vbTab & lvSWL.SubItems(1).Text & vbTab & lvSWL.SubItems(2).Text _
                                & vbTab & lvSWL.SubItems(3).Text & vbTab & lvSWL.SubItems(4).Text _
                                & vbTab & lvSWL.SubItems(5).Text & vbTab & lvSWL.SubItems(6).Text _
                                & vbTab & lvSWL.SubItems(7).Text & vbTab & lvSWL.SubItems(8).Text _
                                & vbTab & lvSWL.SubItems(9).Text & vbTab & lvSWL.SubItems(10).Text _
                                & vbTab & lvSWL.SubItems(11).Text & vbTab & lvSWL.SubItems(12).Text _
                                & vbTab & lvSWL.SubItems(13).Text & vbTab & lvSWL.SubItems(14).Text _
                                & vbTab & lvSWL.SubItems(15).Text & vbTab & lvSWL.SubItems(16).Text)
            Next
            swSWL.Close()
            End Using
            butSaveSWL.Enabled = False
            ' After a rewrite, the file and the list hold the same rows, so intLogCount becomes
            ' the list's count.
            If lvLogswl.Items.Count = 0 Then
                intLogCount = 0
            Else
                lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
                intLogCount = lvLogswl.Items.Count
            End If

        Catch ex As Exception
            ' The old file is gone: the button stays on, so the log can be saved again.
            MessageBox.Show(ex.Message, "Info")
            butSaveSWL.Enabled = True

        End Try

        ' Set on failure too, so the next save again deletes the file and rewrites it from the
        ' list.
        intStartCount = lvLogswl.Items.Count
        blnSWLpast = True

    End Sub

    Private Sub SetWorldClock()

        ' OffSetInt is added to utcNow4 as minutes. For example, -300 shows a time five hours
        ' before utcNow4.
        lblClockWorld.Text = DateAdd(DateInterval.Minute, (OffSetInt), utcNow4).ToLongTimeString
        lblDateWorld.Text = DateAdd(DateInterval.Minute, (OffSetInt), utcNow4).ToLongDateString

    End Sub

    Private Sub SetStandDayZone()

        ' dls4 picks the daylight or standard wording for the four zone names.
        If dls4 = True Then
            EasternStandDayStr = "Eastern Daylight Time"
            CentralStandDayStr = "Central Daylight Time"
            MountainStandDayStr = "Mountain Daylight Time"
            PacificStandDayStr = "Pacific Daylight Time"
        Else
            EasternStandDayStr = "Eastern Standard Time"
            CentralStandDayStr = "Central Standard Time"
            MountainStandDayStr = "Mountain Standard Time"
            PacificStandDayStr = "Pacific Standard Time"
        End If

        ' The compare uses the Windows standard-time IDs even in summer. For example, with dls4
        ' True and ID "Central Standard Time", the label shows "Central Daylight Time". Any other
        ' zone leaves strSwlTZ and lblZoneLocal unchanged.
        If WindowsZoneName(grabLocalZone4) = "Eastern Standard Time" Then
            strSwlTZ = EasternStandDayStr
            lblZoneLocal.Text = strSwlTZ
        ElseIf WindowsZoneName(grabLocalZone4) = "Central Standard Time" Then
            strSwlTZ = CentralStandDayStr
            lblZoneLocal.Text = strSwlTZ
        ElseIf WindowsZoneName(grabLocalZone4) = "Mountain Standard Time" Then
            strSwlTZ = MountainStandDayStr
            lblZoneLocal.Text = strSwlTZ
        ElseIf WindowsZoneName(grabLocalZone4) = "Pacific Standard Time" Then
            strSwlTZ = PacificStandDayStr
            lblZoneLocal.Text = strSwlTZ
        End If

    End Sub


End Class
