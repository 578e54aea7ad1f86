' Turns mouse gestures on the September-to-December label arrays into a rubber-band selection
' rectangle, and fills a 16-slot file table from device data. Each label handler converts the
' pointer to twips, adds the label's own offset so every label reports in its parent's
' coordinates, and passes the point to startRubberBand, continueRubberBand or EndRubberBand. Those
' three share isDrag, startX/startY and endX/endY, size selectLabel(1) as the visible band, and
' hand off to selectElements on release. Separately, Timer2 cuts fileResults into 20-character
' "FN" records, and displayFileResults decodes each one into the TimeLbl/FileLbl slot it names.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region
	
#Region "Rubber band drawing procedures"
	Private Sub SepLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SepLbl.MouseDown
		' Integer division maps the .NET flag values to small VB6-style codes: MouseButtons.Left
		' (&H100000) gives 1 and Right (&H200000) gives 2, while Keys.Shift (&H10000) gives 1 and
		' Control (&H20000) gives 2.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = SepLbl.GetIndex(eventSender)
		
		' e.X and e.Y are relative to the clicked label, so adding the label's Left/Top puts
		' press, move and release points in one shared coordinate space, whichever month label
		' they land on.
		X = X + VB6.PixelsToTwipsX(SepLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(SepLbl(Index).Top)
		' The press point is kept so the matching MouseUp can tell a plain click from a drag.
		clickX = X
		clickY = Y
		startRubberBand(X, Y)
	End Sub
	
	''' <summary>
	''' The hand cursor plus a single-line border act as a hover highlight; MouseLeave puts back the
	''' Fixed3D border.
	''' </summary>
	Private Sub SepLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SepLbl.MouseHover
		Dim Index As Short = SepLbl.GetIndex(sender)
		SepLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		SepLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	Private Sub SepLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SepLbl.MouseLeave
		Dim Index As Short = SepLbl.GetIndex(sender)
		SepLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	Private Sub SepLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SepLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = SepLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(SepLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(SepLbl(Index).Top)
		continueRubberBand(X, Y)
	End Sub
	
	Private Sub SepLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SepLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = SepLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(SepLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(SepLbl(Index).Top)
		' A release at exactly the press point counts as a click. isDrag is cleared here, so
		' EndRubberBand and selectElements never run for it and the band stays where the last move
		' left it.
		If (X = clickX) And (Y = clickY) Then
			isDrag = False
			Exit Sub
		End If
		EndRubberBand(X, Y)
	End Sub
	
	Private Sub OctLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles OctLbl.DragDrop
		
	End Sub
	
	Private Sub OctLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles OctLbl.DragEnter
		
	End Sub
	
	Private Sub OctLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OctLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = OctLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(OctLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(OctLbl(Index).Top)
		clickX = X
		clickY = Y
		startRubberBand(X, Y)
	End Sub
	
	Private Sub OctLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles OctLbl.MouseHover
		Dim Index As Short = OctLbl.GetIndex(sender)
		OctLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		OctLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	Private Sub OctLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OctLbl.MouseLeave
		Dim Index As Short = OctLbl.GetIndex(sender)
		OctLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	Private Sub OctLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OctLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = OctLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(OctLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(OctLbl(Index).Top)
		continueRubberBand(X, Y)
	End Sub
	
	Private Sub OctLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OctLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = OctLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(OctLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(OctLbl(Index).Top)
		If (X = clickX) And (Y = clickY) Then
			isDrag = False
			Exit Sub
		End If
		EndRubberBand(X, Y)
	End Sub
	
	Private Sub NovLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NovLbl.DragDrop
		
	End Sub
	
	Private Sub NovLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NovLbl.DragEnter
		
	End Sub
	
	Private Sub NovLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles NovLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = NovLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(NovLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(NovLbl(Index).Top)
		clickX = X
		clickY = Y
		startRubberBand(X, Y)
	End Sub
	
	Private Sub NovLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles NovLbl.MouseHover
		Dim Index As Short = NovLbl.GetIndex(sender)
		NovLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		NovLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	Private Sub NovLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NovLbl.MouseLeave
		Dim Index As Short = NovLbl.GetIndex(sender)
		NovLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	Private Sub NovLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles NovLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = NovLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(NovLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(NovLbl(Index).Top)
		continueRubberBand(X, Y)
	End Sub
	
	Private Sub NovLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles NovLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = NovLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(NovLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(NovLbl(Index).Top)
		If (X = clickX) And (Y = clickY) Then
			isDrag = False
			Exit Sub
		End If
		EndRubberBand(X, Y)
	End Sub
	
	Private Sub DecLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DecLbl.DragDrop
		
	End Sub
	
	Private Sub DecLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DecLbl.DragEnter
		
	End Sub
	
	Private Sub DecLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DecLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = DecLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(DecLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(DecLbl(Index).Top)
		clickX = X
		clickY = Y
		startRubberBand(X, Y)
	End Sub
	
	Private Sub DecLbl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecLbl.MouseHover
		Dim Index As Short = DecLbl.GetIndex(sender)
		DecLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		DecLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	Private Sub DecLbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecLbl.MouseLeave
		Dim Index As Short = DecLbl.GetIndex(sender)
		DecLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	Private Sub DecLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DecLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = DecLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(DecLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(DecLbl(Index).Top)
		continueRubberBand(X, Y)
	End Sub
	
	Private Sub DecLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DecLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = DecLbl.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(DecLbl(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(DecLbl(Index).Top)
		If (X = clickX) And (Y = clickY) Then
			isDrag = False
			Exit Sub
		End If
		EndRubberBand(X, Y)
	End Sub
#End Region
	
	''' <summary>
	''' selectedDrop runs before clearAllSelections, so it still sees the selection as it stood at
	''' the double-click; the clear button is enabled only after this.
	''' </summary>
	Private Sub pattern_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pattern.DoubleClick
		Dim Index As Short = pattern.GetIndex(sender)
		selectedDrop(Index)
		clearAllSelections()
		ClearAllocationCbt.Enabled = True
	End Sub
	
	Private Sub SSTab1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTab1.Click
		
	End Sub
	
	Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
		' The Static initialiser runs only on the first call, so PreviousTab survives between
		' events.
		Static PreviousTab As Short = SSTab1.SelectedIndex
		' Any tab change made by the user is undone at once: the visible tab always snaps back to
		' CurrentTab, so only code that changes CurrentTab can move between tabs.
		SSTab1.SelectedIndex = CurrentTab
		PreviousTab = SSTab1.SelectedIndex
	End Sub
	
	Private Sub SSTab1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.DoubleClick
		SSTab1.SelectedIndex = CurrentTab
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		' Only the digits 0-9 (codes 48-57) and backspace (8) get through. For example, 'a' (97)
		' is zeroed and marked Handled so it is never inserted, while '7' (55) passes unchanged.
		Dim ansciCode As Short = Asc(eventArgs.KeyChar)
		
		If (ansciCode < 48 Or ansciCode > 57) And ansciCode <> 8 Then
			ansciCode = 0
		End If
		eventArgs.KeyChar = Chr(ansciCode)
		If ansciCode = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' This is a one-shot timeout: the timer disables itself, so whoever starts it must enable it
	''' again. On expiry it sets only NoResponseFromDevice.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Timer1.Enabled = False
		NoResponseFromDevice = True
	End Sub
	
	''' <summary>
	''' Fires once after data has built up in fileResults. The table is reset to "Blank" first, so
	''' slots missing from this batch do not keep old entries.
	''' </summary>
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		Timer2.Enabled = False
		initialiseFileTable()
		Dim buff As String
		Dim loc As Short
		
		writetofile("received: " & fileResults)
		' Each record begins at "FN" and is 20 characters long; any text before the next "FN" is
		' skipped.
		Do While InStr(fileResults, "FN") > 0
			loc = InStr(fileResults, "FN")
			If loc > 0 Then
				' A record needs characters loc through loc+19. For example, with loc = 3 the
				' buffer must be at least 22 characters long. A short tail aborts the whole batch
				' and empties the buffer.
				If Len(fileResults) < loc + 19 Then
					MsgBox("Incomplete data transmission")
					fileResults = ""
					Exit Sub
				End If
				buff = Mid(fileResults, loc, 20)
				writetofile("File data: " & buff)
				Debug.Print(buff)
				displayFileResults(buff)
				' Keeps only what follows the record. For example, with length 45 and loc 3 the
				' record covers characters 3-22, and Right keeps 45 - 22 = 23 characters (23-45).
				fileResults = Strings.Right(fileResults, Len(fileResults) - (loc + 19))
				writetofile("Remaining file results: " & fileResults)
				Debug.Print(fileResults)
			End If
		Loop
		' Whatever text follows the last record, with no "FN" in it, is thrown away here.
		fileResults = ""
	End Sub
	
	Sub initialiseFileTable()
		Dim i As Short
		
		' The 16 slots (0-15) line up with itemNbr, which displayFileResults derives from record
		' slot numbers 1-16.
		For i = 0 To 15
			TimeLbl(i).Text = "Blank"
			FileLbl(i).Text = ""
		Next i
	End Sub
	
	''' <summary>
	''' Record layout as read here: character 3 is the slot number as a byte, characters 4-8 are
	''' five date bytes (minute, hour, day, month, year), and characters 9-20 are a 12-character
	''' name.
	''' </summary>
	Sub displayFileResults(ByRef st As String)
		Dim digit1 As Short
		Dim digit2 As Short
		Dim pos As Short
		Dim dys As String
		Dim dateData As String = ""
		
		Try
			Dim fname As String
			Dim hrs As String
			Dim itemNbr As Short
			Dim mins As String
			Dim mnth As String
			Dim fileSlot As Short
			Dim filename As String = Mid(st, 9, 12)
			Dim yr As String
			Dim cleanName As String
			
			writetofile("Filename: " & filename)
			fname = ""
			' Bytes of value 255 in the name area are shown as spaces.
			For pos = 9 To 20
				If Asc(Mid(st, pos, 1)) = 255 Then
					fname = fname & " "
				Else
					fname = fname & Mid(st, pos, 1)
				End If
			Next pos
			writetofile("Date data: " & dateData)
			' The slot byte is 1-based, so slot 1 fills row 0. A slot byte outside 1-16 makes the
			' label index invalid; the exception is swallowed by the empty Catch, and rows already
			' written keep their values.
			fileSlot = Asc(Mid(st, 3, 1))
			writetofile("File slot: " & fileSlot)
			itemNbr = fileSlot - 1
			writetofile("Item nbr (0-15): " & itemNbr)
			dateData = Mid(st, 4, 5)
			' Five bytes of 255 mark an unused slot, which is shown as "Empty" with no time
			' decoding.
			If dateData = Chr(255) & Chr(255) & Chr(255) & Chr(255) & Chr(255) Then
				dateData = ""
				TimeLbl(itemNbr).Text = "Empty"
			Else
				' Each date byte holds two decimal digits as high and low nibbles. For example,
				' byte &H45 splits into 4 and 5 to give minutes "45" (Str adds a leading space
				' before each digit).
				breakUpByte(Mid(dateData, 1, 1), digit1, digit2)
				mins = Str(digit1) & Str(digit2)
				writetofile("Mins: " & mins)
				breakUpByte(Mid(dateData, 2, 1), digit1, digit2)
				hrs = Str(digit1) & Str(digit2)
				writetofile("Hrs: " & hrs)
				breakUpByte(Mid(dateData, 3, 1), digit1, digit2)
				dys = Str(digit1) & Str(digit2)
				writetofile("Dys: " & dys)
				breakUpByte(Mid(dateData, 4, 1), digit1, digit2)
				mnth = Str(digit1) & Str(digit2)
				writetofile("Mnth: " & mnth)
				breakUpByte(Mid(dateData, 5, 1), digit1, digit2)
				yr = Str(digit1) & Str(digit2)
				writetofile("Yr: " & yr)
				TimeLbl(itemNbr).Text = dys & "/" & mnth & "/" & yr & " " & hrs & ":" & mins
				writetofile("Constructed time: " & dys & "/" & mnth & "/" & yr & "  " & hrs & ":" & mins)
			End If
			cleanName = ""
			For pos = 1 To Len(fname)
				If Mid(fname, pos, 1) = Chr(255) Then
					cleanName = cleanName & " "
				Else
					cleanName = cleanName & Mid(fname, pos, 1)
				End If
			Next pos
			' Reached for both empty and dated slots, so the name label is filled either way
			' unless an exception occurred earlier in the record.
			FileLbl(itemNbr).Text = cleanName
		Catch ex As Exception
		End Try
	End Sub
	
	''' <summary>
	''' Splits one character's code into its high nibble (first) and low nibble (secnd). Bits are
	''' peeled off from the lowest upward, each test checking whether the next bit is set in what
	''' remains.
	''' </summary>
	Sub breakUpByte(ByRef ns As String, ByRef first As Short, ByRef secnd As Short)
		Dim bit1 As Short
		Dim bit128 As Short
		Dim bit16 As Short
		Dim bit2 As Short
		Dim bit32 As Short
		Dim bit4 As Short
		Dim bit64 As Short
		Dim bit8 As Short
		Dim value As Short = Asc(ns)
		
		If value Mod 2 = 1 Then
			bit1 = 1
			value = value - 1
		End If
		If value Mod 4 = 2 Then
			bit2 = 2
			value = value - 2
		End If
		If value Mod 8 = 4 Then
			bit4 = 4
			value = value - 4
		End If
		If value Mod 16 = 8 Then
			bit8 = 8
			value = value - 8
		End If
		If value Mod 32 = 16 Then
			bit16 = 16
			value = value - 16
		End If
		If value Mod 64 = 32 Then
			bit32 = 32
			value = value - 32
		End If
		If value Mod 128 = 64 Then
			bit64 = 64
			value = value - 64
		End If
		' By this point every lower bit has been removed, so for codes 0-255 value is either 0 or
		' 128.
		If value = 128 Then
			bit128 = 128
		End If
		' Worked example: code 89 (&H59) sets bits 1, 8, 16 and 64, giving secnd = 9 and first =
		' 80 / 16 = 5.
		secnd = bit1 + bit2 + bit4 + bit8
		first = bit16 + bit32 + bit64 + bit128
		' first is always a multiple of 16, so the division is exact when stored back into the
		' Short.
		first = first / 16
	End Sub
	
	Private Sub VScroll1_Change(ByVal newScrollValue As Integer)
		' The scroll value is in twips. Moving pbInner up by that amount shows the part of it that
		' lies below the visible area.
		pbInner.Top = VB6.TwipsToPixelsY(-newScrollValue)
	End Sub
	
	Private Sub YearCbo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YearCbo.SelectedIndexChanged
		' Rebuilds the calendar from the selected year's text.
		setupCalendar(VB6.GetItemString(YearCbo, YearCbo.SelectedIndex))
	End Sub
	
	''' <summary>
	''' Begins a drag. The band collapses to the press point and is made visible at once, so the
	''' first MouseMove has a zero-size rectangle to grow from.
	''' </summary>
	Sub startRubberBand(ByRef x As Single, ByRef Y As Single)
		
		isDrag = True
		startX = x
		startY = Y
		endX = x
		endY = Y
		selectLabel(1).Visible = True
	End Sub
	
	Sub continueRubberBand(ByRef x As Single, ByRef Y As Single)
		
		Dim Width As Short
		Dim Height As Short

		' Moves made while no drag is active, such as a hover without a button press, are ignored.
		If isDrag Then
			' The size comes from the previous endX/endY, and endX/endY are updated only
			' afterwards, so the drawn band trails the pointer by one move event.
			Width = endX - startX
			Height = endY - startY
			' A negative extent means the pointer is left of or above the start point, so the band
			' is anchored at the end point instead. For example, start 1000 and end 400 give Left
			' = 400 and Width = 600.
			If Width < 0 Then
				selectLabel(1).Left = VB6.TwipsToPixelsX(endX)
				Width = -Width
			Else
				selectLabel(1).Left = VB6.TwipsToPixelsX(startX)
			End If
			If Height < 0 Then
				selectLabel(1).Top = VB6.TwipsToPixelsY(endY)
				Height = -Height
			Else
				selectLabel(1).Top = VB6.TwipsToPixelsY(startY)
			End If
			' The rectangle is held in twips and converted to pixels only when it is applied to
			' the label.
			selectLabel(1).Width = VB6.TwipsToPixelsX(Width)
			selectLabel(1).Height = VB6.TwipsToPixelsY(Height)
			endX = x
			endY = Y
		End If
	End Sub
	
	Sub EndRubberBand(ByRef x As Single, ByRef Y As Single)

		' Guards against a release with no drag active, for example after the click case in
		' MouseUp has already cleared isDrag.
		If Not isDrag Then
			Exit Sub
		End If

		isDrag = False
		
		' The band is hidden, shrunk to one twip and parked at -2000 twips, off the left edge, so
		' it cannot cover the labels before the next drag.
		selectLabel(1).Visible = False
		selectLabel(1).Width = VB6.TwipsToPixelsX(1)
		selectLabel(1).Height = VB6.TwipsToPixelsY(1)
		selectLabel(1).Left = VB6.TwipsToPixelsX(-2000)
		selectLabel(1).Top = 0
		
		' endX/endY take the release point before selectElements runs, so the selection uses the
		' final corner rather than the last MouseMove position.
		endX = x
		endY = Y
		
		selectElements()
	End Sub
	
	Sub clearSelectionTags()
		Dim ctrl As System.Windows.Forms.Control
		Dim i As Short
		
		' Me.Controls lists only the form's direct children; controls nested inside containers are
		' not visited here.
		For	Each ctrl In Me.Controls
			If ctrl.Tag Is "S" Then
				ctrl.Tag = ""
			End If
		Next ctrl
		' Fixes bug of losing pattern when rubber band selection takes place.
		i = YearCbo.SelectedIndex
		' The pattern allocation is applied again for the currently selected year index after the
		' tags are cleared.
		ApplyPatternAllocation(i)
		
	End Sub
	
	Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
		Dim eventType As System.Windows.Forms.ScrollEventType = eventArgs.Type

		' The new value is passed on only when the user lets go of the scroll bar, not on every
		' step while dragging the thumb.
		If eventType = System.Windows.Forms.ScrollEventType.EndScroll Then
			HScroll1_Change(eventArgs.NewValue)
		End If
	End Sub
	
	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		Dim eventType As System.Windows.Forms.ScrollEventType = eventArgs.Type

		' Same rule as the horizontal bar: pbInner moves once, at EndScroll.
		If eventType = System.Windows.Forms.ScrollEventType.EndScroll Then
			VScroll1_Change(eventArgs.NewValue)
		End If
	End Sub
End Class
