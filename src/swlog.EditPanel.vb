' Drives the log list and its edit panel: a single click copies the focused row into the entry
' boxes, a double click opens the edit panel, the Delete key or button removes selected rows, and
' Save appends every row to the log file as tab-separated text. The first seven columns are read
' in a fixed order: frequency, station, city, country, band, mode, and a five-character report.
' Band lists are built from the shared swlFreq field, so it is set from the row before either band
' list is rebuilt. Every row reader works on lvLogswl.FocusedItem, so a row must have focus before
' these handlers run.
Partial Public Class swlog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the entry controls for a new entry: each combo is enabled and given a starting value,
    ''' and the buttons are set so that only Start and Cancel can be pressed.
    ''' </summary>
    Private Sub EntriesComeAlive()
        cbxCity.Enabled = True
        ' Setting SelectedItem to "Unknown" only takes effect if the list holds that exact item;
        ' otherwise the box keeps its current selection.
        cbxCity.SelectedItem = "Unknown"
        cbxCountry.Enabled = True
        cbxCountry.SelectedItem = "Unknown"
        cbxBand.Enabled = True
        ' SelectedIndex = 0 needs at least one item in the list, otherwise the assignment throws,
        ' so these combos must be filled before this runs.
        cbxBand.SelectedIndex = 0
        cbxMode.Enabled = True
        cbxMode.SelectedIndex = 0
        cbxSignal.Enabled = True
        cbxSignal.SelectedIndex = 0
        cbxInterference.Enabled = True
        cbxInterference.SelectedIndex = 0
        cbxNoise.Enabled = True
        cbxNoise.SelectedIndex = 0
        cbxPropagation.Enabled = True
        cbxPropagation.SelectedIndex = 0
        cbxOverall.Enabled = True
        cbxOverall.SelectedIndex = 0
        butEntryStart.Enabled = True
        ' End stays off until an entry has been started, and Delete stays off because no row is
        ' chosen after a reset.
        butEntryEnd.Enabled = False
        butEntryCancel.Enabled = True
        butEntryDelete.Enabled = False
        cbxStation.Enabled = True
        cbxStation.SelectedItem = "Unknown"
    End Sub

    Private Sub lvLogswl_KeyDown(sender As Object, e As KeyEventArgs) Handles lvLogswl.KeyDown
        ' Any key other than Delete is ignored; after confirmation the selected rows are removed
        ' and the counters, labels and save button are brought up to date.
        If e.KeyCode = Keys.Delete Then
            Dim response As MsgBoxResult
            response = MsgBox("Delete Log Entry?" & vbCrLf & "This Can Not Be Undone!", MsgBoxStyle.OkCancel, "Delete Entry")
            If response = MsgBoxResult.Ok Then
                ' The loop runs from the last selected row down to the first because each Remove
                ' shrinks SelectedItems, so counting upward would skip rows or index past the end.
                For i As Integer = lvLogswl.SelectedItems.Count - 1 To 0 Step -1
                    Me.lvLogswl.SelectedItems.Item(i).Remove()
                    ' Example: with 10 rows, intLogCount 10 and 3 selected, three passes take
                    ' intLogCount to 7; if the removals empty the list it is set to 0 rather than
                    ' decremented, so it cannot drop below zero.
                    If lvLogswl.Items.Count = 0 Then
                        intLogCount = 0
                    Else
                        ' Only reached while rows remain, so Items.Count - 1 is a valid index for
                        ' scrolling to the last row.
                        lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
                        intLogCount = intLogCount - 1
                    End If
                Next
                ' Turning on the save button marks the list as changed since the last save.
                butSaveSWL.Enabled = True
                lblCount.Text = intLogCount
                DelOldLogSwl(sender, e)
                ShowEntryLabels()
                ' intStartCount is reset to the number of rows left after deletion, not to the
                ' count before it.
                intStartCount = lvLogswl.Items.Count
                butEntryDelete.Enabled = False
            ElseIf response = MsgBoxResult.Cancel Then
                butEntryDelete.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused row into the entry controls so a logged station can be started again,
    ''' then makes Start and Delete available.
    ''' </summary>
    Private Sub lvLogswl_Click(sender As Object, e As EventArgs) Handles lvLogswl.Click
        Dim swlInt As Integer
        HideEntryLabels()
        ' Clearing the text first and then setting SelectedText inserts the column value as the
        ' whole content of the box instead of adding it to the old text.
        cbxFreq.Text = ""
        cbxFreq.SelectedText = Me.lvLogswl.FocusedItem.SubItems(0).Text
        ' swlFreq is updated here, before ShowBandCmb runs, so it holds the clicked row's
        ' frequency from this point on.
        swlFreq = cbxFreq.Text
        cbxStation.Text = ""
        cbxStation.SelectedText = Me.lvLogswl.FocusedItem.SubItems(1).Text
        cbxCity.Text = ""
        cbxCity.SelectedText = Me.lvLogswl.FocusedItem.SubItems(2).Text
        cbxCountry.Text = ""
        cbxCountry.SelectedText = Me.lvLogswl.FocusedItem.SubItems(3).Text
        ShowBandCmb()
        cbxBand.SelectedItem = Me.lvLogswl.FocusedItem.SubItems(4).Text
        ShowModeCmb()
        cbxMode.SelectedItem = Me.lvLogswl.FocusedItem.SubItems(5).Text
        ' The report column is split into single characters, one for each of the five report
        ' boxes; for "35443", Signal gets "3", Interference "5", Noise "4", Propagation "4" and
        ' Overall "3".
        swlInt = -1
        Dim sinpoArr(4) As String
        For Each ch As Char In Me.lvLogswl.FocusedItem.SubItems(6).Text
            swlInt = swlInt + 1
            sinpoArr(swlInt) = ch
        Next
        ' If the report is shorter than five characters, the unfilled slots remain Nothing, and
        ' assigning Nothing to SelectedItem leaves that box with no item selected.
        cbxSignal.SelectedItem = sinpoArr(0)
        cbxInterference.SelectedItem = sinpoArr(1)
        cbxNoise.SelectedItem = sinpoArr(2)
        cbxPropagation.SelectedItem = sinpoArr(3)
        cbxOverall.SelectedItem = sinpoArr(4)
        butEntryStart.Enabled = True
        butEntryDelete.Enabled = True
        ' Moving focus to Start lets the user begin a new entry from the copied values with a
        ' single key press.
        butEntryStart.Select()
        ' With HideSelection off, the clicked row stays highlighted after focus moves to the Start
        ' button.
        lvLogswl.HideSelection = False
    End Sub

    Private Sub lvLogswl_DoubleClick(sender As Object, e As EventArgs) Handles lvLogswl.DoubleClick
        ShowEditPanel()
    End Sub

    Private Sub butEntryDelete_Click(sender As Object, e As EventArgs) Handles butEntryDelete.Click
        ' Calls the key handler with a made-up Delete key so the button and the key share one
        ' confirmation and bookkeeping path; sender is Nothing and is passed on to DelOldLogSwl as
        ' such.
        lvLogswl_KeyDown(Nothing, New KeyEventArgs(Keys.Delete))
    End Sub

    ''' <summary>
    ''' Fills the edit panel from the focused row and caches each value in its swl field; swlFreq is
    ''' set before ShowEditBandCbx because that method builds the band list from it.
    ''' </summary>
    Private Sub ShowEditPanel()
        Dim swlInt As Integer
        grpEdit.Visible = True
        tbxEditFreq.Text = ""
        tbxEditFreq.Text = Me.lvLogswl.FocusedItem.SubItems(0).Text
        swlFreq = tbxEditFreq.Text
        tbxEditStation.Text = ""
        tbxEditStation.Text = Me.lvLogswl.FocusedItem.SubItems(1).Text
        swlStation = tbxEditStation.Text
        tbxEditCity.Text = ""
        tbxEditCity.Text = Me.lvLogswl.FocusedItem.SubItems(2).Text
        swlCity = tbxEditCity.Text
        tbxEditCountry.Text = ""
        tbxEditCountry.Text = Me.lvLogswl.FocusedItem.SubItems(3).Text
        swlCountry = tbxEditCountry.Text
        ShowEditBandCbx()
        ' The band list has just been rebuilt for this frequency, so a stored band missing from
        ' the new list matches nothing and leaves no band selected; swlBand then takes whatever
        ' text the box shows.
        cbxEditBand.SelectedItem = (Me.lvLogswl.FocusedItem.SubItems(4).Text)
        swlBand = cbxEditBand.Text
        ShowEditModeCbx()
        cbxEditMode.SelectedItem = (Me.lvLogswl.FocusedItem.SubItems(5).Text)
        swlMode = cbxEditMode.Text
        swlInt = -1
        Dim sinpoArr(4) As String
        For Each ch As Char In Me.lvLogswl.FocusedItem.SubItems(6).Text
            swlInt = swlInt + 1
            sinpoArr(swlInt) = ch
        Next
        cbxEditS.SelectedItem = sinpoArr(0)
        cbxEditI.SelectedItem = sinpoArr(1)
        cbxEditN.SelectedItem = sinpoArr(2)
        cbxEditP.SelectedItem = sinpoArr(3)
        cbxEditO.SelectedItem = sinpoArr(4)
        ' swlSinpo joins the five box texts back together, e.g. "3","5","4","4","3" gives "35443";
        ' any box with no selection adds nothing, which makes the result shorter.
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
    End Sub

    Private Sub ShowEditBandCbx()
        ' A frequency that is empty or no number leaves the previous band list in place, because
        ' the list is cleared only inside this check.
        If IsNumeric(swlFreq) Then
            cbxEditBand.Items.Clear()
            ' Frequencies are compared as numbers, and the branches are tested top to bottom, so
            ' the first range that matches picks the list; the first item added is the band that
            ' matches this range best.
            If swlFreq >= 30 And swlFreq <= 300 Then '30-300 LW 
                cbxEditBand.Items.Add("LW")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Time")
            ElseIf swlFreq >= 530 And swlFreq <= 1700 Then '530-1700 MW
                cbxEditBand.Items.Add("MW")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 1800 And swlFreq <= 2000 Then '1800-2000 160M H
                cbxEditBand.Items.Add("160M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 2300 And swlFreq < 2500 Then '2300-2495 Tropical & SW BC
                cbxEditBand.Items.Add("120M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 2500 Then '2500 Tropical & WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("120M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 3200 And swlFreq <= 3400 And swlFreq <> 3330 Then '3200-3400 90M Tropical
                cbxEditBand.Items.Add("90M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 3330 Then '3330 Tropical & WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("90M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 3500 And swlFreq < 3900 Then '3500-3900 80M H
                cbxEditBand.Items.Add("80M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 3900 And swlFreq <= 4000 Then '3900-4000 Tropical & SW BC
                cbxEditBand.Items.Add("80M H")
                cbxEditBand.Items.Add("75M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq > 4000 And swlFreq <= 4050 Then '4000-4050 75M H BC
                cbxEditBand.Items.Add("75M")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 4700 And swlFreq <= 5100 And swlFreq <> 5000 Then '4700-5100 60M Tropical
                cbxEditBand.Items.Add("60M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 5000 Then '5000 Tropical & WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("60M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 5332 And swlFreq <= 5405 Then '5332-5405 60M H
                cbxEditBand.Items.Add("60M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 5800 And swlFreq <= 6300 Then '5800-6300 49M Tropical
                cbxEditBand.Items.Add("49M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 7000 And swlFreq < 7200 Then '7000-7200 40M H
                cbxEditBand.Items.Add("40M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 7200 And swlFreq <= 7300 Then '7200-7300 Tropical & SW BC
                cbxEditBand.Items.Add("41M")
                cbxEditBand.Items.Add("40M H")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq > 7300 And swlFreq <= 7600 Then '7300-7600 41M Tropical
                cbxEditBand.Items.Add("41M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 7850 Then '7850 WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 9300 And swlFreq <= 9995 Then '9300-9995 31M Tropical & SW
                cbxEditBand.Items.Add("31M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 10000 Then '10000 WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 10100 And swlFreq <= 10150 Then '10100-10150 30M H
                cbxEditBand.Items.Add("30M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 11500 And swlFreq <= 12200 Then '11500-12200 25M Tropical & SWBC
                cbxEditBand.Items.Add("25M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 13500 And swlFreq <= 13900 Then '13500-13900 22M Tropical
                cbxEditBand.Items.Add("22M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 14000 And swlFreq <= 14350 Then '14000-14350 20M H
                cbxEditBand.Items.Add("20M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq = 14670 Then '14670 WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq = 15000 Then '15000 WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("19M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq > 15000 And swlFreq <= 15900 Then '15000-15900 19M Tropical
                cbxEditBand.Items.Add("19M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 17400 And swlFreq <= 17995 Then '17400-17995 16M Tropical
                cbxEditBand.Items.Add("16M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 18068 And swlFreq <= 18168 Then '18068-18168 17M H
                cbxEditBand.Items.Add("17M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 18800 And swlFreq <= 19100 Then '18800-19100 15M Tropical
                cbxEditBand.Items.Add("15M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq = 20000 Then '20000 WWV 
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 21000 And swlFreq < 21450 Then '21000-21450 15M H
                cbxEditBand.Items.Add("15M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 21450 And swlFreq <= 21995 Then '21450-21995 13M Tropical
                cbxEditBand.Items.Add("13M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 24890 And swlFreq <= 24990 Then '24890-24990 12M H
                cbxEditBand.Items.Add("12M H")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq = 25000 Then '25000 WWV
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 25500 And swlFreq <= 26200 Then '25500-26200 11M Tropical & SW BC
                cbxEditBand.Items.Add("11M")
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            ElseIf swlFreq >= 26500 And swlFreq <= 27995 Then '26500-27995 CB
                cbxEditBand.Items.Add("CB")
                cbxEditBand.Items.Add("Other")
            ElseIf swlFreq >= 28000 And swlFreq <= 29700 Then '28000-29700 10M H
                cbxEditBand.Items.Add("10M H")
                cbxEditBand.Items.Add("Other")
            Else
                cbxEditBand.Items.Add("Other")
                cbxEditBand.Items.Add("Aircraft")
                cbxEditBand.Items.Add("Clan")
                cbxEditBand.Items.Add("Number")
                cbxEditBand.Items.Add("Pirate")
                cbxEditBand.Items.Add("Time")
                cbxEditBand.Items.Add("Weather")
            End If
        End If
    End Sub

    Private Sub ShowEditModeCbx()
        ' Clearing first keeps the ten modes from being added again each time the edit panel
        ' opens.
        cbxEditMode.Items.Clear()
        cbxEditMode.Items.Add("AM")
        cbxEditMode.Items.Add("LSB")
        cbxEditMode.Items.Add("USB")
        cbxEditMode.Items.Add("CW")
        cbxEditMode.Items.Add("RTTY")
        cbxEditMode.Items.Add("NFM")
        cbxEditMode.Items.Add("DRM")
        cbxEditMode.Items.Add("FAX")
        cbxEditMode.Items.Add("SSTV")
        cbxEditMode.Items.Add("OTHER")
    End Sub

    Private Sub butEditCancel_Click(sender As Object, e As EventArgs) Handles butEditCancel.Click
        ' Only hides the panel; a frequency that tbxEditFreq_Leave already wrote into the row
        ' stays in the list.
        grpEdit.Visible = False
    End Sub

    Private Sub butEditSave_Click(sender As Object, e As EventArgs) Handles butEditSave.Click
        ' DelOldLogSwl runs before the writer opens, and the writer appends, so the lines are
        ' added after whatever the file still holds when that call returns.
        DelOldLogSwl(sender, e)
        Dim saveFD As New SaveFileDialog
        saveFD.InitialDirectory = strSWLlogPath
        saveFD.Filter = "Text files (*.txt)|*.txt"
        saveFD.FileName = strSWLfilename
        Try
            ' The dialog is never displayed, so fName is simply strSWLfilename as assigned above.
            Dim fName As String = saveFD.FileName
            ' The True argument opens the file in append mode and creates it if it does not exist.
            Using file As New System.IO.StreamWriter(fName, True)
            For Each it As ListViewItem In lvLogswl.Items
                ' Each row is written as 17 tab-separated fields, the item text plus sub-items 1
                ' to 16; a row with fewer sub-items throws here, and the Catch shows the message
                ' while any lines already written stay in the file.
                file.WriteLine(it.Text & vbTab & it.SubItems(1).Text & vbTab & it.SubItems(2).Text &
                        vbTab & it.SubItems(3).Text & vbTab & it.SubItems(4).Text & vbTab &
                        it.SubItems(5).Text & vbTab & it.SubItems(6).Text & vbTab & it.SubItems(7).Text &
                        vbTab & it.SubItems(8).Text & vbTab & it.SubItems(9).Text & vbTab &
                        it.SubItems(10).Text & vbTab & it.SubItems(11).Text & vbTab & it.SubItems(12).Text &
                        vbTab & it.SubItems(13).Text & vbTab & it.SubItems(14).Text & vbTab &
                        it.SubItems(15).Text & vbTab & it.SubItems(16).Text)
            Next
            file.Close()
            End Using
            lvLogswl.EnsureVisible(lvLogswl.Items.Count - 1)
            MsgBox("Log Successfully Saved", MsgBoxStyle.OkOnly, "Success")
        Catch ex As Exception
            ' The save button stays as the log's rewrite left it: on if that failed.
            MessageBox.Show(ex.Message, "Info")
        End Try
        ' These two lines run whether or not the write succeeded.
        blnSWLpast = True  'only do this once / initial start
        grpEdit.Visible = False
    End Sub

    Private Sub tbxEditFreq_Click(sender As Object, e As EventArgs) Handles tbxEditFreq.Click
        ' Keeps the current value in oldFreq before emptying the box, so the Leave handler can
        ' restore it if nothing is typed.
        oldFreq = tbxEditFreq.Text
        tbxEditFreq.Text = ""
    End Sub

    Private Sub tbxEditFreq_Leave(sender As Object, e As EventArgs) Handles tbxEditFreq.Leave
        ' Leaving after a click without typing puts back the frequency the click cleared.
        If tbxEditFreq.Text = "" Then tbxEditFreq.Text = oldFreq
        swlFreq = tbxEditFreq.Text
        ' Writes the box straight into the focused entry's frequency column.
        lvLogswl.Items.Item(lvLogswl.FocusedItem.Index).SubItems(0).Text = swlFreq
        ' A frequency that is not already in the entry frequency list is passed to EditAddFreq.
        If Not cbxFreq.Items.Contains(swlFreq) Then EditAddFreq()
    End Sub

    Private Sub tbxEditFreq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbxEditFreq.KeyPress
        ' Digits and control keys such as Backspace are always let through, and a single "." is
        ' allowed while the text has none: typing "7250" then "." gives "7250.", and a second "."
        ' is blocked.
        If tbxEditFreq.Text.Contains(".") Then
            If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False Then
                e.Handled = True
            End If
        Else
            If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False And e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If
    End Sub
End Class
