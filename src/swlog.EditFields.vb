' This partial form class writes edits from the edit controls back into the focused row of
' lvLogswl and steps focus through a fixed chain: station, city, country, band, mode, the five
' SINPO boxes, then butEditSave. The three text boxes share one pattern: Click saves the current
' text in an old* field and empties the box, then Enter or Leave either puts that saved text back
' when the box is empty or copies the new text into a swl* field and a row subitem. The combo
' boxes write to the row on SelectedIndexChanged, and their Enter handlers only move focus.
' EditAddFreq appends a frequency and rebuilds the digit-grouped frequency lists. Every row write
' indexes through lvLogswl.FocusedItem, so a row must have focus.
Partial Public Class swlog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the typed frequency to cbxFreqAll, then sorts every entry into a bucket by the digit
    ''' count before any dot, and rebuilds cbxFreq as the 2-, 3-, 4- and then 5-digit buckets in
    ''' that order. Within a bucket, entries keep their cbxFreqAll order. Nothing checks for
    ''' duplicates, so adding the same text twice lists it twice.
    ''' </summary>
    Private Sub EditAddFreq()
        cbxFreqAll.Items.Add(tbxEditFreq.Text)
        ' The buckets are refilled from the whole of cbxFreqAll on each call. Without these
        ' clears, entries from earlier calls would appear again.
        cbxFreq2dig.Items.Clear()
        cbxFreq3dig.Items.Clear()
        cbxFreq4dig.Items.Clear()
        cbxFreq5dig.Items.Clear()
        For i = 0 To cbxFreqAll.Items.Count - 1
            ' Only the text before the first dot is counted. For example, "7325.5" splits to
            ' "7325", which has 4 digits, and "15.5" gives "15", which has 2.
            If cbxFreqAll.Items(i).Contains(".") Then
                strNumber = cbxFreqAll.Items(i)
                arrNumber = strNumber.Split("."c)
                truncNumber = arrNumber(0)
                intDigCount = Len(truncNumber)
            Else
                ' With no dot the whole text length counts, so "9410" gives 4.
                intDigCount = Len(cbxFreqAll.Items(i))
            End If
            If intDigCount = 2 Then
                cbxFreq2dig.Items.Add(cbxFreqAll.Items(i))
            ElseIf intDigCount = 3 Then
                cbxFreq3dig.Items.Add(cbxFreqAll.Items(i))
            ElseIf intDigCount = 4 Then
                cbxFreq4dig.Items.Add(cbxFreqAll.Items(i))
            Else
                ' Every count other than 2, 3 or 4 lands here, including 1 and 6 or more, so "1"
                ' and "123456" both go to the 5-digit bucket.
                cbxFreq5dig.Items.Add(cbxFreqAll.Items(i))
            End If
        Next
        ' cbxFreq is rebuilt from scratch so its order always follows the bucket order: shorter
        ' integer parts first.
        cbxFreq.Items.Clear()
        For i = 0 To cbxFreq2dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq2dig.Items(i))
        Next
        For i = 0 To cbxFreq3dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq3dig.Items(i))
        Next
        For i = 0 To cbxFreq4dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq4dig.Items(i))
        Next
        For i = 0 To cbxFreq5dig.Items.Count - 1
            cbxFreq.Items.Add(cbxFreq5dig.Items(i))
        Next
    End Sub

    ''' <summary>
    ''' The old text is saved before the box is cleared, so Enter or Leave on an empty box can put
    ''' it back.
    ''' </summary>
    Private Sub tbxEditStation_Click(sender As Object, e As EventArgs) Handles tbxEditStation.Click
        oldStation = tbxEditStation.Text
        tbxEditStation.Text = ""
    End Sub

    ''' <summary>
    ''' Enter on an empty box restores the saved station and leaves focus here. Non-empty text is
    ''' written to subitem 1 and focus moves to city.
    ''' </summary>
    Private Sub tbxEditStation_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxEditStation.KeyDown
        If e.KeyCode = Keys.Enter Then
            If tbxEditStation.Text = "" Then
                tbxEditStation.Text = oldStation
                swlStation = oldStation
            Else
                swlStation = tbxEditStation.Text
                lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(1).Text = swlStation
                tbxEditCity.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leave writes only when the text differs from the saved value and does not move focus. After
    ''' Enter has written, Leave writes the same value again.
    ''' </summary>
    Private Sub tbxEditStation_Leave(sender As Object, e As EventArgs) Handles tbxEditStation.Leave
        If tbxEditStation.Text = "" Then
            tbxEditStation.Text = oldStation
        End If
        If tbxEditStation.Text <> oldStation Then
            swlStation = tbxEditStation.Text
            lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(1).Text = swlStation
        End If
    End Sub

    ''' <summary>
    ''' Same save-and-clear step as station, for the city field.
    ''' </summary>
    Private Sub tbxEditCity_Click(sender As Object, e As EventArgs) Handles tbxEditCity.Click
        oldCity = tbxEditCity.Text
        tbxEditCity.Text = ""
    End Sub

    ''' <summary>
    ''' Enter on city writes subitem 2 and moves focus to country. An empty box gets the saved city
    ''' back.
    ''' </summary>
    Private Sub tbxEditCity_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxEditCity.KeyDown
        If e.KeyCode = Keys.Enter Then
            If tbxEditCity.Text = "" Then
                tbxEditCity.Text = oldCity
                swlCity = oldCity
            Else
                swlCity = tbxEditCity.Text
                lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(2).Text = swlCity
                tbxEditCountry.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leave writes subitem 2 only if the city changed.
    ''' </summary>
    Private Sub tbxEditCity_Leave(sender As Object, e As EventArgs) Handles tbxEditCity.Leave
        If tbxEditCity.Text = "" Then
            tbxEditCity.Text = oldCity
        End If
        If tbxEditCity.Text <> oldCity Then
            swlCity = tbxEditCity.Text
            lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(2).Text = swlCity
        End If
    End Sub

    Private Sub tbxEditCountry_Click(sender As Object, e As EventArgs) Handles tbxEditCountry.Click
        oldCountry = tbxEditCountry.Text
        tbxEditCountry.Text = ""
    End Sub

    ''' <summary>
    ''' Enter on country writes subitem 3 and moves focus to the band combo.
    ''' </summary>
    Private Sub tbxEditCountry_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxEditCountry.KeyDown
        If e.KeyCode = Keys.Enter Then
            If tbxEditCountry.Text = "" Then
                tbxEditCountry.Text = oldCountry
                swlCountry = oldCountry
            Else
                swlCountry = tbxEditCountry.Text
                lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(3).Text = swlCountry
                cbxEditBand.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leave on country writes a changed value to the row, as Enter does, and moves to band.
    ''' </summary>
    Private Sub tbxEditCountry_Leave(sender As Object, e As EventArgs) Handles tbxEditCountry.Leave
        If tbxEditCountry.Text = "" Then
            tbxEditCountry.Text = oldCountry
        End If
        ' An unchanged or restored value leaves focus wherever the user sent it. Only a changed
        ' value redirects focus to band.
        If tbxEditCountry.Text <> oldCountry Then
            swlCountry = tbxEditCountry.Text
            lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(3).Text = swlCountry
            cbxEditBand.Select()
        End If
    End Sub

    ''' <summary>
    ''' SelectedText is the highlighted part of the combo's edit text, not the selected item.
    ''' </summary>
    Private Sub cbxEditBand_Click(sender As Object, e As EventArgs) Handles cbxEditBand.Click
        oldBand = cbxEditBand.SelectedText
    End Sub

    ''' <summary>
    ''' Enter only moves focus. The row is updated by SelectedIndexChanged.
    ''' </summary>
    Private Sub cbxEditBand_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditBand.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditMode.Select()
        End If
    End Sub

    ''' <summary>
    ''' Fires on every index change, including ones set from code, and writes subitem 4 each time.
    ''' </summary>
    Private Sub cbxEditBand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditBand.SelectedIndexChanged
        swlBand = cbxEditBand.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(4).Text = swlBand
    End Sub

    Private Sub cbxEditMode_Click(sender As Object, e As EventArgs) Handles cbxEditMode.Click
        oldMode = cbxEditMode.SelectedText
    End Sub

    ''' <summary>
    ''' Enter on mode moves focus to the first SINPO box.
    ''' </summary>
    Private Sub cbxEditMode_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditMode.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditS.Select()
        End If
    End Sub

    ''' <summary>
    ''' Mode goes to subitem 5.
    ''' </summary>
    Private Sub cbxEditMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditMode.SelectedIndexChanged
        swlMode = cbxEditMode.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(5).Text = swlMode
    End Sub

    Private Sub cbxEditS_Click(sender As Object, e As EventArgs) Handles cbxEditS.Click
        oldS = cbxEditS.SelectedText
    End Sub

    Private Sub cbxEditS_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditS.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditI.Select()
        End If
    End Sub

    ''' <summary>
    ''' The five SINPO boxes are joined into one code in subitem 6. For example, S=3, I=4, N=4, P=3,
    ''' O=3 gives "34433". An empty box adds nothing, so the code gets shorter.
    ''' </summary>
    Private Sub cbxEditS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditS.SelectedIndexChanged
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(6).Text = swlSinpo
    End Sub

    Private Sub cbxEditI_Click(sender As Object, e As EventArgs) Handles cbxEditI.Click
        oldI = cbxEditI.SelectedText
    End Sub

    Private Sub cbxEditI_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditI.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditN.Select()
        End If
    End Sub

    ''' <summary>
    ''' Each SINPO box rebuilds the whole code from all five boxes, so changing one digit rewrites
    ''' the full value.
    ''' </summary>
    Private Sub cbxEditI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditI.SelectedIndexChanged
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(6).Text = swlSinpo
    End Sub

    Private Sub cbxEditN_Click(sender As Object, e As EventArgs) Handles cbxEditN.Click
        oldN = cbxEditN.SelectedText
    End Sub

    Private Sub cbxEditN_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditN.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditP.Select()
        End If
    End Sub

    Private Sub cbxEditN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditN.SelectedIndexChanged
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(6).Text = swlSinpo
    End Sub

    Private Sub cbxEditP_Click(sender As Object, e As EventArgs) Handles cbxEditP.Click
        oldP = cbxEditP.SelectedText
    End Sub

    Private Sub cbxEditP_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditP.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbxEditO.Select()
        End If
    End Sub

    Private Sub cbxEditP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditP.SelectedIndexChanged
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(6).Text = swlSinpo
    End Sub

    Private Sub cbxEditO_Click(sender As Object, e As EventArgs) Handles cbxEditO.Click
        oldO = cbxEditO.SelectedText
    End Sub

    ''' <summary>
    ''' O is the end of the chain: Enter moves focus to the save button.
    ''' </summary>
    Private Sub cbxEditO_KeyDown(sender As Object, e As KeyEventArgs) Handles cbxEditO.KeyDown
        If e.KeyCode = Keys.Enter Then
            butEditSave.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same full rebuild of subitem 6 as the other four SINPO boxes.
    ''' </summary>
    Private Sub cbxEditO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEditO.SelectedIndexChanged
        swlSinpo = cbxEditS.Text & cbxEditI.Text & cbxEditN.Text & cbxEditP.Text & cbxEditO.Text
        lvLogswl.Items(lvLogswl.FocusedItem.Index).SubItems(6).Text = swlSinpo
    End Sub

End Class
