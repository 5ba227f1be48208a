' Fills a world-clock zone picker and turns the chosen row into a UTC offset in minutes, then
' drives the entry panel where a heard station is logged. The frequency box filters keystrokes,
' checks the 30–30000 kHz range when focus leaves it, and keeps a list of used frequencies grouped
' by digit count. Each other field copies its text into a matching swl field, falls back to
' "Unknown" when blank, and passes focus onward on Enter. StartEndCancel sets the Start, End and
' Cancel buttons from the placeholder state, the box text and blnRunning. The Leave handlers call
' EntryChanged only while End is enabled, and swlFreq and oldFreq let the panel return to the
' previous frequency when its placeholders are shown again.
Imports System.Media
Imports System.Runtime.InteropServices

Partial Public Class swlog
    Inherits Form


#Region "Main Fields"


    ''' <summary>
    ''' Fills cbxClockWorld with five North American zones, whose standard or daylight labels are
    ''' chosen by dls4, followed by 62 fixed zones, 67 rows in all.
    ''' cbxClockWorld_SelectedIndexChanged switches on row positions, so inserting, removing or
    ''' reordering a row shifts the offset of every row after it.
    ''' </summary>
    Private Sub MakeWorldList()
        Dim col As New Collection
        ' dls4 must hold the same value here and when the selection handler runs. Otherwise row 0
        ' can read "Alaskan ST" while its offset comes from the daylight branch.
        If dls4 = False Then
            cbxClockWorld.Items.Add("Alaskan ST (UTC -9:00 Hrs)")
            cbxClockWorld.Items.Add("Eastern ST (UTC -5:00 Hrs)")
            cbxClockWorld.Items.Add("Central ST (UTC -6:00 Hrs)")
            cbxClockWorld.Items.Add("Mountain ST (UTC -7:00 Hrs)")
            cbxClockWorld.Items.Add("Pacific ST (UTC -8:00 Hrs)")
        Else
            cbxClockWorld.Items.Add("Alaskan DT (UTC -8:00 Hrs)")
            cbxClockWorld.Items.Add("Eastern DT (UTC -4:00 Hrs)")
            cbxClockWorld.Items.Add("Central DT (UTC -5:00 Hrs)")
            cbxClockWorld.Items.Add("Mountain DT (UTC -6:00 Hrs)")
            cbxClockWorld.Items.Add("Pacific DT (UTC -7:00 Hrs)")
        End If
        ' From here on each row's index is fixed: Afghanistan is row 5 and Yakutsk is row 66.
        cbxClockWorld.Items.Add("Afghanistan (UTC +4:30 Hrs)")
        cbxClockWorld.Items.Add("Arab (UTC +3:00 Hrs)")
        cbxClockWorld.Items.Add("Arabian (UTC +4:00 Hrs)")
        cbxClockWorld.Items.Add("Arabic (UTC +3:00 Hrs)")
        cbxClockWorld.Items.Add("Atlantic (UTC -4:00 Hrs)")
        cbxClockWorld.Items.Add("Azores (UTC -1:00 Hrs)")
        cbxClockWorld.Items.Add("Cape Verde (UTC -1:00 Hrs)")
        cbxClockWorld.Items.Add("Caucasus (UTC +4:00 Hrs)")
        cbxClockWorld.Items.Add("C.America (UTC -6:00 Hrs)")
        cbxClockWorld.Items.Add("C.Asia (UTC +6:00 Hrs)")
        cbxClockWorld.Items.Add("C.Australia (UTC +9:30 Hrs)")
        cbxClockWorld.Items.Add("C. Canada (UTC -6:00 Hrs)")
        cbxClockWorld.Items.Add("C.Europe (UTC +1:00 Hrs)")
        cbxClockWorld.Items.Add("C.Pacific (UTC +11:00 Hrs)")
        cbxClockWorld.Items.Add("China (UTC +8:00 Hrs)")
        cbxClockWorld.Items.Add("Date Line (UTC -12:00 Hrs)")
        cbxClockWorld.Items.Add("E. Australia (UTC +10:00 Hrs)")
        cbxClockWorld.Items.Add("E.Africa (UTC +3:00 Hrs)")
        cbxClockWorld.Items.Add("E.Europe (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("Egypt (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("Ekaterinburg (UTC +5:00 Hrs)")
        cbxClockWorld.Items.Add("Fiji (UTC +12:00 Hrs)")
        cbxClockWorld.Items.Add("FLE (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("Greenland (UTC -3:00 Hrs)")
        cbxClockWorld.Items.Add("GMT (UTC +0:00 Hrs)")
        cbxClockWorld.Items.Add("GTB (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("Hawaiian (UTC -10:00 Hrs)")
        cbxClockWorld.Items.Add("India (UTC +5:30 Hrs)")
        cbxClockWorld.Items.Add("Iran (UTC +3:00 Hrs)")
        cbxClockWorld.Items.Add("Jerusalem (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("Korea (UTC +9:00 Hrs)")
        cbxClockWorld.Items.Add("Malay Peninsula (UTC +8:00 Hrs)")
        cbxClockWorld.Items.Add("Mexico (UTC -6:00 Hrs)")
        cbxClockWorld.Items.Add("Mid Atlantic (UTC -2:00 Hrs)")
        cbxClockWorld.Items.Add("Myanmar (UTC +6:30 Hrs)")
        cbxClockWorld.Items.Add("N. C.Asia (UTC +6:00 Hrs)")
        cbxClockWorld.Items.Add("N.Asia (UTC +7:00 Hrs)")
        cbxClockWorld.Items.Add("N.Asia East (UTC +8:00 Hrs)")
        cbxClockWorld.Items.Add("Nepal (UTC +5:45 Hrs)")
        cbxClockWorld.Items.Add("New Zealand (UTC +12:00 Hrs)")
        cbxClockWorld.Items.Add("Newfoundland (UTC -3:30 Hrs)")
        cbxClockWorld.Items.Add("Romance (UTC +1:00 Hrs)")
        cbxClockWorld.Items.Add("Russian (UTC +3:00 Hrs)")
        cbxClockWorld.Items.Add("S.A. Eastern (UTC -3:00 Hrs)")
        cbxClockWorld.Items.Add("S.A. Central (UTC -4:00 Hrs)")
        cbxClockWorld.Items.Add("S.A. Western (UTC -5:00 Hrs)")
        cbxClockWorld.Items.Add("S.A. Pacific (UTC -6:00 Hrs)")
        cbxClockWorld.Items.Add("S.Africa (UTC +2:00 Hrs)")
        cbxClockWorld.Items.Add("S.E. Asia (UTC +7:00 Hrs)")
        cbxClockWorld.Items.Add("Samoa (UTC -11:00 Hrs)")
        cbxClockWorld.Items.Add("Sri Lanka (UTC +6:00 Hrs)")
        cbxClockWorld.Items.Add("Taipei (UTC +8:00 Hrs)")
        cbxClockWorld.Items.Add("Tasmania (UTC +10:00 Hrs)")
        cbxClockWorld.Items.Add("Tokyo (UTC +9:00 Hrs)")
        cbxClockWorld.Items.Add("Tonga (UTC +13:00 Hrs)")
        cbxClockWorld.Items.Add("Vladivostok (UTC +10:00 Hrs)")
        cbxClockWorld.Items.Add("W.Asia (UTC +5:00 Hrs)")
        cbxClockWorld.Items.Add("W.Australia (UTC +8:00 Hrs)")
        cbxClockWorld.Items.Add("W.C. Africa (UTC +1:00 Hrs)")
        cbxClockWorld.Items.Add("W.Europe (UTC +1:00 Hrs)")
        cbxClockWorld.Items.Add("W.Pacific (UTC +10:00 Hrs)")
        cbxClockWorld.Items.Add("Yakutsk (UTC +9:00 Hrs)")
        ' Moving the selection to row 0 raises SelectedIndexChanged when the index actually
        ' changes, so the clock gets an offset as soon as the list is built.
        cbxClockWorld.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Maps the selected row to OffSetInt, in minutes east of UTC, and passes it to SetWorldClock.
    ''' The zone and offset strings are cleared and OffSetInt starts at 0, so a row that no case
    ''' covers, such as -1 when nothing is selected, reaches SetWorldClock as offset 0 with empty
    ''' strings.
    ''' </summary>
    Private Sub cbxClockWorld_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxClockWorld.SelectedIndexChanged
        Dim i As Integer = cbxClockWorld.SelectedIndex
        ZoneStr = ""
        OffSetInt = 0
        OffSetStr = ""
        Select Case i
            ' Rows 0 to 4 test dls4 the same way MakeWorldList labels them. "+-480" is unary plus
            ' applied to -480, so row 0 gives -480 minutes (UTC -8:00) for Alaskan daylight time
            ' and -540 for standard time.
            Case 0
                If dls4 = True Then
                    OffSetInt = +-480
                Else
                    OffSetInt = +-540
                End If
            Case 1
                If dls4 = True Then
                    OffSetInt = +-240
                Else
                    OffSetInt = +-300
                End If
            Case 2
                If dls4 = True Then
                    OffSetInt = +-300
                Else
                    OffSetInt = +-360
                End If
            Case 3
                If dls4 = True Then
                    OffSetInt = +-360
                Else
                    OffSetInt = +-420
                End If
            Case 4
                If dls4 = True Then
                    OffSetInt = +-420
                Else
                    OffSetInt = +-480
                End If
            ' Fixed zones need no dls4 test. Each offset is hours times 60 plus minutes:
            ' Afghanistan is 4*60+30 = 270, Nepal is 5*60+45 = 345 and Newfoundland is -(3*60+30)
            ' = -210.
            Case 5
                OffSetInt = +270 'Afghanistan (UTC +4:30 Hrs)
            Case 6
                OffSetInt = +180 'Arab (UTC +3:00 Hrs)
            Case 7
                OffSetInt = +240 'Arabian (UTC +4:00 Hrs)
            Case 8
                OffSetInt = +180 'Arabic (UTC +3:00 Hrs)
            Case 9
                OffSetInt = +-240 'Atlantic (UTC -4:00 Hrs)
            Case 10
                OffSetInt = +-60 'Azores (UTC -1:00 Hrs)
            Case 11
                OffSetInt = +-60 'Cape Verde (UTC -1:00 Hrs)
            Case 12
                OffSetInt = +240 'Caucasus (UTC +4:00 Hrs)
            Case 13
                OffSetInt = +-360 'C.America (UTC -6:00 Hrs)
            Case 14
                OffSetInt = +360 'C.Asia (UTC +6:00 Hrs)
            Case 15
                OffSetInt = +570 'C.Australia (UTC +9:30 Hrs)
            Case 16
                OffSetInt = +-360 'C. Canada (UTC -6:00 Hrs)
            Case 17
                OffSetInt = +60 'C.Europe (UTC +1:00 Hrs)
            Case 18
                OffSetInt = +660 'C.Pacific (UTC +11:00 Hrs)
            Case 19
                OffSetInt = +480 'China (UTC +8:00 Hrs)
            Case 20
                OffSetInt = -720 'Date Line (UTC -12:00 Hrs)
            Case 21
                OffSetInt = +600 'E. Australia (UTC +10:00 Hrs)
            Case 22
                OffSetInt = +180 'E.Africa (UTC +3:00 Hrs)
            Case 23
                OffSetInt = +120 'E.Europe (UTC +2:00 Hrs)
            Case 24
                OffSetInt = +120 'Egypt (UTC +2:00 Hrs)
            Case 25
                OffSetInt = +300 'Ekaterinburg (UTC +5:00 Hrs)
            Case 26
                OffSetInt = +720 'Fiji (UTC +12:00 Hrs)
            Case 27
                OffSetInt = +120 'FLE (UTC +2:00 Hrs)
            Case 28
                OffSetInt = +-180 'Greenland (UTC -3:00 Hrs)
            Case 29
                OffSetInt = +0 'GMT (UTC +0:00 Hrs)
            Case 30
                OffSetInt = +120 'GTB (UTC +2:00 Hrs)
            Case 31
                OffSetInt = +-600 'Hawaiian (UTC -10:00 Hrs)
            Case 32
                OffSetInt = +330 'India (UTC +5:30 Hrs)
            Case 33
                OffSetInt = +180 'Iran (UTC +3:00 Hrs)
            Case 34
                OffSetInt = +120 'Jerusalem (UTC +2:00 Hrs)
            Case 35
                OffSetInt = +540 'Korea (UTC +9:00 Hrs)
            Case 36
                OffSetInt = +480 'Malay Peninsula (UTC +8:00 Hrs)
            Case 37
                OffSetInt = +-360 'Mexico (UTC -6:00 Hrs)
            Case 38
                OffSetInt = +-120 'Mid Atlantic (UTC -2:00 Hrs)
            Case 39
                OffSetInt = +390 'Myanmar (UTC +6:30 Hrs)
            Case 40
                OffSetInt = +360 'N. C.Asia (UTC +6:00 Hrs)
            Case 41
                OffSetInt = +420 'N.Asia (UTC +7:00 Hrs)
            Case 42
                OffSetInt = +480 'N.Asia East (UTC +8:00 Hrs)
            Case 43
                OffSetInt = +345 'Nepal (UTC +5:45 Hrs)
            Case 44
                OffSetInt = +720 'New Zealand (UTC +12:00 Hrs)
            Case 45
                OffSetInt = +-210 'Newfoundland (UTC -3:30 Hrs)
            Case 46
                OffSetInt = +60 'Romance (UTC +1:00 Hrs)
            Case 47
                OffSetInt = +180 'Russian (UTC +3:00 Hrs)
            Case 48
                OffSetInt = +-180 'S.A. Eastern (UTC -3:00 Hrs)
            Case 49
                OffSetInt = +-240 'S.A. Central (UTC -4:00 Hrs)
            Case 50
                OffSetInt = +-300 'S.A. Western (UTC -5:00 Hrs)
            Case 51
                OffSetInt = +-360 'S.A. Pacific (UTC -6:00 Hrs)
            Case 52
                OffSetInt = +120 'S.Africa (UTC +2:00 Hrs)
            Case 53
                OffSetInt = +420 'S.E. Asia (UTC +7:00 Hrs)
            Case 54
                OffSetInt = +-660 'Samoa (UTC -11:00 Hrs)
            Case 55
                OffSetInt = +360 'Sri Lanka (UTC +6:00 Hrs)
            Case 56
                OffSetInt = +480 'Taipei (UTC +8:00 Hrs)
            Case 57
                OffSetInt = +600 'Tasmania (UTC +10:00 Hrs)
            Case 58
                OffSetInt = +540 'Tokyo (UTC +9:00 Hrs)
            Case 59
                OffSetInt = +780 'Tonga (UTC +13:00 Hrs)
            Case 60
                OffSetInt = +600 'Vladivostok (UTC +10:00 Hrs)
            Case 61
                OffSetInt = +300 'W.Asia (UTC +5:00 Hrs)
            Case 62
                OffSetInt = +480 'W.Australia (UTC +8:00 Hrs)
            Case 63
                OffSetInt = +60 'W.C. Africa (UTC +1:00 Hrs)
            Case 64
                OffSetInt = +60 'W.Europe (UTC +1:00 Hrs)
            Case 65
                OffSetInt = +600 'W.Pacific (UTC +10:00 Hrs)
            Case 66
                OffSetInt = +540 'Yakutsk (UTC +9:00 Hrs)
            Case 67
                OffSetInt = +600
            Case 68
                OffSetInt = +540
        End Select
        ' SetWorldClock runs for every row, including unmatched ones, after all three shared
        ' values have been reset.
        SetWorldClock()
    End Sub

    ''' <summary>
    ''' Switches the panel from its placeholder labels to live fields and starts a fresh frequency.
    ''' HideEntryLabels runs first, so the box briefly shows the current swlFreq. That value is then
    ''' saved in oldFreq, which ShowEntryLabels restores if the placeholders come back, and the box
    ''' is emptied.
    ''' </summary>
    Private Sub butEnterFreq_Click(sender As Object, e As EventArgs) Handles butEnterFreq.Click
        HideEntryLabels()
        oldFreq = swlFreq
        cbxFreq.Enabled = True
        cbxFreq.Text = ""
        ' Seeded with 30 kHz, the lowest frequency an entry accepts.
        swlFreq = "30"
        ' With the placeholder hidden and the box empty, StartEndCancel leaves only Cancel
        ' enabled, or End and Cancel if blnRunning. Start stays off until text is present.
        StartEndCancel()
        ' Focus moves into the box. Leaving it later runs cbxFreq_Leave, which validates what was
        ' typed.
        cbxFreq.Select()
    End Sub
    ''' <summary>
    ''' Clicking the box while an entry is running only clears the text, and swlFreq and oldFreq
    ''' keep their values. Otherwise the current swlFreq is saved in oldFreq, the box is cleared so
    ''' the buttons fall back to Cancel only, and the mode list is refreshed.
    ''' </summary>
    Private Sub cbxFreq_Click(sender As Object, e As EventArgs) Handles cbxFreq.Click
        lvLogswl.HideSelection = True
        If blnRunning = True Then
            cbxFreq.Text = ""
            Exit Sub
        End If
        oldFreq = swlFreq
        cbxFreq.Text = ""
        StartEndCancel()
        ShowModeCmb()
    End Sub
    ''' <summary>
    ''' Lets through only digits, control keys such as Backspace, and a single decimal point. Once
    ''' the text holds ".", another point is dropped: after "7100." the key "5" is kept but "." is
    ''' rejected.
    ''' </summary>
    Private Sub cbxFreq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cbxFreq.KeyPress
        If cbxFreq.Text.Contains(".") Then
            If Not Char.IsControl(e.KeyChar) And Not Char.IsDigit(e.KeyChar) Then
                e.Handled = True
            End If
        Else
            If Not Char.IsControl(e.KeyChar) And Not Char.IsDigit(e.KeyChar) And CStr(e.KeyChar) <> "." Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter or Tab copies the box text into swlFreq before any range check; cbxFreq_Leave does the
    ''' range check when focus actually leaves. While an entry runs the copy is all that happens, so
    ''' the band is not refreshed mid-entry.
    ''' </summary>
    Private Sub cbxFreq_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxFreq.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            If blnRunning = True Then
                swlFreq = cbxFreq.Text
                Exit Sub
            End If
            swlFreq = cbxFreq.Text
            ' ShowBandCmb and EntriesComeAlive then work from the new swlFreq.
            ShowBandCmb()
            EntriesComeAlive()
        End If
    End Sub
    Private Sub cbxFreq_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxFreq.SelectedValueChanged
        lvLogswl.HideSelection = True
        ' Rebuilding the list leaves no item selected; the typed frequency stays in swlFreq.
        If cbxFreq.SelectedItem Is Nothing Then Exit Sub
        ' A listed item goes into swlFreq as it stands, without passing through the key filter,
        ' and band and mode are refreshed from it.
        swlFreq = cbxFreq.SelectedItem.ToString
        ShowBandCmb()
        ShowModeCmb()
    End Sub
    Private Sub cbxFreq_Leave(sender As Object, e As EventArgs) Handles cbxFreq.Leave
        ' Tests the box text, which FreqSet stores. Val reads the leading number with "." as the
        ' decimal separator and gives 0 for an empty string. So "7100.5" passes while "" and "25"
        ' fail; both limits, 30 and 30000 kHz, are accepted.
        If cbxFreq.Text = "" Or Val(cbxFreq.Text) < 30 Or Val(cbxFreq.Text) > 30000 Then
            ' An out-of-range value switches all three buttons off. The End test below therefore
            ' skips EntryChanged, so a rejected value is never passed on. The box is reset to "30"
            ' and focus is pulled back into it.
            butEntryStart.Enabled = False
            butEntryEnd.Enabled = False
            butEntryCancel.Enabled = False
            MsgBox("Please enter a frequency" & vbCrLf & "between 30 and 30000 KHz!", MsgBoxStyle.OkOnly, "Incorrect Freq")
            cbxFreq.Select()
            cbxFreq.Text = "30"
            swlFreq = cbxFreq.Text
        Else
            ' FreqSet runs only for a value that passed the range check.
            FreqSet()
        End If
        ' End is enabled by StartEndCancel only while an entry runs, so a changed frequency
        ' reaches EntryChanged only then.
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    ''' <summary>
    ''' Stores the accepted text in swlFreq and tidies the box text. The value is added to the
    ''' frequency list only when the tidied text is not already an item. Both paths then refresh
    ''' band, mode and EntriesComeAlive, so they differ only in the newFreqEntered call.
    ''' </summary>
    Private Sub FreqSet()
        swlFreq = cbxFreq.Text
        ' Zeros are trimmed only when the text has a decimal point, so "7100" keeps its zeros
        ' while "7100.50" shows as "7100.5" and "7100.00" as "7100.". swlFreq keeps the text as
        ' typed.
        If swlFreq.Contains(".") Then
            cbxFreq.Text = swlFreq.TrimEnd("0"c)
        End If
        ' The lookup compares the trimmed box text with each item as an exact string. No numeric
        ' comparison is made.
        Dim itemText As String = cbxFreq.Text
        For Each listItem As Object In cbxFreq.Items
            If CStr(listItem) = itemText Then
                ShowBandCmb()
                ShowModeCmb()
                EntriesComeAlive()
                Exit Sub
            End If
        Next
        newFreqEntered()
        ShowBandCmb()
        ShowModeCmb()
        EntriesComeAlive()
    End Sub
    ''' <summary>
    ''' Appends swlFreq to cbxFreqAll, the master list, then rebuilds cbxFreq from it grouped by how
    ''' many digits come before the decimal point: two, three, four, then all the rest. Plain text
    ''' order would put "15000" ahead of "30". Grouping by length keeps values with fewer integer
    ''' digits first, while each group keeps the cbxFreqAll order.
    ''' </summary>
    Private Sub newFreqEntered()
        cbxFreqAll.Items.Add(swlFreq)
        ' The group lists are cleared and refilled from the whole master list on every call, so
        ' each rebuild reflects cbxFreqAll exactly.
        cbxFreq2dig.Items.Clear()
        cbxFreq3dig.Items.Clear()
        cbxFreq4dig.Items.Clear()
        cbxFreq5dig.Items.Clear()
        For intIndex = 0 To cbxFreqAll.Items.Count - 1
            ' Only the part before "." is counted: "7100.5" splits into "7100" and "5", giving 4
            ' digits, and "30" with no point gives 2.
            If cbxFreqAll.Items(intIndex).Contains(".") Then
                strNumber = cbxFreqAll.Items(intIndex)
                arrNumber = strNumber.Split("."c)
                truncNumber = arrNumber(0)
                intDigCount = Len(truncNumber)
            Else
                intDigCount = Len(cbxFreqAll.Items(intIndex))
            End If
            If intDigCount = 2 Then
                cbxFreq2dig.Items.Add(cbxFreqAll.Items(intIndex))
            ElseIf intDigCount = 3 Then
                cbxFreq3dig.Items.Add(cbxFreqAll.Items(intIndex))
            ElseIf intDigCount = 4 Then
                cbxFreq4dig.Items.Add(cbxFreqAll.Items(intIndex))
            Else
                cbxFreq5dig.Items.Add(cbxFreqAll.Items(intIndex))
            End If
        Next
        ' cbxFreq is emptied and refilled in group order, which drops its current selection.
        cbxFreq.Items.Clear()
        For intIndex = 0 To cbxFreq2dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq2dig.Items(intIndex))
        Next
        For intIndex = 0 To cbxFreq3dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq3dig.Items(intIndex))
        Next
        For intIndex = 0 To cbxFreq4dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq4dig.Items(intIndex))
        Next
        For intIndex = 0 To cbxFreq5dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq5dig.Items(intIndex))
        Next
    End Sub
    ''' <summary>
    ''' Returns the panel to its placeholder state. The labels and butEnterFreq appear and the city
    ''' through overall boxes are disabled, while cbxFreq and cbxStation keep their enabled state.
    ''' swlFreq goes back to oldFreq, the value saved when the frequency box was last cleared, and
    ''' StartEndCancel then switches all three buttons off and focuses butEnterFreq.
    ''' </summary>
    Private Sub ShowEntryLabels()
        butEnterFreq.Visible = True
        lblEntryStatons.Visible = True
        lblEntryCity.Visible = True
        lblEntryCountry.Visible = True
        lblEntryBand.Visible = True
        lblEntryMode.Visible = True
        lblEntryS.Visible = True
        lblEntryI.Visible = True
        lblEntryN.Visible = True
        lblEntryP.Visible = True
        lblEntryO.Visible = True
        cbxCity.Enabled = False
        cbxCountry.Enabled = False
        cbxBand.Enabled = False
        cbxMode.Enabled = False
        cbxSignal.Enabled = False
        cbxInterference.Enabled = False
        cbxNoise.Enabled = False
        cbxPropagation.Enabled = False
        cbxOverall.Enabled = False
        swlFreq = oldFreq
        StartEndCancel()
    End Sub
    ''' <summary>
    ''' Hides the placeholders, enables every field and loads the box with swlFreq. Station, city
    ''' and country are reset by selecting their "Unknown" item, and mode by selecting row 0. Band
    ''' and the signal through overall boxes keep whatever they held.
    ''' </summary>
    Private Sub HideEntryLabels()
        butEnterFreq.Visible = False
        lblEntryStatons.Visible = False
        lblEntryCity.Visible = False
        lblEntryCountry.Visible = False
        lblEntryBand.Visible = False
        lblEntryMode.Visible = False
        lblEntryS.Visible = False
        lblEntryI.Visible = False
        lblEntryN.Visible = False
        lblEntryP.Visible = False
        lblEntryO.Visible = False
        cbxFreq.Enabled = True
        cbxFreq.Text = swlFreq
        cbxStation.Enabled = True
        cbxStation.SelectedItem = "Unknown"
        cbxCity.Enabled = True
        cbxCity.SelectedItem = "Unknown"
        cbxCountry.Enabled = True
        cbxCountry.SelectedItem = "Unknown"
        cbxBand.Enabled = True
        cbxMode.Enabled = True
        cbxMode.SelectedIndex = 0
        cbxSignal.Enabled = True
        cbxInterference.Enabled = True
        cbxNoise.Enabled = True
        cbxPropagation.Enabled = True
        cbxOverall.Enabled = True
        ' Runs after butEnterFreq is hidden, so StartEndCancel sets the buttons from the box text
        ' and blnRunning instead of switching them all off.
        StartEndCancel()
    End Sub
    ''' <summary>
    ''' Sets Start, End and Cancel from three checks in order. If the placeholder is visible, all
    ''' three go off, butEnterFreq gets focus and nothing else is checked. An empty box gives Cancel
    ''' only, and text gives Start and Cancel. blnRunning then overrides with End and Cancel, which
    ''' is why the Leave handlers read butEntryEnd.Enabled as a sign that an entry is in progress.
    ''' </summary>
    Private Sub StartEndCancel()
        If butEnterFreq.Visible = True Then
            butEntryStart.Enabled = False
            butEntryEnd.Enabled = False
            butEntryCancel.Enabled = False
            butEnterFreq.Select()
            Exit Sub
        End If
        If cbxFreq.Text = "" Then
            butEntryStart.Enabled = False
            butEntryEnd.Enabled = False
            butEntryCancel.Enabled = True
        Else
            butEntryStart.Enabled = True
            butEntryEnd.Enabled = False
            butEntryCancel.Enabled = True
        End If
        ' The running check comes last, so a running entry gets End even when the box is empty.
        If blnRunning = True Then
            butEntryStart.Enabled = False
            butEntryEnd.Enabled = True
            butEntryCancel.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Each entry box sets lvLogswl.HideSelection on Click and SelectedIndexChanged, so the log
    ''' list stops highlighting its selected row while focus is in the entry fields.
    ''' </summary>
    Private Sub cbxStation_Click(sender As Object, e As EventArgs) Handles cbxStation.Click
        lvLogswl.HideSelection = True
    End Sub

    ''' <summary>
    ''' Enter moves focus along a fixed chain: station, city, country, band, mode, signal,
    ''' interference, noise, propagation, overall, then Start. Each move also fires the Leave
    ''' handler of the box being left, which stores its value.
    ''' </summary>
    Private Sub cbxStation_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxStation.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxCity.Select()
        End If
    End Sub

    Private Sub cbxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStation.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' A blank station is written back as "Unknown" in both the box and swlStation, so this handler
    ''' never leaves swlStation empty.
    ''' </summary>
    Private Sub cbxStation_Leave(sender As Object, e As EventArgs) Handles cbxStation.Leave
        If cbxStation.Text = "" Then
            cbxStation.Text = "Unknown"
            swlStation = "Unknown"
        Else
            swlStation = cbxStation.Text
        End If
        If butEntryEnd.Enabled = True Then
            ' While an entry runs, the status label is rebuilt from the station and frequency, for
            ' example "Unknown on 7100 KHz.", before EntryChanged is called.
            lblInfoCurrent.Text = swlStation & " on " & swlFreq & " KHz."
            EntryChanged()
        End If
    End Sub
    ''' <summary>
    ''' Applies the same blank-to-"Unknown" rule as cbxStation_Leave and also adds a new name to the
    ''' station list. The name is compared exactly with every item, so a listed name is not added
    ''' twice. A blank box becomes "Unknown" without anything being added.
    ''' </summary>
    Private Sub StationAdd()
        If cbxStation.Text = "" Then
            cbxStation.Text = "Unknown"
            swlStation = "Unknown"
        Else
            swlStation = cbxStation.Text
            Dim itemText As String = swlStation
            For Each listItem As Object In cbxStation.Items
                If CStr(listItem) = itemText Then
                    Exit Sub
                End If
            Next
            cbxStation.Items.Add(swlStation)
        End If
    End Sub
    Private Sub cbxCity_Click(sender As Object, e As EventArgs) Handles cbxCity.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxCity_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxCountry.Select()
        End If
    End Sub
    Private Sub cbxCity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCity.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' City follows the station rule: blank text becomes "Unknown" in both the box and swlCity, and
    ''' EntryChanged runs only while End is enabled.
    ''' </summary>
    Private Sub cbxCity_Leave(sender As Object, e As EventArgs) Handles cbxCity.Leave
        If cbxCity.Text = "" Then
            cbxCity.Text = "Unknown"
            swlCity = "Unknown"
        Else
            swlCity = cbxCity.Text
        End If
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    ''' <summary>
    ''' Works like StationAdd but exits early for a blank box. The effect is the same: "Unknown" is
    ''' stored but not added to the list.
    ''' </summary>
    Private Sub CityAdd()
        If cbxCity.Text = "" Then
            cbxCity.Text = "Unknown"
            swlCity = "Unknown"
            Exit Sub
        End If
        swlCity = cbxCity.Text
        Dim itemText As String = swlCity
        For Each listItem As Object In cbxCity.Items
            If CStr(listItem) = itemText Then
                Exit Sub
            End If
        Next
        cbxCity.Items.Add(swlCity)
    End Sub
    Private Sub cbxCountry_Click(sender As Object, e As EventArgs) Handles cbxCountry.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxCountry_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxCountry.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxBand.Select()
        End If
    End Sub
    Private Sub cbxCountry_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCountry.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' Country uses the same blank-to-"Unknown" rule, storing into swlCountry.
    ''' </summary>
    Private Sub cbxCountry_Leave(sender As Object, e As EventArgs) Handles cbxCountry.Leave
        If cbxCountry.Text = "" Then
            cbxCountry.Text = "Unknown"
            swlCountry = "Unknown"
        Else
            swlCountry = cbxCountry.Text
        End If
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors StationAdd for countries: exact-match lookup, add only when new, and no add for a
    ''' blank box.
    ''' </summary>
    Private Sub CountryAdd()
        If cbxCountry.Text = "" Then
            cbxCountry.Text = "Unknown"
            swlCountry = "Unknown"
        Else
            swlCountry = cbxCountry.Text
            Dim itemText As String = swlCountry
            For Each listItem As Object In cbxCountry.Items
                If CStr(listItem) = itemText Then
                    Exit Sub
                End If
            Next
            cbxCountry.Items.Add(swlCountry)
        End If
    End Sub
    Private Sub cbxBand_Click(sender As Object, e As EventArgs) Handles cbxBand.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxBand_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxBand.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxMode.Select()
        End If
    End Sub
    Private Sub cbxBand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxBand.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' Band uses the same blank-to-"Unknown" rule as station, city and country, storing into
    ''' swlBand.
    ''' </summary>
    Private Sub cbxBand_Leave(sender As Object, e As EventArgs) Handles cbxBand.Leave
        If cbxBand.Text = "" Then
            cbxBand.Text = "Unknown"
            swlBand = "Unknown"
        Else
            swlBand = cbxBand.Text
        End If
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxMode_Click(sender As Object, e As EventArgs) Handles cbxMode.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxMode_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxMode.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxSignal.Select()
        End If
    End Sub
    Private Sub cbxMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMode.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' Mode uses the same rule, storing into swlMode, so a cleared mode box reads "Unknown" rather
    ''' than empty.
    ''' </summary>
    Private Sub cbxMode_Leave(sender As Object, e As EventArgs) Handles cbxMode.Leave
        If cbxMode.Text = "" Then
            cbxMode.Text = "Unknown"
            swlMode = "Unknown"
        Else
            swlMode = cbxMode.Text
        End If
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxSignal_Click(sender As Object, e As EventArgs) Handles cbxSignal.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxSignal_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxSignal.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxInterference.Select()
        End If
    End Sub
    Private Sub cbxSignal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSignal.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    ''' <summary>
    ''' The signal, interference, noise, propagation and overall boxes copy nothing into a field
    ''' here and get no "Unknown" default. Leaving one of them only reports the change to
    ''' EntryChanged while an entry runs.
    ''' </summary>
    Private Sub cbxSignal_Leave(sender As Object, e As EventArgs) Handles cbxSignal.Leave
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxInterference_Click(sender As Object, e As EventArgs) Handles cbxInterference.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxInterference_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxInterference.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxNoise.Select()
        End If
    End Sub
    Private Sub cbxInterference_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxInterference.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxInterference_Leave(sender As Object, e As EventArgs) Handles cbxInterference.Leave
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxNoise_Click(sender As Object, e As EventArgs) Handles cbxNoise.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxNoise_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxNoise.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxPropagation.Select()
        End If
    End Sub
    Private Sub cbxNoise_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxNoise.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxNoise_Leave(sender As Object, e As EventArgs) Handles cbxNoise.Leave
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxPropagation_Click(sender As Object, e As EventArgs) Handles cbxPropagation.Click
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxPropagation_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxPropagation.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxOverall.Select()
        End If
    End Sub
    Private Sub cbxPropagation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPropagation.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub
    Private Sub cbxPropagation_Leave(sender As Object, e As EventArgs) Handles cbxPropagation.Leave
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub
    Private Sub cbxOverall_Click(sender As Object, e As EventArgs) Handles cbxOverall.Click
        lvLogswl.HideSelection = True
    End Sub

    ''' <summary>
    ''' Enter on the last box sends focus to Start, the end of the chain. If StartEndCancel has
    ''' disabled Start, for example while an entry runs, Start cannot take focus.
    ''' </summary>
    Private Sub cbxOverall_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxOverall.KeyDown
        If e.KeyCode = Keys.Enter Then
            butEntryStart.Select()
        End If
    End Sub

    Private Sub cbxOverall_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOverall.SelectedIndexChanged
        lvLogswl.HideSelection = True
    End Sub

    ''' <summary>
    ''' Leaving the overall box is the last point in the chain where an edit reaches EntryChanged
    ''' before focus moves to Start.
    ''' </summary>
    Private Sub cbxOverall_Leave(sender As Object, e As EventArgs) Handles cbxOverall.Leave
        If butEntryEnd.Enabled = True Then
            EntryChanged()
        End If
    End Sub

#End Region

End Class
