' Handles time-pattern entry and date-range selection on the main window. Hour and minute boxes
' are masked control arrays with five rows, index 0 to 4. When a box is full, TextChanged resets
' an out-of-range value to "00" and moves focus through HourOn, MinOn, HourOff and MinOff, then
' enables and enters the next row. Leave flags a half-filled box in yellow and keeps focus on it.
' Go1Cbt_Click turns the day choice, two date pickers and the year list into 1s in
' selectionAllocations, and the shared arrowKeyPressed flag stops the automatic focus moves.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.Forms

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds "hour:minute" strings for five periods (i = 0 to 4) and eight columns (0 to 7), e.g.
    ''' "07" and "30" give "07:30" (into hourOnMinOn/hourOffMinOff, mainWindow.NewAndFields.vb).
    ''' </summary>
    Sub GetTimesFromSp()
        ' Any exception is passed to Recordbug and not raised, so rows joined before the failure
        ' keep their new strings. The parts are joined as they stand with no padding, so "7" and
        ' "5" give "7:5".
        Try
            Dim i As Short
            For i = 0 To 4
                hourOnMinOn(i, 0) = hourOn(i, 0) & ":" & minOn(i, 0)
                hourOffMinOff(i, 0) = hourOff(i, 0) & ":" & minOff(i, 0)

                hourOnMinOn(i, 1) = hourOn(i, 1) & ":" & minOn(i, 1)
                hourOffMinOff(i, 1) = hourOff(i, 1) & ":" & minOff(i, 1)

                hourOnMinOn(i, 2) = hourOn(i, 2) & ":" & minOn(i, 2)
                hourOffMinOff(i, 2) = hourOff(i, 2) & ":" & minOff(i, 2)

                hourOnMinOn(i, 3) = hourOn(i, 3) & ":" & minOn(i, 3)
                hourOffMinOff(i, 3) = hourOff(i, 3) & ":" & minOff(i, 3)

                hourOnMinOn(i, 4) = hourOn(i, 4) & ":" & minOn(i, 4)
                hourOffMinOff(i, 4) = hourOff(i, 4) & ":" & minOff(i, 4)

                hourOnMinOn(i, 5) = hourOn(i, 5) & ":" & minOn(i, 5)
                hourOffMinOff(i, 5) = hourOff(i, 5) & ":" & minOff(i, 5)

                hourOnMinOn(i, 6) = hourOn(i, 6) & ":" & minOn(i, 6)
                hourOffMinOff(i, 6) = hourOff(i, 6) & ":" & minOff(i, 6)

                hourOnMinOn(i, 7) = hourOn(i, 7) & ":" & minOn(i, 7)
                hourOffMinOff(i, 7) = hourOff(i, 7) & ":" & minOff(i, 7)

            Next
        Catch ex As Exception
            Recordbug("GetTimes From SP", ex.Message)
        End Try
	End Sub

    Private Sub Go1Cbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Go1Cbt.Click
        Try
            Dim i As Integer
            Dim flagDayWeDontHave As Boolean
            Dim useWeekends, useWeekdays As Boolean
            Dim fromdate As Date
            Dim toDate As Date
            Dim weekEndSelected As Boolean
            Dim chooseDay1 As String
            Dim yearSelected As String
            Dim tester As Date
            ' Of the three flags below, only the one that matches the combo text is set; the other
            ' two keep their default False.
            flagDayWeDontHave = False

            'Day selection

            chooseDay1 = If(DaySelectionCbo.SelectedIndex >= 0, VB6.GetItemString(DaySelectionCbo, DaySelectionCbo.SelectedIndex), "") 'day selected in combo box
            ' The general choices are matched without regard to case. Each sets one flag that is
            ' passed to dateSelected in the order shown, while the single-day names below must
            ' match exactly.
            If UCase(chooseDay1) = "DAYS" Then useWeekdays = True
            If UCase(chooseDay1) = "WEEK DAYS" Then useWeekends = True
            If UCase(chooseDay1) = "WEEKENDS" Then weekEndSelected = True

            ' Plural day names become the three-letter form that VB6.Format(date, "ddd") returns,
            ' e.g. "Mondays" gives "Mon". The match therefore works only where the current
            ' culture's short day names are the English ones.
            If chooseDay1 = "Mondays" Then chooseDay1 = "Mon"
            If chooseDay1 = "Tuesdays" Then chooseDay1 = "Tue"
            If chooseDay1 = "Wednesdays" Then chooseDay1 = "Wed"
            If chooseDay1 = "Thursdays" Then chooseDay1 = "Thu"
            If chooseDay1 = "Fridays" Then chooseDay1 = "Fri"
            If chooseDay1 = "Saturdays" Then chooseDay1 = "Sat"
            If chooseDay1 = "Sundays" Then chooseDay1 = "Sun"

            yearSelected = Trim(VB6.GetItemString(YearCbo, YearCbo.SelectedIndex))


            ' With Option Strict Off, the picker text is converted to Date using the current
            ' culture. Text that cannot be converted raises an error, which the Catch below
            ' reports as SP1007.
            fromdate = DateTimePicker1.Text
            toDate = DateTimePicker2.Text
            'Check whether day has been selected - may need to loosen up this condtion - i.e. that if no day selected everything should be processed
            If DaySelectionCbo.Text = "" Then
                MessageBox.Show("Please select day", "EvmeDor GSM-(Error SP1004)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Equal dates pass this check, so a range of one day is allowed.
            If toDate < fromdate Then
                MessageBox.Show("The second date must be later than the first", "EvmeDor GSM-(Error SP1005)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The bounds are strings built from the first and last year items and are converted to
            ' dates for the comparison. For example, items 2020 to 2023 give an allowed range of 1
            ' Jan 2020 to 31 Dec 2023.
            If fromdate < "1 Jan " & VB6.GetItemString(YearCbo, 0) Or fromdate > "31 Dec " & VB6.GetItemString(YearCbo, YearCbo.Items.Count - 1) Then
                MessageBox.Show("This date selection is not within the available range", "EvmeDor GSM-(Error SP1006)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If toDate < "1 Jan " & VB6.GetItemString(YearCbo, 0) Or toDate > "31 Dec " & VB6.GetItemString(YearCbo, YearCbo.Items.Count - 1) Then
                MessageBox.Show("This date selection is not within the available range", "EvmeDor GSM-(Error SP1006)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The first four year items are always processed, whatever year is selected. The third
            ' index of selectionAllocations is the item's position in YearCbo, the second is the
            ' month number (Jan = 1 to Dec = 12), and the first is the day minus one.
            For yearCounter As Short = 0 To 3
                yearSelected = Trim(VB6.GetItemString(YearCbo, yearCounter)) 'year selected in combo box
                ' This loop covers the months with 31 days. Str adds a leading space for positive
                ' numbers, so i = 0 builds " 1 Jan 2021", which CDate still accepts.
                For i = 0 To 30
                    tester = CDate(Str(i + 1) & " " & "Jan" & " " & yearSelected)
                    ' A date is marked only if it lies inside the inclusive picker range and
                    ' either matches the single day name or is accepted by dateSelected. Cells are
                    ' only ever set to 1 here and never cleared, so marks from earlier clicks
                    ' remain.
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 1, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Mar" & " " & yearSelected)
                    ' Debug.Print writes output only in debug builds. The call to dateSelected
                    ' here does not affect the selection.
                    Debug.Print(dateSelected(tester, useWeekdays, useWeekends, weekEndSelected))
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 3, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "May" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 5, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Jul" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 7, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Aug" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 8, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Oct" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 10, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Dec" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 12, yearCounter) = 1
                Next
                ' This loop covers the months with 30 days: April, June, September and November,
                ' using day indexes 0 to 29.
                For i = 0 To 29
                    tester = CDate(Str(i + 1) & " " & "Apr" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 4, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Jun" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 6, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Sep" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 9, yearCounter) = 1
                    tester = CDate(Str(i + 1) & " " & "Nov" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 11, yearCounter) = 1
                Next
                ' February is done separately. Days 1 to 28 go to indexes 0 to 27 of month 2.
                For i = 0 To 27
                    tester = CDate(Str(i + 1) & " " & "Feb" & " " & yearSelected)
                    If (tester >= fromdate And tester <= toDate) And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(i, 2, yearCounter) = 1
                Next
                'Feb 29
                If Val(yearSelected) Mod 4 = 0 Then 'This will fail somewhere
                    ' Index 28 of month 2 is tested only when the year's value divides by 4, e.g.
                    ' 2024 but not 2023.
                    tester = CDate("29 Feb" & yearSelected)
                    If tester >= fromdate And tester <= toDate And (VB6.Format(CDate(tester), "ddd") = chooseDay1 Or dateSelected(tester, useWeekdays, useWeekends, weekEndSelected) = True) Then selectionAllocations(28, 2, yearCounter) = 1
                End If
            Next
            fillInSelections() 'fills in the last day in the month selected as there may be days missing really depends on the decision as to whether to keep a standarr calendar if so delete this but check out other areas that may violate this - e.g. deleting from 31 but inserting 28 leaves the 29,30 and 31 to be deleted.
        Catch ex As Exception
            ' Every error in the handler ends here, including dates that cannot be parsed. Cells
            ' marked before the error keep their value.
            MsgBox("There is an error with your dates", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1007)")
            Recordbug("SP1007", ex.Message)
        End Try
	End Sub

	Private Sub Help2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help2.Click
		' The status bar text is set before the modal help dialog opens. ShowDialog then blocks
		' this form until the dialog closes.
		frmMDIParent.ToolStripStatusLbl.Text = "Help Instructions"
        ' The argument selects which help frame is shown first. Index 0 is the first frame.
        Instruction.setFrameVisible(0) 'open help at first frame

		Instruction.ShowDialog()
	End Sub

    Private Sub Help3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help3.Click
        frmMDIParent.ToolStripStatusLbl.Text = "Help Instructions"
        ' Index 2 opens the help at the Bypass frame, as the note says.
        Instruction.setFrameVisible(2) 'open help at Bypass frame

        Instruction.ShowDialog()
    End Sub

	Private Sub HScroll1_Change(ByVal newScrollValue As Integer)
		' The scroll value is in twips and is converted to pixels. It is negated, so a larger
		' scroll value moves pbInner further left and shows more of its right-hand side.
		pbInner.Left = VB6.TwipsToPixelsX(- newScrollValue)
	End Sub

	Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Runs the Timer2 tick code straight away, as if the timer had fired, with Timer2 as the
		' sender.
		Timer2_Tick(Timer2, New System.EventArgs())
	End Sub


    Private Sub HourOn1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HourOn1.Leave
        ' GetIndex finds which row of the control array raised the event. All four box types use
        ' the same 0 to 4 row numbers.
        Dim index As Short = HourOn1.GetIndex(sender)
        'checks for full time entries
        If VB.Right(HourOn1(index).Text, 1) <> "_" And VB.Left(HourOn1(index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn1(index).BackColor = System.Drawing.Color.Yellow
            ' Putting focus back during Leave keeps the user in this box until the time is
            ' complete or cleared.
            HourOn1(index).Focus()
        ElseIf VB.Right(HourOn1(index).Text, 1) = "_" And VB.Left(HourOn1(index).Text, 1) <> "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn1(index).BackColor = System.Drawing.Color.Yellow
            HourOn1(index).Focus()
        Else
            HourOn1(index).BackColor = System.Drawing.Color.White
        End If
    End Sub

    Private Sub HourOn1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn1.TextChanged
        Dim index As Short = HourOn1.GetIndex(eventSender)

        ' The automatic reset and jump are skipped while arrowKeyPressed is set, so moving between
        ' boxes with the arrow keys does not move focus again.
        If arrowKeyPressed = True Then
            Exit Sub
        End If

        If HourOn1(index).MaskFull Then
            ' An hour over 23 becomes "00", e.g. "25". Setting Text raises TextChanged again, but
            ' "00" passes the check and focus simply moves again.
            If Val(HourOn1(index).Text) > 23 Then HourOn1(index).Text = "00"
            MinOn1(index).Focus()
        End If
    End Sub

	
	Private Sub MinOn1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinOn1.Leave
		Dim index As Short = MinOn1.GetIndex(sender)
        'checks for full time entries
        If VB.Right(MinOn1(index).Text, 1) <> "_" And VB.Left(MinOn1(index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn1(index).BackColor = System.Drawing.Color.Yellow
            MinOn1(index).Focus()
        ElseIf VB.Right(MinOn1(index).Text, 1) = "_" And VB.Left(MinOn1(index).Text, 1) <> "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn1(index).BackColor = System.Drawing.Color.Yellow
            MinOn1(index).Focus()
        Else
            MinOn1(index).BackColor = System.Drawing.Color.White
        End If
	End Sub

	Private Sub MinOn1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn1.TextChanged
		Dim index As Short = MinOn1.GetIndex(eventSender)

        If arrowKeyPressed = True Then
            Exit Sub
        End If

        If MinOn1(index).MaskFull Then
            ' Minutes over 59 become "00", and focus then moves on to the off-hour box in the same
            ' row.
            If Val(MinOn1(index).Text) > 59 Then MinOn1(index).Text = "00"
            HourOff1(index).Focus()
        End If

    End Sub

	
	Private Sub HourOff1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HourOff1.Leave
		Dim index As Short = HourOff1.GetIndex(sender)
        'checks for full time entries
        If VB.Right(HourOff1(index).Text, 1) <> "_" And VB.Left(HourOff1(index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff1(index).BackColor = System.Drawing.Color.Yellow
            HourOff1(index).Focus()
        ElseIf VB.Right(HourOff1(index).Text, 1) = "_" And VB.Left(HourOff1(index).Text, 1) <> "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff1(index).BackColor = System.Drawing.Color.Yellow
            HourOff1(index).Focus()
        Else
            HourOff1(index).BackColor = System.Drawing.Color.White
        End If
	End Sub

    Private Sub HourOff1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff1.TextChanged
        Dim index As Short = HourOff1.GetIndex(eventSender)

        If arrowKeyPressed = True Then
            Exit Sub
        End If

        If HourOff1(index).MaskFull Then
            ' An hour over 23 becomes "00", and focus then moves on to the off-minute box in the
            ' same row.
            If Val(HourOff1(index).Text) > 23 Then HourOff1(index).Text = "00"
            MinOff1(index).Focus()
        End If
    End Sub
	
	Private Sub MinOff1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinOff1.Leave
		Dim index As Short = MinOff1.GetIndex(sender)
        'checks for full time entries
        If VB.Right(MinOff1(index).Text, 1) <> "_" And VB.Left(MinOff1(index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff1(index).BackColor = System.Drawing.Color.Yellow
            MinOff1(index).Focus()
        ElseIf VB.Right(MinOff1(index).Text, 1) = "_" And VB.Left(MinOff1(index).Text, 1) <> "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff1(index).BackColor = System.Drawing.Color.Yellow
            MinOff1(index).Focus()
        ElseIf MinOff1(0).MaskFull = True Then
            PatternLabelTxt(1).Enabled = True
            MinOff1(index).BackColor = System.Drawing.Color.White
        Else
            MinOff1(index).BackColor = System.Drawing.Color.White
        End If
	End Sub

    Private Sub MinOff1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff1.TextChanged


        Dim index As Short = MinOff1.GetIndex(eventSender)

#If DEBUG Then
        ' This block is compiled only in debug builds. There, arrow-key movement still enables the
        ' next row, the label and Done, then returns before the focus jump. For row 4 it falls
        ' through to the code below.
        If arrowKeyPressed = True Then
            If index < 4 Then
                HourOn1(index + 1).Enabled = True
                HourOff1(index + 1).Enabled = True
                MinOn1(index + 1).Enabled = True
                MinOff1(index + 1).Enabled = True

                PatternLabelTxt(1).Enabled = True
                Done.Enabled = True
                Exit Sub
            End If
        End If

#End If

        ' A full off-minute completes its row. Values over 59 are reset to "00", and the next
        ' row's four boxes are enabled and the first of them is focused.
        If MinOff1(index).MaskFull Then
            MinOff1(index).BackColor = System.Drawing.Color.White
            If Val(MinOff1(index).Text) > 59 Then MinOff1(index).Text = "00"

            If index < 4 Then
                HourOn1(index + 1).Enabled = True
                HourOff1(index + 1).Enabled = True
                MinOn1(index + 1).Enabled = True
                MinOff1(index + 1).Enabled = True
                HourOn1(index + 1).Focus()

                ' Done is enabled as soon as any row from 0 to 3 is complete.
                Done.Enabled = True
            Else
                ' Row 4 has no next row, so focus moves to PatternLabelTxt(1) instead.
                PatternLabelTxt(1).Focus()
            End If

        End If

    End Sub

End Class
