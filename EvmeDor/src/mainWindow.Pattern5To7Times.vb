' Validates and steps the cursor through three identical grids of two-character time boxes for
' patterns 5, 6 and 7, where each row holds an on hour, on minute, off hour and off minute. The
' TextChanged handlers act once a box is full: they reset an hour above 23 or a minute above 59 to
' "00", then move focus from on hour to on minute to off hour to off minute. A full off minute
' enables the next row's four boxes and focuses its on hour, and after row 4 it focuses that
' pattern's PatternLabelTxt box instead. The Leave handlers find a half-filled box, show an error,
' colour the box yellow and pull focus back to it. While the shared arrowKeyPressed flag is True,
' clamping and focus moves are skipped, although off-minute boxes still enable the next row.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every HourOn5 box as focus leaves it. A box counts as incomplete when exactly one
    ''' of its two end characters is still the "_" prompt, so "_7" and "1_" are rejected, while "07"
    ''' and an untouched "__" both reach the Else branch and turn white.
    ''' </summary>
    Private Sub HourOn5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn5.Leave
        ' GetIndex gives the sender's position in the HourOn5 control array, which selects the
        ' row, so this one handler serves every row.
        Dim Index As Short = HourOn5.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOn5(Index).Text, 1) = "_" And VB.Left(HourOn5(Index).Text, 1) = "_" Then
            ' First case: the last character is typed but the first is still blank. VB.Left and
            ' VB.Right are qualified with the alias because, inside a Form, the bare names would
            ' resolve to the form's Left and Right properties.
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            ' Yellow stays on the box until a later Leave finds it complete or untouched and sets
            ' it back to white.
            HourOn5(Index).BackColor = Color.Yellow
            ' Focus is sent back, so the user has to finish this box before moving on.
            HourOn5(Index).Focus()
        ElseIf VB.Right(HourOn5(Index).Text, 1) = "_" And Not VB.Left(HourOn5(Index).Text, 1) = "_" Then
            ' Mirror case: the first character is typed and the last is still blank, as in "1_".
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn5(Index).BackColor = Color.Yellow
            HourOn5(Index).Focus()
        Else
            ' Both ends filled or both still blank is accepted, and white also clears an earlier
            ' yellow warning.
            HourOn5(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Auto-advance for the on hour: once both digits are in, the value is capped and focus moves
    ''' to the same row's on minute.
    ''' </summary>
    Private Sub HourOn5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn5.TextChanged
        Dim Index As Short = HourOn5.GetIndex(eventSender)
        ' While arrowKeyPressed is True, the text is left as typed and focus is not moved.
        If arrowKeyPressed Then
            Exit Sub
        End If
        ' MaskFull is True only when every required mask position holds a character, so partial
        ' entries are left alone here and are checked by the Leave handler instead.
        If HourOn5(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOn5(Index).Text) > 23 Then HourOn5(Index).Text = "00"
            ' Val reads the leading digits, so "27" gives 27, which is above 23 and becomes "00".
            ' That assignment raises TextChanged again; the nested call finds 0 in range and
            ' focuses MinOn5, and then this call focuses it again.
            MinOn5(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same half-filled rule as HourOn5_Leave to the on-minute boxes, so "_5" or "3_"
    ''' is flagged.
    ''' </summary>
    Private Sub MinOn5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn5.Leave
        ' The row index comes from the MinOn5 array, and it is the same row number used by HourOn5
        ' and the off boxes.
        Dim Index As Short = MinOn5.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOn5(Index).Text, 1) = "_" And VB.Left(MinOn5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn5(Index).BackColor = Color.Yellow
            MinOn5(Index).Focus()
        ElseIf VB.Right(MinOn5(Index).Text, 1) = "_" And Not VB.Left(MinOn5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn5(Index).BackColor = Color.Yellow
            MinOn5(Index).Focus()
        Else
            ' A complete minute is not range-checked here, because the TextChanged handler has
            ' already reset values above 59.
            MinOn5(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Minute version of auto-advance: a full entry above 59 becomes "00" (for example, "75"
    ''' becomes "00"), and focus then goes to the same row's off hour.
    ''' </summary>
    Private Sub MinOn5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn5.TextChanged
        Dim Index As Short = MinOn5.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        ' Only a full mask triggers the cap and the focus move, so typing the first digit keeps
        ' focus in this box.
        If MinOn5(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOn5(Index).Text) > 59 Then MinOn5(Index).Text = "00"
            'jump to next input if mask is full
            HourOff5(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same half-filled check to the off-hour boxes.
    ''' </summary>
    Private Sub HourOff5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff5.Leave
        Dim Index As Short = HourOff5.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOff5(Index).Text, 1) = "_" And VB.Left(HourOff5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff5(Index).BackColor = Color.Yellow
            HourOff5(Index).Focus()
        ElseIf VB.Right(HourOff5(Index).Text, 1) = "_" And Not VB.Left(HourOff5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff5(Index).BackColor = Color.Yellow
            HourOff5(Index).Focus()
        Else
            HourOff5(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Off hour: a full entry above 23 is reset to "00", and focus moves to the same row's off
    ''' minute.
    ''' </summary>
    Private Sub HourOff5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff5.TextChanged
        Dim Index As Short = HourOff5.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If HourOff5(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOff5(Index).Text) > 23 Then HourOff5(Index).Text = "00"
            'jump to next input if mask is full
            MinOff5(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Besides the half-filled check, this Leave handler is where PatternLabelTxt(5) can become
    ''' enabled.
    ''' </summary>
    Private Sub MinOff5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff5.Leave
        Dim Index As Short = MinOff5.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOff5(Index).Text, 1) = "_" And VB.Left(MinOff5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff5(Index).BackColor = Color.Yellow
            MinOff5(Index).Focus()
        ElseIf VB.Right(MinOff5(Index).Text, 1) = "_" And Not VB.Left(MinOff5(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff5(Index).BackColor = Color.Yellow
            MinOff5(Index).Focus()
        ElseIf (MinOff5(0).MaskFull) Then
            PatternLabelTxt(5).Enabled = True
            MinOff5(Index).BackColor = Color.White
        Else
            ' Row 0's off minute is not full yet, so the label's enabled state is left as it was.
            MinOff5(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Ends a row: a full off minute unlocks the next row, so rows are opened one at a time from 0
    ''' up to 4.
    ''' </summary>
    Private Sub MinOff5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff5.TextChanged
        Dim Index As Short = MinOff5.GetIndex(eventSender)
        If arrowKeyPressed Then
            ' With arrowKeyPressed set on rows 0 to 3, the next row and the label are enabled
            ' without clamping or moving focus. On row 4, nothing is enabled here, and control
            ' falls through to the full-mask handling below.
            If Index < 4 Then
                HourOn5(Index + 1).Enabled = True
                HourOff5(Index + 1).Enabled = True
                MinOn5(Index + 1).Enabled = True
                MinOff5(Index + 1).Enabled = True
                PatternLabelTxt(5).Enabled = True
                Exit Sub
            End If
        End If
        If MinOff5(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOff5(Index).Text) > 59 Then MinOff5(Index).Text = "00"
            ' Rows 0 to 3 enable all four boxes of row Index + 1 and hand focus to its on hour, so
            ' finishing row 2 opens row 3 and puts the cursor there.
            If Index < 4 Then
                HourOn5(Index + 1).Enabled = True
                HourOff5(Index + 1).Enabled = True
                MinOn5(Index + 1).Enabled = True
                MinOff5(Index + 1).Enabled = True
                ' The next row's boxes are enabled before Focus is called, because a disabled
                ' control cannot receive focus.
                HourOn5(Index + 1).Focus()
                Exit Sub
            Else
                ' Row 4 is the last row, so focus moves on to pattern 5's label box.
                PatternLabelTxt(5).Focus()
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pattern 6 on-hour boxes use the same rule: exactly one blank end character means the time is
    ''' incomplete.
    ''' </summary>
    Private Sub HourOn6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn6.Leave
        Dim Index As Short = HourOn6.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOn6(Index).Text, 1) = "_" And VB.Left(HourOn6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn6(Index).BackColor = Color.Yellow
            HourOn6(Index).Focus()
        ElseIf VB.Right(HourOn6(Index).Text, 1) = "_" And Not VB.Left(HourOn6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn6(Index).BackColor = Color.Yellow
            HourOn6(Index).Focus()
        Else
            ' A complete or fully blank box is accepted and cleared to white.
            HourOn6(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 6 on hour is capped at 23 and passes focus to the same row's on minute unless
    ''' arrowKeyPressed is set.
    ''' </summary>
    Private Sub HourOn6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn6.TextChanged
        Dim Index As Short = HourOn6.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If HourOn6(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOn6(Index).Text) > 23 Then HourOn6(Index).Text = "00"
            MinOn6(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check to pattern 6's on-minute boxes.
    ''' </summary>
    Private Sub MinOn6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn6.Leave
        Dim Index As Short = MinOn6.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOn6(Index).Text, 1) = "_" And VB.Left(MinOn6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn6(Index).BackColor = Color.Yellow
            MinOn6(Index).Focus()
        ElseIf VB.Right(MinOn6(Index).Text, 1) = "_" And Not VB.Left(MinOn6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn6(Index).BackColor = Color.Yellow
            MinOn6(Index).Focus()
        Else
            MinOn6(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 6 on minute above 59 becomes "00", and focus moves to the same row's off
    ''' hour.
    ''' </summary>
    Private Sub MinOn6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn6.TextChanged
        Dim Index As Short = MinOn6.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If MinOn6(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOn6(Index).Text) > 59 Then MinOn6(Index).Text = "00"
            'jump to next input if mask is full
            HourOff6(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check to pattern 6's off-hour boxes.
    ''' </summary>
    Private Sub HourOff6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff6.Leave
        Dim Index As Short = HourOff6.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOff6(Index).Text, 1) = "_" And VB.Left(HourOff6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff6(Index).BackColor = Color.Yellow
            HourOff6(Index).Focus()
        ElseIf VB.Right(HourOff6(Index).Text, 1) = "_" And Not VB.Left(HourOff6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff6(Index).BackColor = Color.Yellow
            HourOff6(Index).Focus()
        Else
            HourOff6(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 6 off hour is capped at 23, and focus moves to the off minute.
    ''' </summary>
    Private Sub HourOff6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff6.TextChanged
        Dim Index As Short = HourOff6.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If HourOff6(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOff6(Index).Text) > 23 Then HourOff6(Index).Text = "00"
            'jump to next input if mask is full
            MinOff6(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check, and can also enable PatternLabelTxt(6).
    ''' </summary>
    Private Sub MinOff6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff6.Leave
        Dim Index As Short = MinOff6.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOff6(Index).Text, 1) = "_" And VB.Left(MinOff6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff6(Index).BackColor = Color.Yellow
            MinOff6(Index).Focus()
        ElseIf VB.Right(MinOff6(Index).Text, 1) = "_" And Not VB.Left(MinOff6(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff6(Index).BackColor = Color.Yellow
            MinOff6(Index).Focus()
        ElseIf (MinOff6(0).MaskFull) Then
            PatternLabelTxt(6).Enabled = True
            MinOff6(Index).BackColor = Color.White
        Else
            MinOff6(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Uses the same row unlocking as MinOff5_TextChanged, with PatternLabelTxt(6) as the next stop
    ''' after row 4.
    ''' </summary>
    Private Sub MinOff6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff6.TextChanged
        Dim Index As Short = MinOff6.GetIndex(eventSender)
        If arrowKeyPressed Then
            ' An arrow-key change on rows 0 to 3 enables the next row without moving focus, while
            ' row 4 falls through.
            If Index < 4 Then
                HourOn6(Index + 1).Enabled = True
                HourOff6(Index + 1).Enabled = True
                MinOn6(Index + 1).Enabled = True
                MinOff6(Index + 1).Enabled = True
                PatternLabelTxt(6).Enabled = True
                Exit Sub
            End If
        End If
        If MinOff6(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOff6(Index).Text) > 59 Then MinOff6(Index).Text = "00"
            ' Rows 0 to 3 open row Index + 1 and focus its on hour.
            If Index < 4 Then
                HourOn6(Index + 1).Enabled = True
                HourOff6(Index + 1).Enabled = True
                MinOn6(Index + 1).Enabled = True
                MinOff6(Index + 1).Enabled = True
                HourOn6(Index + 1).Focus()
                Exit Sub
            Else
                ' After the last row, focus goes to pattern 6's label box.
                PatternLabelTxt(6).Focus()
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pattern 7 on-hour boxes use the same half-filled rule as patterns 5 and 6.
    ''' </summary>
    Private Sub HourOn7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn7.Leave
        Dim Index As Short = HourOn7.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOn7(Index).Text, 1) = "_" And VB.Left(HourOn7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn7(Index).BackColor = Color.Yellow
            HourOn7(Index).Focus()
        ElseIf VB.Right(HourOn7(Index).Text, 1) = "_" And Not VB.Left(HourOn7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn7(Index).BackColor = Color.Yellow
            HourOn7(Index).Focus()
        Else
            HourOn7(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 7 on hour is capped at 23, and focus moves to the on minute.
    ''' </summary>
    Private Sub HourOn7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn7.TextChanged
        Dim Index As Short = HourOn7.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If HourOn7(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOn7(Index).Text) > 23 Then HourOn7(Index).Text = "00"
            MinOn7(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check to pattern 7's on-minute boxes.
    ''' </summary>
    Private Sub MinOn7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn7.Leave
        Dim Index As Short = MinOn7.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOn7(Index).Text, 1) = "_" And VB.Left(MinOn7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn7(Index).BackColor = Color.Yellow
            MinOn7(Index).Focus()
        ElseIf VB.Right(MinOn7(Index).Text, 1) = "_" And Not VB.Left(MinOn7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn7(Index).BackColor = Color.Yellow
            MinOn7(Index).Focus()
        Else
            MinOn7(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 7 on minute above 59 becomes "00", and focus moves to the off hour.
    ''' </summary>
    Private Sub MinOn7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn7.TextChanged
        Dim Index As Short = MinOn7.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If MinOn7(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOn7(Index).Text) > 59 Then MinOn7(Index).Text = "00"
            'jump to next input if mask is full
            HourOff7(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check to pattern 7's off-hour boxes.
    ''' </summary>
    Private Sub HourOff7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff7.Leave
        Dim Index As Short = HourOff7.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(HourOff7(Index).Text, 1) = "_" And VB.Left(HourOff7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff7(Index).BackColor = Color.Yellow
            HourOff7(Index).Focus()
        ElseIf VB.Right(HourOff7(Index).Text, 1) = "_" And Not VB.Left(HourOff7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff7(Index).BackColor = Color.Yellow
            HourOff7(Index).Focus()
        Else
            HourOff7(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A full pattern 7 off hour is capped at 23, and focus moves to the off minute.
    ''' </summary>
    Private Sub HourOff7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff7.TextChanged
        Dim Index As Short = HourOff7.GetIndex(eventSender)
        If arrowKeyPressed Then
            Exit Sub
        End If
        If HourOff7(Index).MaskFull Then
            'Get User Input if over 23...make it 00
            If Val(HourOff7(Index).Text) > 23 Then HourOff7(Index).Text = "00"
            'jump to next input if mask is full
            MinOff7(Index).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies the half-filled check, and can also enable PatternLabelTxt(7).
    ''' </summary>
    Private Sub MinOff7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff7.Leave
        Dim Index As Short = MinOff7.GetIndex(sender)
        'Check if Time is Complete
        If Not VB.Right(MinOff7(Index).Text, 1) = "_" And VB.Left(MinOff7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff7(Index).BackColor = Color.Yellow
            MinOff7(Index).Focus()
        ElseIf VB.Right(MinOff7(Index).Text, 1) = "_" And Not VB.Left(MinOff7(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff7(Index).BackColor = Color.Yellow
            MinOff7(Index).Focus()
        ElseIf (MinOff7(0).MaskFull) Then
            PatternLabelTxt(7).Enabled = True
            MinOff7(Index).BackColor = Color.White
        Else
            MinOff7(Index).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Uses the same row unlocking as the other off-minute handlers, with PatternLabelTxt(7) after
    ''' row 4.
    ''' </summary>
    Private Sub MinOff7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff7.TextChanged
        Dim Index As Short = MinOff7.GetIndex(eventSender)
        If arrowKeyPressed Then
            ' Arrow-key changes on rows 0 to 3 only enable the next row and the label, and row 4
            ' falls through to the full-mask test.
            If Index < 4 Then
                HourOn7(Index + 1).Enabled = True
                HourOff7(Index + 1).Enabled = True
                MinOn7(Index + 1).Enabled = True
                MinOff7(Index + 1).Enabled = True
                PatternLabelTxt(7).Enabled = True
                Exit Sub
            End If
        End If
        If MinOff7(Index).MaskFull Then
            'Get User Input if over 59...make it 00
            If Val(MinOff7(Index).Text) > 59 Then MinOff7(Index).Text = "00"
            ' Rows 0 to 3 enable row Index + 1 and move the cursor to its on hour.
            If Index < 4 Then
                HourOn7(Index + 1).Enabled = True
                HourOff7(Index + 1).Enabled = True
                MinOn7(Index + 1).Enabled = True
                MinOff7(Index + 1).Enabled = True
                HourOn7(Index + 1).Focus()
                Exit Sub
            Else
                ' Row 4 completes pattern 7's grid, so focus passes to its label box.
                PatternLabelTxt(7).Focus()
                Exit Sub
            End If
        End If
    End Sub

End Class
