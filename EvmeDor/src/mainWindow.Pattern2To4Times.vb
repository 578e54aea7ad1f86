' Validates and steps through the masked time-entry boxes for patterns 2, 3 and 4. Each pattern is
' four indexed control arrays: on-hour, on-minute, off-hour and off-minute, one entry per row. The
' TextChanged handlers act once a box's mask is full: they reset an out-of-range value to 00 and
' move focus from on-hour to on-minute to off-hour to off-minute, then enable and focus the next
' row. The Leave handlers reject half-typed values with a message, a yellow highlight and refocus.
' The shared arrowKeyPressed flag suppresses this auto-advance, and the three patterns differ only
' in their arrays and their PatternLabelTxt index.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs when focus leaves an on-hour box. A value filled at only one end is refused and focus
	''' is pulled back; anything else is shown as accepted by restoring the white background.
	''' </summary>
	Private Sub HourOn2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn2.Leave
		' GetIndex maps the raising control to its row in the HourOn2 array, and every array
		' access below uses that row.
		Dim Index As Short = HourOn2.GetIndex(sender)
		' Not binds tighter than And but looser than =, so this reads (last char is not "_") And
		' (first char is "_"). For example, "_7" matches: the tens digit is blank but the units
		' digit is filled.
		If Not VB.Right(HourOn2(Index).Text, 1) = "_" And VB.Left(HourOn2(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn2(Index).BackColor = System.Drawing.Color.Yellow
			HourOn2(Index).Focus()
		ElseIf VB.Right(HourOn2(Index).Text, 1) = "_" And Not VB.Left(HourOn2(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn2(Index).BackColor = System.Drawing.Color.Yellow
			HourOn2(Index).Focus()
		Else 
			' Reached when both ends are underscores ("__", an untouched box) or neither is
			' ("07"), so an empty box is accepted on leave.
			HourOn2(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Auto-advance for the on-hour box: once both digits are present it clamps the hour and jumps
	''' to the same row's on-minute box.
	''' </summary>
	Private Sub HourOn2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn2.TextChanged
		Dim Index As Short = HourOn2.GetIndex(eventSender)
		' While arrow-key navigation is in progress, no clamping or focus change is done, so the
		' cursor is not pulled elsewhere.
		If arrowKeyPressed = True Then Exit Sub
		If HourOn2(Index).MaskFull = True Then
			' Val parses the digits, so "24" gives 24 and becomes "00", while "23" is kept.
			' Assigning Text raises TextChanged again; that nested call sees 00 as in range and
			' also moves focus on.
			If Val(HourOn2(Index).Text) > 23 Then
				HourOn2(Index).Text = "00"
			End If
			' Focus moves across the row only after the hour is complete.
			MinOn2(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Same one-end-filled check as the on-hour box, applied to the on-minute box of the same row.
	''' </summary>
	Private Sub MinOn2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn2.Leave
		Dim Index As Short = MinOn2.GetIndex(sender)
		If Not VB.Right(MinOn2(Index).Text, 1) = "_" And VB.Left(MinOn2(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn2(Index).BackColor = System.Drawing.Color.Yellow
			MinOn2(Index).Focus()
		ElseIf VB.Right(MinOn2(Index).Text, 1) = "_" And Not VB.Left(MinOn2(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn2(Index).BackColor = System.Drawing.Color.Yellow
			MinOn2(Index).Focus()
		Else 
			MinOn2(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Minutes use an upper bound of 59, so "60" through "99" are replaced by "00".
	''' </summary>
	Private Sub MinOn2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn2.TextChanged
		Dim Index As Short = MinOn2.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If MinOn2(Index).MaskFull = True Then
			If Val(MinOn2(Index).Text) > 59 Then
				MinOn2(Index).Text = "00"
			End If
			' After the on-minute, entry continues with the off-hour of the same row.
			HourOff2(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Leave validation for the off-hour box, with the same rule that both digits or neither must
	''' be filled.
	''' </summary>
	Private Sub HourOff2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff2.Leave
		Dim Index As Short = HourOff2.GetIndex(sender)
		If Not VB.Right(HourOff2(Index).Text, 1) = "_" And VB.Left(HourOff2(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff2(Index).BackColor = System.Drawing.Color.Yellow
			HourOff2(Index).Focus()
		ElseIf VB.Right(HourOff2(Index).Text, 1) = "_" And Not VB.Left(HourOff2(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff2(Index).BackColor = System.Drawing.Color.Yellow
			HourOff2(Index).Focus()
		Else 
			HourOff2(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Off-hour auto-advance: hours above 23 become 00, then focus moves to the off-minute box of
	''' the row.
	''' </summary>
	Private Sub HourOff2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff2.TextChanged
		Dim Index As Short = HourOff2.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If HourOff2(Index).MaskFull = True Then
			If Val(HourOff2(Index).Text) > 23 Then
				HourOff2(Index).Text = "00"
			End If
			MinOff2(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Leave handler for the off-minute box, the last box of a row. Besides the half-filled check,
	''' it can enable the pattern's label box.
	''' </summary>
	Private Sub MinOff2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff2.Leave
		Dim Index As Short = MinOff2.GetIndex(sender)
		
		If Not VB.Right(MinOff2(Index).Text, 1) = "_" And VB.Left(MinOff2(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff2(Index).BackColor = System.Drawing.Color.Yellow
			MinOff2(Index).Focus()
		ElseIf VB.Right(MinOff2(Index).Text, 1) = "_" And Not VB.Left(MinOff2(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff2(Index).BackColor = System.Drawing.Color.Yellow
			MinOff2(Index).Focus()
		Else 
			' Always tests row 0, not the row being left, so the label box is enabled once the
			' first row's off-minute is complete, whichever row is left. Both branches end with a
			' white background.
			If MinOff2(0).MaskFull = True Then
				PatternLabelTxt(2).Enabled = True
				MinOff2(Index).BackColor = System.Drawing.Color.White
			Else 
				MinOff2(Index).BackColor = System.Drawing.Color.White
			End If
		End If
	End Sub
	''' <summary>
	''' Completes a row. A full off-minute enables all four boxes of the next row and moves focus
	''' there, so rows open one at a time as they are filled.
	''' </summary>
	Private Sub MinOff2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff2.TextChanged
		Dim Index As Short = MinOff2.GetIndex(eventSender)
		' During arrow-key navigation, rows below index 4 just enable the next row and the label
		' box, without clamping or moving focus. At index 4 this block does nothing and execution
		' falls through to the mask-full check below.
		If arrowKeyPressed = True Then
			If Index < 4 Then
				HourOn2(Index + 1).Enabled = True
				HourOff2(Index + 1).Enabled = True
				MinOn2(Index + 1).Enabled = True
				MinOff2(Index + 1).Enabled = True
				PatternLabelTxt(2).Enabled = True
				Exit Sub
			End If
		End If
		If MinOff2(Index).MaskFull = True Then
			If Val(MinOff2(Index).Text) > 59 Then
				MinOff2(Index).Text = "00"
			End If
			' Index + 1 is only touched below 4, so row 4 never reaches for a row 5; from row 4,
			' focus goes to the pattern's label box instead.
			If Index < 4 Then
				HourOn2(Index + 1).Enabled = True
				HourOff2(Index + 1).Enabled = True
				MinOn2(Index + 1).Enabled = True
				MinOff2(Index + 1).Enabled = True
				HourOn2(Index + 1).Focus()
			Else 
				' Leaves the time grid for pattern 2's label text once its last row is complete.
				PatternLabelTxt(2).Focus()
			End If
		End If
	End Sub
	''' <summary>
	''' Pattern 3 repeats pattern 2's rules on its own arrays; this rejects "_5" or "5_" in an
	''' on-hour box.
	''' </summary>
	Private Sub HourOn3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn3.Leave
		Dim Index As Short = HourOn3.GetIndex(sender)
		If Not VB.Right(HourOn3(Index).Text, 1) = "_" And VB.Left(HourOn3(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn3(Index).BackColor = System.Drawing.Color.Yellow
			HourOn3(Index).Focus()
		ElseIf VB.Right(HourOn3(Index).Text, 1) = "_" And Not VB.Left(HourOn3(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn3(Index).BackColor = System.Drawing.Color.Yellow
			HourOn3(Index).Focus()
		Else 
			HourOn3(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 3 on-hour auto-advance: a full box above 23, such as "30", becomes "00" before focus
	''' moves to the on-minute box.
	''' </summary>
	Private Sub HourOn3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn3.TextChanged
		Dim Index As Short = HourOn3.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If HourOn3(Index).MaskFull = True Then
			If Val(HourOn3(Index).Text) > 23 Then
				HourOn3(Index).Text = "00"
			End If
			MinOn3(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Half-filled check for pattern 3's on-minute box.
	''' </summary>
	Private Sub MinOn3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn3.Leave
		Dim Index As Short = MinOn3.GetIndex(sender)
		If Not VB.Right(MinOn3(Index).Text, 1) = "_" And VB.Left(MinOn3(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn3(Index).BackColor = System.Drawing.Color.Yellow
			MinOn3(Index).Focus()
		ElseIf VB.Right(MinOn3(Index).Text, 1) = "_" And Not VB.Left(MinOn3(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn3(Index).BackColor = System.Drawing.Color.Yellow
			MinOn3(Index).Focus()
		Else 
			MinOn3(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 3 on-minute: values above 59 reset to 00, then focus goes to the off-hour box of the
	''' row.
	''' </summary>
	Private Sub MinOn3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn3.TextChanged
		Dim Index As Short = MinOn3.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If MinOn3(Index).MaskFull = True Then
			If Val(MinOn3(Index).Text) > 59 Then
				MinOn3(Index).Text = "00"
			End If
			HourOff3(Index).Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Half-filled check for pattern 3's off-hour box.
	''' </summary>
	Private Sub HourOff3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff3.Leave
		Dim Index As Short = HourOff3.GetIndex(sender)
		If Not VB.Right(HourOff3(Index).Text, 1) = "_" And VB.Left(HourOff3(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff3(Index).BackColor = System.Drawing.Color.Yellow
			HourOff3(Index).Focus()
		ElseIf VB.Right(HourOff3(Index).Text, 1) = "_" And Not VB.Left(HourOff3(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff3(Index).BackColor = System.Drawing.Color.Yellow
			HourOff3(Index).Focus()
		Else 
			HourOff3(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 3 off-hour follows the same 23 limit and then moves to the off-minute box.
	''' </summary>
	Private Sub HourOff3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff3.TextChanged
		Dim Index As Short = HourOff3.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If HourOff3(Index).MaskFull = True Then
			If Val(HourOff3(Index).Text) > 23 Then
				HourOff3(Index).Text = "00"
			End If
			MinOff3(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Pattern 3 off-minute leave check; success may also enable PatternLabelTxt(3).
	''' </summary>
	Private Sub MinOff3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff3.Leave
		Dim Index As Short = MinOff3.GetIndex(sender)
		If Not VB.Right(MinOff3(Index).Text, 1) = "_" And VB.Left(MinOff3(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff3(Index).BackColor = System.Drawing.Color.Yellow
			MinOff3(Index).Focus()
		ElseIf VB.Right(MinOff3(Index).Text, 1) = "_" And Not VB.Left(MinOff3(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff3(Index).BackColor = System.Drawing.Color.Yellow
			MinOff3(Index).Focus()
		Else 
			' As in pattern 2, only row 0's off-minute decides whether the label box is enabled.
			If MinOff3(0).MaskFull = True Then
				PatternLabelTxt(3).Enabled = True
				MinOff3(Index).BackColor = System.Drawing.Color.White
			Else 
				MinOff3(Index).BackColor = System.Drawing.Color.White
			End If
		End If
	End Sub
	''' <summary>
	''' Pattern 3 row completion: enables the next row's boxes or, from row 4, focuses
	''' PatternLabelTxt(3).
	''' </summary>
	Private Sub MinOff3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff3.TextChanged
		Dim Index As Short = MinOff3.GetIndex(eventSender)
		' The arrow-key path enables the next row and the label box without moving focus; at row 4
		' it falls through to the normal checks.
		If arrowKeyPressed = True Then
			If Index < 4 Then
				HourOn3(Index + 1).Enabled = True
				HourOff3(Index + 1).Enabled = True
				MinOn3(Index + 1).Enabled = True
				MinOff3(Index + 1).Enabled = True
				PatternLabelTxt(3).Enabled = True
				Exit Sub
			End If
		End If
		If MinOff3(Index).MaskFull = True Then
			If Val(MinOff3(Index).Text) > 59 Then
				MinOff3(Index).Text = "00"
			End If
			' Row 3 completing, for example, enables and focuses row 4's on-hour box.
			If Index < 4 Then
				HourOn3(Index + 1).Enabled = True
				HourOff3(Index + 1).Enabled = True
				MinOn3(Index + 1).Enabled = True
				MinOff3(Index + 1).Enabled = True
				HourOn3(Index + 1).Focus()
			Else 
				' Pattern 3's last row hands focus to its label text.
				PatternLabelTxt(3).Focus()
			End If
		End If
	End Sub
	''' <summary>
	''' Pattern 4 applies the same leave rule to its on-hour boxes.
	''' </summary>
	Private Sub HourOn4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn4.Leave
		Dim Index As Short = HourOn4.GetIndex(sender)
		If Not VB.Right(HourOn4(Index).Text, 1) = "_" And VB.Left(HourOn4(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn4(Index).BackColor = System.Drawing.Color.Yellow
			HourOn4(Index).Focus()
		ElseIf VB.Right(HourOn4(Index).Text, 1) = "_" And Not VB.Left(HourOn4(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOn4(Index).BackColor = System.Drawing.Color.Yellow
			HourOn4(Index).Focus()
		Else 
			HourOn4(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 4 on-hour: "25" is reset to "00", then focus moves to the on-minute box.
	''' </summary>
	Private Sub HourOn4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn4.TextChanged
		Dim Index As Short = HourOn4.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If HourOn4(Index).MaskFull = True Then
			If Val(HourOn4(Index).Text) > 23 Then
				HourOn4(Index).Text = "00"
			End If
			MinOn4(Index).Focus()
		End If
	End Sub
	
	''' <summary>
	''' Half-filled check for pattern 4's on-minute box.
	''' </summary>
	Private Sub MinOn4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn4.Leave
		Dim Index As Short = MinOn4.GetIndex(sender)
		If Not VB.Right(MinOn4(Index).Text, 1) = "_" And VB.Left(MinOn4(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn4(Index).BackColor = System.Drawing.Color.Yellow
			MinOn4(Index).Focus()
		ElseIf VB.Right(MinOn4(Index).Text, 1) = "_" And Not VB.Left(MinOn4(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOn4(Index).BackColor = System.Drawing.Color.Yellow
			MinOn4(Index).Focus()
		Else 
			MinOn4(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 4 on-minute: minutes above 59 reset to 00 before focus moves to the off-hour box.
	''' </summary>
	Private Sub MinOn4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn4.TextChanged
		Dim Index As Short = MinOn4.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If MinOn4(Index).MaskFull = True Then
			If Val(MinOn4(Index).Text) > 59 Then
				MinOn4(Index).Text = "00"
			End If
			HourOff4(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Half-filled check for pattern 4's off-hour box.
	''' </summary>
	Private Sub HourOff4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff4.Leave
		Dim Index As Short = HourOff4.GetIndex(sender)
		If Not VB.Right(HourOff4(Index).Text, 1) = "_" And VB.Left(HourOff4(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff4(Index).BackColor = System.Drawing.Color.Yellow
			HourOff4(Index).Focus()
		ElseIf VB.Right(HourOff4(Index).Text, 1) = "_" And Not VB.Left(HourOff4(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			HourOff4(Index).BackColor = System.Drawing.Color.Yellow
			HourOff4(Index).Focus()
		Else 
			HourOff4(Index).BackColor = System.Drawing.Color.White
		End If
	End Sub
	''' <summary>
	''' Pattern 4 off-hour uses the 23 limit and then moves to the off-minute box.
	''' </summary>
	Private Sub HourOff4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff4.TextChanged
		Dim Index As Short = HourOff4.GetIndex(eventSender)
		If arrowKeyPressed = True Then Exit Sub
		If HourOff4(Index).MaskFull = True Then
			If Val(HourOff4(Index).Text) > 23 Then
				HourOff4(Index).Text = "00"
			End If
			MinOff4(Index).Focus()
		End If
	End Sub
	''' <summary>
	''' Pattern 4 off-minute leave check, mirroring patterns 2 and 3.
	''' </summary>
	Private Sub MinOff4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff4.Leave
		Dim Index As Short = MinOff4.GetIndex(sender)
		If Not VB.Right(MinOff4(Index).Text, 1) = "_" And VB.Left(MinOff4(Index).Text, 1) = "_" Then
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff4(Index).BackColor = System.Drawing.Color.Yellow
			MinOff4(Index).Focus()
		ElseIf VB.Right(MinOff4(Index).Text, 1) = "_" And Not VB.Left(MinOff4(Index).Text, 1) = "_" Then 
			MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
			MinOff4(Index).BackColor = System.Drawing.Color.Yellow
			MinOff4(Index).Focus()
		Else 
			' Enables PatternLabelTxt(4) once row 0's off-minute is complete, whichever row is
			' being left.
			If MinOff4(0).MaskFull = True Then
				PatternLabelTxt(4).Enabled = True
				MinOff4(Index).BackColor = System.Drawing.Color.White
			Else 
				MinOff4(Index).BackColor = System.Drawing.Color.White
			End If
		End If
	End Sub
	''' <summary>
	''' Pattern 4 row completion, driving row-by-row enabling for the last pattern in this group.
	''' </summary>
	Private Sub MinOff4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff4.TextChanged
		Dim Index As Short = MinOff4.GetIndex(eventSender)
		' With arrow keys below row 4, the next row and label box are enabled and the handler
		' returns early.
		If arrowKeyPressed = True Then
			If Index < 4 Then
				HourOn4(Index + 1).Enabled = True
				HourOff4(Index + 1).Enabled = True
				MinOn4(Index + 1).Enabled = True
				MinOff4(Index + 1).Enabled = True
				PatternLabelTxt(4).Enabled = True
				Exit Sub
			End If
		End If
		If MinOff4(Index).MaskFull = True Then
			If Val(MinOff4(Index).Text) > 59 Then
				MinOff4(Index).Text = "00"
			End If
			' Rows 0 to 3 open the following row, and row 4 sends focus to PatternLabelTxt(4).
			If Index < 4 Then
				HourOn4(Index + 1).Enabled = True
				HourOff4(Index + 1).Enabled = True
				MinOn4(Index + 1).Enabled = True
				MinOff4(Index + 1).Enabled = True
				HourOn4(Index + 1).Focus()
			Else 
				PatternLabelTxt(4).Focus()
			End If
		End If
	End Sub
End Class
