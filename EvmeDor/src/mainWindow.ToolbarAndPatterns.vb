' Turns mouse, wheel and selection events on the main window into changes to its time-entry and
' file panels. A press, drag and release over Frame3 are converted from pixels to twips and passed
' to startRubberBand, continueRubberBand and EndRubberBand in that order. The wheel steps the
' two-digit value of the focused masked box through Increment or decrement, with arrowKeyPressed
' set for the duration of that call. Eight pattern rows of hour and minute on/off boxes share
' enable, clear and change-check routines keyed on the PatternLabelTxt array. A non-empty label
' unlocks its row and, through DayVisible, the day combo, whose choice then unlocks the date
' pickers and Go button.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class mainWindow
  Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Public Sub StatusbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub pattern_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pattern.MouseDown

    End Sub

    Private Sub pattern_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pattern.MouseHover

    End Sub

    Private Sub pattern_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pattern.MouseLeave


    End Sub

    Private Sub Frame3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Frame3.MouseDown
        Dim Button As Short = e.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The rubber band routines are given twips, the unit the VB6 compatibility conversion
        ' produces, so the same conversion is needed in all three mouse handlers for one drag to
        ' line up.
        Dim X As Single = VB6.PixelsToTwipsX(e.X)
        Dim Y As Single = VB6.PixelsToTwipsY(e.Y)
        startRubberBand((X), (Y))
    End Sub

    Private Sub Frame3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Frame3.MouseMove
        Dim Button As Short = e.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(e.X)
        Dim Y As Single = VB6.PixelsToTwipsY(e.Y)
        continueRubberBand((X), (Y))
    End Sub

    ''' <summary>
    ''' Release ends the drag that MouseDown started, so EndRubberBand receives the final corner in
    ''' the same twip units.
    ''' </summary>
    Private Sub Frame3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Frame3.MouseUp
        Dim Button As Short = e.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(e.X)
        Dim Y As Single = VB6.PixelsToTwipsY(e.Y)
        EndRubberBand((X), (Y))
    End Sub
    'automatic increment decrement in text box
    Public Sub decrement()
        ' Val returns 0 for text it cannot read, so an empty box is read as 0 and steps to -1,
        ' which then wraps: a minute-tagged box at "00" becomes 59 and shows "59", an hour-tagged
        ' box becomes "23". A box with neither tag keeps -1.
        Dim i As Short
        Dim s As String
        If TypeOf Me.ActiveControl Is System.Windows.Forms.MaskedTextBox Then
            i = Val(Me.ActiveControl.Text)
            i = i - 1
            If i < 0 Then
                If Me.ActiveControl.Tag Is "m" Then
                    i = 59
                ElseIf Me.ActiveControl.Tag Is "h" Then
                    i = 23
                End If
            End If
            ' Str puts a leading space before a non-negative number, so Trim is needed before the
            ' length test; 7 becomes " 7", then "7", then "07". A two-character result such as
            ' "-1" or "12" is left unpadded.
            s = Str(i)
            s = Trim(s)
            If Len(s) < 2 Then s = "0" & s
            Me.ActiveControl.Text = s
        Else
            ' Only MaskedTextBox controls are stepped; with any other control focused the wheel
            ' changes nothing.
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Traced: a minute box at "59" goes to 60, passes the &gt;59 test and wraps to "00"; an hour
    ''' box at "23" goes to 24, fails the &gt;59 test, passes the &gt;23 test and wraps to "00". The
    ''' result is padded to two digits exactly as in decrement.
    ''' </summary>
    Public Sub Increment()
        Dim i As Short
        Dim s As String
        If TypeOf Me.ActiveControl Is System.Windows.Forms.MaskedTextBox Then
            i = Val(Me.ActiveControl.Text)
            i = i + 1
            If i > 59 Then
                If Me.ActiveControl.Tag Is "m" Then
                    i = 0
                End If
            Else
                If i > 23 Then
                    If Me.ActiveControl.Tag Is "h" Then
                        i = 0
                    End If
                End If
            End If
            s = Str(i)
            s = Trim(s)
            If Len(s) < 2 Then s = "0" & s
            Me.ActiveControl.Text = s
        Else
            Exit Sub
        End If
    End Sub
    'end of increment decrement in text box

    Private Sub mainWindow_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' arrowKeyPressed is true only while Increment or decrement runs and is cleared before and
        ' after, so it never stays set once this handler returns.
        arrowKeyPressed = False 'reset arrowKeyPressed
        ' Wheel movement away from the user gives a positive Delta and steps up, movement toward
        ' the user steps down; a zero Delta changes nothing.
        If e.Delta < 0 Then ' scroll down of mouse
            arrowKeyPressed = True 'indicate arrowKey has been pressed
            Call decrement()
        End If
        If e.Delta > 0 Then ' scroll up of mouse
            arrowKeyPressed = True 'indicate arrowKey has been pressed
            Call Increment()
        End If
        arrowKeyPressed = False 'reset arrowKeyPressed
    End Sub


    Private Sub DaySelectionCbo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DaySelectionCbo.SelectedIndexChanged

        ' Only a non-empty selection enables the two pickers and Go1Cbt; clearing the combo does
        ' not disable them here.
        If DaySelectionCbo.Text <> "" Then
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True
            Go1Cbt.Enabled = True
        End If
    End Sub

    Private Sub PatternLabelTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatternLabelTxt.TextChanged
        'Enable MaskBox(hourMaskBox and minMaskBox) depend on Label Value
        Dim Index As Short
        ' GetIndex finds which of the eight label boxes raised the event; indexes 0 to 7 pick the
        ' matching row set, HourOn1 through HourOn8 and their partners.
        Index = PatternLabelTxt.GetIndex(sender)

        ' An emptied label leaves its row's boxes as they are; disabling them is left to
        ' disablemskbox.
        If PatternLabelTxt(Index).Text <> "" Then
            Call DayVisible()
            ' Each branch enables only element 0 of its row's four box arrays, so the first on/off
            ' time of a pattern becomes editable once the pattern has a label.
            If Index = 0 Then
                For J As Short = 0 To 4
                    HourOn1(0).Enabled = True
                    HourOff1(0).Enabled = True
                    MinOn1(0).Enabled = True
                    MinOff1(0).Enabled = True
                Next J
            ElseIf Index = 1 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn2(0).Enabled = True
                    HourOff2(0).Enabled = True
                    MinOn2(0).Enabled = True
                    MinOff2(0).Enabled = True
                Next J
            ElseIf Index = 2 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn3(0).Enabled = True
                    HourOff3(0).Enabled = True
                    MinOn3(0).Enabled = True
                    MinOff3(0).Enabled = True
                Next J
            ElseIf Index = 3 Then
                For J As Short = 0 To 4
                    HourOn4(0).Enabled = True
                    HourOff4(0).Enabled = True
                    MinOn4(0).Enabled = True
                    MinOff4(0).Enabled = True
                Next J
            ElseIf Index = 4 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn5(0).Enabled = True
                    HourOff5(0).Enabled = True
                    MinOn5(0).Enabled = True
                    MinOff5(0).Enabled = True
                Next J
            ElseIf Index = 5 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn6(0).Enabled = True
                    HourOff6(0).Enabled = True
                    MinOn6(0).Enabled = True
                    MinOff6(0).Enabled = True
                Next J
            ElseIf Index = 6 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn7(0).Enabled = True
                    HourOff7(0).Enabled = True
                    MinOn7(0).Enabled = True
                    MinOff7(0).Enabled = True
                Next J
            ElseIf Index = 7 Then
                Call DayVisible()
                For J As Short = 0 To 4
                    HourOn8(0).Enabled = True
                    HourOff8(0).Enabled = True
                    MinOn8(0).Enabled = True
                    MinOff8(0).Enabled = True
                Next J
            End If

        End If
    End Sub

    ''' <summary>
    ''' The location editor counts as busy while txtLocName is writable; btnSave's caption tells an
    ''' amendment ("Save") from a new entry ("Add"), and only when neither holds is a new calendar
    ''' started.
    ''' </summary>
    Public Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
            MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
        ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
            MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
        Else
            NewCalendar()
        End If
    End Sub

    ''' <summary>
    ''' Opening a file is guarded by the same busy-location check as starting a new calendar.
    ''' </summary>
    Public Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
            MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
        ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
            MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
        Else
            OpenAlmeZoFile()
        End If
    End Sub

    ''' <summary>
    ''' Hides pattern entries 1 to 7; entry 0 keeps whatever visibility it had.
    ''' </summary>
    Public Sub clearpatterns()
        pattern(1).Visible = False
        pattern(2).Visible = False
        pattern(3).Visible = False
        pattern(4).Visible = False
        pattern(5).Visible = False
        pattern(6).Visible = False
        pattern(7).Visible = False
    End Sub

    Public Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmPassword.ShowDialog()
    End Sub

    Public Sub AddUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmAdduser.ShowDialog()
    End Sub

    ''' <summary>
    ''' Every change to a non-empty name calls NextSlot again, so the slot box follows each
    ''' keystroke; emptying the name locks the slot box and deploy button.
    ''' </summary>
    Private Sub FilenameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilenameTxt.TextChanged
        If FilenameTxt.Text <> "" Then
            FileSlotTxt.Enabled = True
            DeployCbt.Enabled = True
            NextSlot()
        ElseIf FilenameTxt.Text = "" Then
            FileSlotTxt.Enabled = False
            DeployCbt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A file already named in currentFile is saved in place; with no name yet, the user is asked
    ''' for one through SaveCalendarAs.
    ''' </summary>
    Public Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If currentFile <> "" Then
            CodeModule.save((currentFile))
        Else
            SaveCalendarAs()
        End If
    End Sub

    Public Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The help frame is chosen before the dialog is shown modally, so the dialog opens on
        ' frame 3.
        Instruction.setFrameVisible(3)
        Instruction.ShowDialog()
    End Sub

    Private Sub Frame9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Frame9.MouseHover
        ' The wait cursor is shown only while Frame9 is disabled, giving feedback during a busy
        ' period.
        If Not Frame9.Enabled Then
            Frame9.Cursor = Cursors.WaitCursor
        End If
    End Sub

    ''' <summary>
    ''' Pairs with cursordefault; both touch the same seven controls, so a control added to one list
    ''' belongs in the other.
    ''' </summary>
    Public Sub cursorwait()
        'changing the pointer into wait cursor
        Frame9.Cursor = Cursors.WaitCursor
        Frame5.Cursor = Cursors.WaitCursor
        Frame6.Cursor = Cursors.WaitCursor
        FilenameTxt.Cursor = Cursors.WaitCursor
        ScanCBT.Cursor = Cursors.WaitCursor
        Help3.Cursor = Cursors.WaitCursor
        Command3.Cursor = Cursors.WaitCursor
    End Sub

    Public Sub cursordefault()
        'changing the pointer into default cursor/arrow cursor
        Frame9.Cursor = Cursors.Default
        Frame5.Cursor = Cursors.Default
        Frame6.Cursor = Cursors.Default
        ' FilenameTxt goes back to the text I-beam rather than the arrow, since it is a text entry
        ' box.
        FilenameTxt.Cursor = Cursors.IBeam
        ScanCBT.Cursor = Cursors.Default
        Help3.Cursor = Cursors.Default
        Command3.Cursor = Cursors.Default
    End Sub

    Private Sub TestConn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestConn.CheckedChanged
        ' The filename box takes input only while a test connection is selected.
        If TestConn.Checked Then
            FilenameTxt.Enabled = True
        ElseIf Not TestConn.Checked Then
            FilenameTxt.Enabled = False
        End If
    End Sub

    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        ' The port box, which ScanCBT_Click reads while "Use COMM Port" is ticked, takes typing only then.
        Text1.Enabled = Check1.Checked
    End Sub

    ''' <summary>
    ''' Clears text, disables and resets the background of label boxes 1 to 7 and of all five boxes
    ''' in each of the eight rows; label 0 is left unchanged. Assigning Nothing to BackColor gives
    ''' Color.Empty, so each control falls back to its default background.
    ''' </summary>
    Public Sub disablemskbox()
        Dim I As Short

        For I = 1 To 7
            PatternLabelTxt(I).Text = ""
            PatternLabelTxt(I).Enabled = False
            PatternLabelTxt(I).BackColor = Nothing

        Next I

        ' Each row has five time slots, indexes 0 to 4, for each of its hour-on, hour-off,
        ' minute-on and minute-off arrays.
        For I = 0 To 4
            HourOn1(I).Enabled = False
            HourOff1(I).Enabled = False
            MinOn1(I).Enabled = False
            MinOff1(I).Enabled = False
            HourOn1(I).Text = ""
            HourOff1(I).Text = ""
            MinOn1(I).Text = ""
            MinOff1(I).Text = ""
            HourOn1(I).BackColor = Nothing
            HourOff1(I).BackColor = Nothing
            MinOn1(I).BackColor = Nothing
            MinOff1(I).BackColor = Nothing


        Next I

        For I = 0 To 4
            HourOn2(I).Enabled = False
            HourOff2(I).Enabled = False
            MinOn2(I).Enabled = False
            MinOff2(I).Enabled = False
            HourOn2(I).Text = ""
            HourOff2(I).Text = ""
            MinOn2(I).Text = ""
            MinOff2(I).Text = ""
            HourOn2(I).BackColor = Nothing
            HourOff2(I).BackColor = Nothing
            MinOn2(I).BackColor = Nothing
            MinOff2(I).BackColor = Nothing

        Next I

        For I = 0 To 4
            HourOn3(I).Enabled = False
            HourOff3(I).Enabled = False
            MinOn3(I).Enabled = False
            MinOff3(I).Enabled = False
            HourOn3(I).Text = ""
            HourOff3(I).Text = ""
            MinOn3(I).Text = ""
            MinOff3(I).Text = ""
            HourOn3(I).BackColor = Nothing
            HourOff3(I).BackColor = Nothing
            MinOn3(I).BackColor = Nothing
            MinOff3(I).BackColor = Nothing

        Next I
        For I = 0 To 4
            HourOn4(I).Enabled = False
            HourOff4(I).Enabled = False
            MinOn4(I).Enabled = False
            MinOff4(I).Enabled = False
            HourOn4(I).Text = ""
            HourOff4(I).Text = ""
            MinOn4(I).Text = ""
            MinOff4(I).Text = ""
            HourOn4(I).BackColor = Nothing
            HourOff4(I).BackColor = Nothing
            MinOn4(I).BackColor = Nothing
            MinOff4(I).BackColor = Nothing

        Next I
        For I = 0 To 4
            HourOn5(I).Enabled = False
            HourOff5(I).Enabled = False
            MinOn5(I).Enabled = False
            MinOff5(I).Enabled = False
            HourOn5(I).Text = ""
            HourOff5(I).Text = ""
            MinOn5(I).Text = ""
            MinOff5(I).Text = ""
            HourOn5(I).BackColor = Nothing
            HourOff5(I).BackColor = Nothing
            MinOn5(I).BackColor = Nothing
            MinOff5(I).BackColor = Nothing

        Next I
        For I = 0 To 4
            HourOn6(I).Enabled = False
            HourOff6(I).Enabled = False
            MinOn6(I).Enabled = False
            MinOff6(I).Enabled = False
            HourOn6(I).Text = ""
            HourOff6(I).Text = ""
            MinOn6(I).Text = ""
            MinOff6(I).Text = ""
            HourOn6(I).BackColor = Nothing
            HourOff6(I).BackColor = Nothing
            MinOn6(I).BackColor = Nothing
            MinOff6(I).BackColor = Nothing

        Next I
        For I = 0 To 4
            HourOn7(I).Enabled = False
            HourOff7(I).Enabled = False
            MinOn7(I).Enabled = False
            MinOff7(I).Enabled = False
            HourOn7(I).Text = ""
            HourOff7(I).Text = ""
            MinOn7(I).Text = ""
            MinOff7(I).Text = ""
            HourOn7(I).BackColor = Nothing
            HourOff7(I).BackColor = Nothing
            MinOn7(I).BackColor = Nothing
            MinOff7(I).BackColor = Nothing

        Next I
        For I = 0 To 4
            HourOn8(I).Enabled = False
            HourOff8(I).Enabled = False
            MinOn8(I).Enabled = False
            MinOff8(I).Enabled = False
            HourOn8(I).Text = ""
            HourOff8(I).Text = ""
            MinOn8(I).Text = ""
            MinOff8(I).Text = ""
            HourOn8(I).BackColor = Nothing
            HourOff8(I).BackColor = Nothing
            MinOn8(I).BackColor = Nothing
            MinOff8(I).BackColor = Nothing

        Next I

        For I = 1 To 7
            PatternLabelTxt(I).Text = ""
            PatternLabelTxt(I).Enabled = False
            PatternLabelTxt(I).BackColor = Nothing

        Next I
    End Sub


    ''' <summary>
    ''' Enables all 160 time boxes (eight rows, four arrays, five slots) and label boxes 0 to 7,
    ''' including label 0, which disablemskbox leaves alone. Text and colours are not touched.
    ''' </summary>
    Public Sub EnableMaskbox()
        Dim I As Short

        For I = 0 To 4
            HourOn1(I).Enabled = True
            HourOff1(I).Enabled = True
            MinOn1(I).Enabled = True
            MinOff1(I).Enabled = True
        Next I

        For I = 0 To 4
            HourOn2(I).Enabled = True
            HourOff2(I).Enabled = True
            MinOn2(I).Enabled = True
            MinOff2(I).Enabled = True
        Next I

        For I = 0 To 4
            HourOn3(I).Enabled = True
            HourOff3(I).Enabled = True
            MinOn3(I).Enabled = True
            MinOff3(I).Enabled = True
        Next I
        For I = 0 To 4
            HourOn4(I).Enabled = True
            HourOff4(I).Enabled = True
            MinOn4(I).Enabled = True
            MinOff4(I).Enabled = True
        Next I
        For I = 0 To 4
            HourOn5(I).Enabled = True
            HourOff5(I).Enabled = True
            MinOn5(I).Enabled = True
            MinOff5(I).Enabled = True
        Next I
        For I = 0 To 4
            HourOn6(I).Enabled = True
            HourOff6(I).Enabled = True
            MinOn6(I).Enabled = True
            MinOff6(I).Enabled = True
        Next I
        For I = 0 To 4
            HourOn7(I).Enabled = True
            HourOff7(I).Enabled = True
            MinOn7(I).Enabled = True
            MinOff7(I).Enabled = True
        Next I
        For I = 0 To 4
            HourOn8(I).Enabled = True
            HourOff8(I).Enabled = True
            MinOn8(I).Enabled = True
            MinOff8(I).Enabled = True
        Next I

        For I = 0 To 7
            PatternLabelTxt(I).Enabled = True
        Next I
    End Sub
    ''' <summary>
    ''' Hides all eight error pictures, one per pattern row.
    ''' </summary>
    Public Sub PicErrorVisible()
        PicError1.Visible = False
        PicError2.Visible = False
        PicError3.Visible = False
        PicError4.Visible = False
        PicError5.Visible = False
        PicError6.Visible = False
        PicError7.Visible = False
        PicError8.Visible = False

    End Sub
    ''' <summary>
    ''' Sets YesChanges, which callers read afterwards, rather than returning a value. It is reset
    ''' to False first and becomes True if any of the eight labels has text or any row's slot 0 box
    ''' has a full mask. For example, an empty form with only HourOn3(0) filled to "08" gives True.
    ''' Slots 1 to 4 do not affect the result.
    ''' </summary>
    Public Sub SaveChanges()

        YesChanges = False
        If (PatternLabelTxt(0).Text <> "" Or PatternLabelTxt(1).Text <> "" Or PatternLabelTxt(2).Text <> "" Or PatternLabelTxt(3).Text <> "" _
         Or PatternLabelTxt(4).Text <> "" Or PatternLabelTxt(5).Text <> "" Or PatternLabelTxt(6).Text <> "" Or PatternLabelTxt(7).Text <> "" _
         Or HourOn1(0).MaskFull = True Or HourOff1(0).MaskFull = True Or MinOn1(0).MaskFull = True Or MinOff1(0).MaskFull = True _
         Or HourOn2(0).MaskFull = True Or HourOff2(0).MaskFull = True Or MinOn2(0).MaskFull = True Or MinOff2(0).MaskFull = True _
         Or HourOn3(0).MaskFull = True Or HourOff3(0).MaskFull = True Or MinOn3(0).MaskFull = True Or MinOff3(0).MaskFull = True _
         Or HourOn4(0).MaskFull = True Or HourOff4(0).MaskFull = True Or MinOn4(0).MaskFull = True Or MinOff4(0).MaskFull = True _
         Or HourOn5(0).MaskFull = True Or HourOff5(0).MaskFull = True Or MinOn5(0).MaskFull = True Or MinOff5(0).MaskFull = True _
         Or HourOn6(0).MaskFull = True Or HourOff6(0).MaskFull = True Or MinOn6(0).MaskFull = True Or MinOff6(0).MaskFull = True _
         Or HourOn7(0).MaskFull = True Or HourOff7(0).MaskFull = True Or MinOn7(0).MaskFull = True Or MinOff7(0).MaskFull = True _
         Or HourOn8(0).MaskFull = True Or HourOff8(0).MaskFull = True Or MinOn8(0).MaskFull = True Or MinOff8(0).MaskFull = True) Then
            YesChanges = True
        End If

    End Sub

    Private Sub DateTimePicker1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Leave
        Try
            ' The end date is copied from the start date whenever the start picker loses focus.
            ' The empty Catch silently drops failures such as a value outside DateTimePicker2's
            ' MinDate to MaxDate range, leaving the end date as it was.
            DateTimePicker2.Value = DateTimePicker1.Value
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Enables the day combo when at least one of the eight pattern labels has text and disables it
    ''' when all are empty. It is called from the label TextChanged handler, so the combo follows
    ''' the labels as they are typed.
    ''' </summary>
    Public Sub DayVisible()
        If PatternLabelTxt(0).Text <> "" Or PatternLabelTxt(1).Text <> "" Or PatternLabelTxt(2).Text <> "" Or PatternLabelTxt(3).Text <> "" _
                   Or PatternLabelTxt(4).Text <> "" Or PatternLabelTxt(5).Text <> "" Or PatternLabelTxt(6).Text <> "" Or PatternLabelTxt(7).Text <> "" Then

            DaySelectionCbo.Enabled = True
        Else
            DaySelectionCbo.Enabled = False

        End If

    End Sub

End Class
