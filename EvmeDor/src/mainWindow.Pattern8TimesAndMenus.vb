' Handles the masked time boxes of pattern 8, plus the menu and button actions of the main window:
' new project, open, save, undo, clear allocations and connecting to the AlmeZo device. Each
' pattern 8 row has four box arrays, HourOn8, MinOn8, HourOff8 and MinOff8, which share one row
' index. A full box passes focus along that row, and the last minute box enables and moves to the
' next row. The handlers share form state: arrowKeyPressed controls auto-advance, YesChanges
' decides whether to offer a save, and currentFile decides whether Save needs a dialog. The
' allocation arrays are reset together with their undo copies.
Option Strict Off
Option Explicit On
Imports System.IO.File
Imports System.IO.StreamWriter
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enabled only while there are allocations to clear; ClearAllocationCbt_Click and UndoCalendar
    ''' switch it off and on in turn.
    ''' </summary>
    Public WithEvents ClearAllocationCbt As System.Windows.Forms.Button
    ''' <summary>
    ''' Its SelectedIndex is the year index passed to ApplyPatternAllocation, and both reset
    ''' routines set it back to 0.
    ''' </summary>
    Public WithEvents YearCbo As System.Windows.Forms.ComboBox
    Public WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' When Check1 is checked, ScanCBT_Click reads the port number from here with Val, so
    ''' non-numeric text gives port 0.
    ''' </summary>
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows the result of the last connection attempt: 1 when the device acknowledged and 0
    ''' otherwise.
    ''' </summary>
    Public WithEvents TestConn As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' When checked, the scan tries only the port typed in Text1 instead of searching ports 1 to
    ''' 15.
    ''' </summary>
    Public WithEvents Check1 As System.Windows.Forms.CheckBox


    ''' <summary>
    ''' Hour field validation on leaving: a partly typed value is flagged yellow and focus is pulled
    ''' back into the box.
    ''' </summary>
    Private Sub HourOn8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOn8.Leave
        Dim Index As Short = HourOn8.GetIndex(sender)
        ' A value is incomplete when exactly one end is still the mask prompt "_": "_1" fails here
        ' and "1_" fails in the next test, while "__" (empty) and "07" both pass and turn white.
        If Microsoft.VisualBasic.Right(HourOn8(Index).Text, 1) <> "_" And Microsoft.VisualBasic.Left(HourOn8(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOn8(Index).BackColor = Color.Yellow

            HourOn8(Index).Focus()
        Else
            If Microsoft.VisualBasic.Right(HourOn8(Index).Text, 1) = "_" And Microsoft.VisualBasic.Left(HourOn8(Index).Text, 1) <> "_" Then
                MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
                HourOn8(Index).BackColor = Color.Yellow

                HourOn8(Index).Focus()
            Else
                HourOn8(Index).BackColor = Color.White

            End If
        End If

    End Sub
    ''' <summary>
    ''' Auto-advance: once the mask is full, the hour is clamped and focus jumps to the minute box
    ''' of the same row. This is skipped while arrowKeyPressed is set, so arrow-key navigation does
    ''' not trigger jumps.
    ''' </summary>
    Private Sub HourOn8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOn8.TextChanged
        Dim Index As Short = HourOn8.GetIndex(eventSender)
        If arrowKeyPressed = True Then
        Else
            If HourOn8(Index).MaskFull Then

                ' An hour above 23 is replaced, not rejected: "25" becomes "00". The assignment
                ' raises TextChanged again, and that call finds 0 in range and moves focus the
                ' same way.
                If Val(HourOn8(Index).Text) > 23 Then
                    HourOn8(Index).Text = "00"
                End If
                MinOn8(Index).Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same one-ended "_" test as HourOn8_Leave, applied to the on-minute box.
    ''' </summary>
    Private Sub MinOn8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOn8.Leave
        Dim Index As Short = MinOn8.GetIndex(sender)
        If Microsoft.VisualBasic.Right(MinOn8(Index).Text, 1) <> "_" And Microsoft.VisualBasic.Left(MinOn8(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOn8(Index).BackColor = Color.Yellow

            MinOn8(Index).Focus()
        Else
            If Microsoft.VisualBasic.Right(MinOn8(Index).Text, 1) = "_" And Microsoft.VisualBasic.Left(MinOn8(Index).Text, 1) <> "_" Then
                MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
                MinOn8(Index).BackColor = Color.Yellow

                MinOn8(Index).Focus()
            Else
                MinOn8(Index).BackColor = Color.White

            End If
        End If

    End Sub
    Private Sub MinOn8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOn8.TextChanged
        Dim Index As Short = MinOn8.GetIndex(eventSender)
        If arrowKeyPressed = True Then
        Else
            If MinOn8(Index).MaskFull Then

                ' The minute range is 0 to 59, so "75" becomes "00" before focus moves to the
                ' off-hour box.
                If Val(MinOn8(Index).Text) > 59 Then
                    MinOn8(Index).Text = "00"
                End If
                HourOff8(Index).Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same incomplete-value test as the other time boxes, applied to the off-hour box.
    ''' </summary>
    Private Sub HourOff8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourOff8.Leave
        Dim Index As Short = HourOff8.GetIndex(sender)
        If Microsoft.VisualBasic.Right(HourOff8(Index).Text, 1) <> "_" And Microsoft.VisualBasic.Left(HourOff8(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            HourOff8(Index).BackColor = Color.Yellow

            HourOff8(Index).Focus()
        Else
            If Microsoft.VisualBasic.Right(HourOff8(Index).Text, 1) = "_" And Microsoft.VisualBasic.Left(HourOff8(Index).Text, 1) <> "_" Then
                MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
                HourOff8(Index).BackColor = Color.Yellow

                HourOff8(Index).Focus()
            Else
                HourOff8(Index).BackColor = Color.White

            End If
        End If

    End Sub
    Private Sub HourOff8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HourOff8.TextChanged
        Dim Index As Short = HourOff8.GetIndex(eventSender)
        If arrowKeyPressed = True Then
        Else
            If HourOff8(Index).MaskFull Then

                ' The off-hour uses the same 0 to 23 range as the on-hour, and a full box then
                ' passes focus to the off-minute box.
                If Val(HourOff8(Index).Text) > 23 Then
                    HourOff8(Index).Text = "00"
                End If
                MinOff8(Index).Focus()

            End If
        End If
    End Sub


    ''' <summary>
    ''' Uses the same incomplete-value test as the other time boxes, applied to the off-minute box.
    ''' </summary>
    Private Sub MinOff8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinOff8.Leave
        Dim Index As Short = MinOff8.GetIndex(sender)
        If Microsoft.VisualBasic.Right(MinOff8(Index).Text, 1) <> "_" And Microsoft.VisualBasic.Left(MinOff8(Index).Text, 1) = "_" Then
            MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
            MinOff8(Index).BackColor = Color.Yellow

            MinOff8(Index).Focus()
        Else
            If Microsoft.VisualBasic.Right(MinOff8(Index).Text, 1) = "_" And Microsoft.VisualBasic.Left(MinOff8(Index).Text, 1) <> "_" Then
                MsgBox("Time is incomplete.  Please correct before continuing.e.g.01 not 1", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1003)")
                MinOff8(Index).BackColor = Color.Yellow

                MinOff8(Index).Focus()
            Else
                MinOff8(Index).BackColor = Color.White

            End If
        End If
    End Sub
    ''' <summary>
    ''' Last box of a row: completing it unlocks all four boxes of the next row. During arrow
    ''' navigation, rows below index 4 unlock the next row and return without moving focus. At index
    ''' 4 or above, the handler falls through to the normal full-mask handling.
    ''' </summary>
    Private Sub MinOff8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MinOff8.TextChanged
        Dim Index As Short = MinOff8.GetIndex(eventSender)
        If arrowKeyPressed = True Then
            If Index < 4 Then
                HourOn8(Index + 1).Enabled = True
                HourOff8(Index + 1).Enabled = True
                MinOn8(Index + 1).Enabled = True
                MinOff8(Index + 1).Enabled = True

                Exit Sub
            End If
        End If
        If MinOff8(Index).MaskFull Then

            If Val(MinOff8(Index).Text) > 59 Then
                MinOff8(Index).Text = "00"
            End If
            ' Rows below index 4 hand focus to the next row's hour box. From row 4, focus leaves
            ' the time grid for the first pattern label.
            If Index < 4 Then
                HourOn8(Index + 1).Enabled = True
                HourOff8(Index + 1).Enabled = True
                MinOn8(Index + 1).Enabled = True
                MinOff8(Index + 1).Enabled = True

                HourOn8(Index + 1).Focus()
            Else

                PatternLabelTxt(0).Focus()
            End If
        End If
    End Sub
    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        About1.Show()
    End Sub
    ''' <summary>
    ''' The users and pwds arrays are cloned, not assigned, so the dialog works on separate arrays;
    ''' with no users, one-element empty copies are made instead.
    ''' </summary>
    Public Sub mnuAdmin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Admin edits copies of the users, so Cancel leaves them as they were.
        If users Is Nothing Then
            ReDim userscopy(0)
            ReDim pwdscopy(0)
        Else
            userscopy = users.Clone()
            pwdscopy = pwds.Clone()
        End If
        Admin.ShowDialog()
    End Sub
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim selectioN As Short
        ' YesChanges is read right after SaveChanges, and the user is asked about saving only when
        ' it is True.
        SaveChanges()
        If YesChanges = True Then
            selectioN = MessageBox.Show("Do you want to save your work before exiting?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If selectioN = vbYes Then
                SaveCalendarAs()

            End If

        End If
        End

    End Sub
    Public Sub mnuHelp3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Frmhelp.Show()

    End Sub
    ''' <summary>
    ''' Both answers clear the patterns and calendar, and Yes saves through Save As first. When
    ''' YesChanges is False, this routine clears nothing.
    ''' </summary>
    Public Sub ClearForDownload()
        Dim selectioN As Short
        SaveChanges()
        If YesChanges = True Then
            selectioN = MessageBox.Show("This action will clear your Patterns and Calendar.Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If selectioN = vbYes Then
                SaveCalendarAs()
                Me.ClearfieldforDownload()

            ElseIf selectioN = vbNo Then

                ClearfieldforDownload()

            End If

        End If

    End Sub
    Public Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Public Sub NewCalendar()
        Dim selectioN As Short
        ' A location edit in progress blocks a new project: an editable txtLocName with the button
        ' caption "Save" means amending, and with "Add" means adding.
        If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
            MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
            Exit Sub
        ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
            MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
            Exit Sub
        End If
        SaveChanges()
        If YesChanges = True Then
            selectioN = MsgBox("Do you want to save your work before starting a new project?", vbYesNo, "Caution")
            ' Both answers reset the project; Yes saves first and resets only when the work has a file.
            If selectioN = vbYes Then
                SaveCalendar()
                If currentFile <> "" Then newproject()

            ElseIf selectioN = vbNo Then

                newproject()

            End If

        End If

    End Sub
    ''' <summary>
    ''' Puts the form back to its empty state before a download: masks disabled, colours and
    ''' patterns re-initialised, date pickers and day selection cleared and disabled, error pictures
    ''' hidden, and all eight pattern slots shown as "Undefined".
    ''' </summary>
    Public Sub ClearfieldforDownload()
        Dim i As Short
        Dim k As Short
        Dim j As Short
        Dim ch As Short

        '*****************clear fields*************************
        disablemskbox()

        initialiseColours()
        initialisePatterns()
        DateTimePicker1.Text = ""
        DateTimePicker2.Text = ""
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        DaySelectionCbo.Text = ""
        DaySelectionCbo.Enabled = False

        ' The form is marked unchanged because the cleared state is not treated as unsaved work.
        YesChanges = False
        Done.Enabled = False

        PicError1.Visible = False
        PicError2.Visible = False
        PicError3.Visible = False
        PicError4.Visible = False
        PicError5.Visible = False
        PicError6.Visible = False
        PicError7.Visible = False
        PicError8.Visible = False


        For ch = 0 To 7


            PatternLabelTxt(ch).Text = ""
            Description(ch).Text = "Undefined"
            Description(ch).Font = VB6.FontChangeBold(Description(ch).Font, False)
            ' Each cover is moved back to its pattern's left edge while the pattern itself is
            ' hidden.
            PatternCover(ch).Left = pattern(ch).Left
            pattern(ch).Visible = False

        Next ch
        ' The file name is dropped, so a later SaveCalendar goes through the Save As dialog.
        currentFile = ""
        Me.Text = winTitle & " :" & "*"

        'clear patternallocation array
        For i = 0 To 30
            For j = 1 To 12
                For k = 0 To 4
                    patternAllocations(i, j, k) = -1
                    undoAllocations(i, j, k) = -1

                Next k
            Next j
        Next i
        YearCbo.SelectedIndex = 0
        ClearStatus()
    End Sub
    ''' <summary>
    ''' Does the same reset as ClearfieldforDownload, and also resets the tab captions, reselects
    ''' the first tab and runs the Button14 click handler. ClearfieldforDownload calls ClearStatus
    ''' instead.
    ''' </summary>
    Public Sub newproject()
        Dim i As Short
        Dim k As Short
        Dim j As Short
        Dim ch As Short

        '*****************clear fields*************************
        disablemskbox()
        ' The tab captions are blanked before the first tab's caption is set again to
        ' "Definition".
        Me._SSTab1_TabPage0.Text = ""
        Me._SSTab1_TabPage1.Text = ""
        Me._SSTab1_TabPage2.Text = ""
        TabModem.Text = ""
        CurrentTab = 0
        SSTab1.SelectedIndex = CurrentTab
        Me._SSTab1_TabPage0.Text = "Definition"

        initialiseColours()
        initialisePatterns()
        DateTimePicker1.Text = ""
        DateTimePicker2.Text = ""
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        DaySelectionCbo.Text = ""
        DaySelectionCbo.Enabled = False

        YesChanges = False
        Done.Enabled = False

        PicError1.Visible = False
        PicError2.Visible = False
        PicError3.Visible = False
        PicError4.Visible = False
        PicError5.Visible = False
        PicError6.Visible = False
        PicError7.Visible = False
        PicError8.Visible = False


        For ch = 0 To 7


            PatternLabelTxt(ch).Text = ""
            Description(ch).Text = "Undefined"
            Description(ch).Font = VB6.FontChangeBold(Description(ch).Font, False)
            PatternCover(ch).Left = pattern(ch).Left
            pattern(ch).Visible = False

        Next ch
        currentFile = ""
        Me.Text = winTitle & " :" & "*"

        'clear patternallocation array
        For i = 0 To 30
            For j = 1 To 12
                For k = 0 To 4
                    patternAllocations(i, j, k) = -1
                    undoAllocations(i, j, k) = -1

                Next k
            Next j
        Next i
        YearCbo.SelectedIndex = 0
        Button14_Click(Button14, New System.EventArgs())

    End Sub
    Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Opens a file only when no location is being amended or added, using the same checks as
    ''' NewCalendar.
    ''' </summary>
    Public Sub AlmeZoFile()

        If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
            MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
            Exit Sub
        ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
            MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
            Exit Sub
        Else
            OpenAlmeZoFile()
        End If
    End Sub
    ''' <summary>
    ''' fileopened stays True for as long as the dialog and LoadFile run, and it is reset both in
    ''' Finally and when the dialog is cancelled.
    ''' </summary>
    Public Sub OpenAlmeZoFile()
        fileopened = True
        dlgOpen.Filter = "EvmeDor GSM File *.SPD | *.SPD"
        dlgSave.Filter = "EvmeDor GSM File *.SPD | *.SPD"
        dlgOpen.DefaultExt = "*.SPD"
        dlgSave.DefaultExt = "*.SPD"
        dlgOpen.Title = "Open EvmeDor GSM File"
        dlgSave.Title = "Open EvmeDor GSM File"

        If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                Me._SSTab1_TabPage2.Text = ""
                TabModem.Text = ""

                EnableMaskbox()
                ' Copying the chosen name into dlgSave makes a later Save As start at the opened
                ' file.
                dlgSave.FileName = dlgOpen.FileName
                currentFile = dlgOpen.FileName
                LoadFile(currentFile)
            Catch ex As Exception
                Throw ex
            Finally
                ' Printfilename is set even when LoadFile throws, because this runs in Finally.
                Printfilename = dlgOpen.FileName
                fileopened = False
            End Try
        Else
            fileopened = False
        End If
    End Sub

    Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Saves straight to currentFile when one is known, and otherwise falls back to the Save As
    ''' dialog.
    ''' </summary>
    Public Sub SaveCalendar()
        If currentFile <> "" Then
            save(currentFile)

            MessageBox.Show("Calendar saved successfully", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            SaveCalendarAs()
        End If
    End Sub
    ''' <summary>
    ''' Cancelling the dialog changes nothing, and currentFile keeps its old value. On OK, both
    ''' dialogs, currentFile and Printfilename take the new name before save writes it.
    ''' </summary>
    Public Sub SaveCalendarAs()
        dlgOpen.Filter = "SWP file *.SPD | *.SPD"
        dlgSave.Filter = "SWP file *.SPD | *.SPD"
        dlgOpen.DefaultExt = "*.SPD"
        dlgSave.DefaultExt = "*.SPD"
        dlgOpen.Title = "Save EvmeDor GSM File"
        dlgSave.Title = "Save EvmeDor GSM File"

        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                dlgOpen.FileName = dlgSave.FileName
                currentFile = dlgOpen.FileName
                Printfilename = currentFile
                save(currentFile)
                MessageBox.Show("Calendar saved successfully", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                Throw ex

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies the backup made by initialiseArrays back into the allocations and redraws the
    ''' selected year. Undo is then disabled and Clear Allocation re-enabled, which mirrors
    ''' ClearAllocationCbt_Click, so one clear can be undone once.
    ''' </summary>
    Public Sub UndoCalendar()
        copyBackupToAllocation()
        ApplyPatternAllocation(CShort(YearCbo.SelectedIndex))
        frmMDIParent.UndoToolStripMenuItem.Enabled = False
        ClearAllocationCbt.Enabled = True

    End Sub
    Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub mnuTimer_Click()
        ' The timer's tick handler is invoked directly, so the menu runs the same work
        ' immediately.
        Timer2_Tick(Timer2, New System.EventArgs())
    End Sub
    Private Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Public Sub mnuUpgradeFirmware_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' The main window is hidden rather than closed while the firmware form is shown.
        Firmware.Show()
        Me.Hide()

    End Sub

    Private Sub PatternLabelTxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PatternLabelTxt.Enter
        Dim Index As Short = PatternLabelTxt.GetIndex(eventSender)
        ' The whole label is selected on entry, so typing replaces the old text.
        PatternLabelTxt(Index).SelectionStart = 0
        PatternLabelTxt(Index).SelectionLength = PatternLabelTxt(Index).Text.Length
    End Sub

    Private Sub ClearSelectionCbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearSelectionCbt.Click
        clearAllSelections()
    End Sub

    Private Sub ClearAllocationCbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearAllocationCbt.Click
        ' initialiseArrays keeps the allocations in the backup that UndoCalendar copies back.
        initialiseArrays()
        clearAllSelections()
        frmMDIParent.UndoToolStripMenuItem.Enabled = True
        ClearAllocationCbt.Enabled = False
    End Sub

    Private Sub ResetCbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResetCbt.Click
        ' The reset cells are redrawn for the year currently chosen in YearCbo before the
        ' selection is cleared.
        resetSelectedCells()
        ApplyPatternAllocation(CShort(YearCbo.SelectedIndex))
        clearAllSelections()
    End Sub

    ''' <summary>
    ''' The same handler serves ScanCBT and Command3. testmode is True only while ports are probed,
    ''' and ChosenCommPort stays -1 until a port answers.
    ''' </summary>
    Public Sub ScanCBT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ScanCBT.Click, Command3.Click
        TestConn.CheckState = 0
        testmode = True
        Dim i As Short
        Try

            frmMDIParent.ToolStripStatusLbl.Text = "Please wait connecting to AlmeZo...."

            wait2.Show()
            cursorwait()
            ChosenCommPort = -1
            ' A checked Check1 tries only the typed port. Because of AndAlso, "AT" is sent only
            ' after CommPortSetup succeeds.
            If Me.Check1.CheckState = 1 Then

                If CommPortSetup(CShort(Val(Text1.Text))) AndAlso WaitForAck("AT") Then
                    TestConn.CheckState = 1
                    ChosenCommPort = CShort(Val(Text1.Text))

                    frmMDIParent.ToolStripStatusLbl.Text = "Loading data from AlmeZo...."
                    Call GetFileDetails("RF")
                    wait2.Close()
                    frmMDIParent.ToolStripStatusLbl.Text = "Ready"

                Else
                    TestConn.CheckState = 0
                End If

            Else

                ' Ports 1 to 15 are tried in order, stopping at the first one that acknowledges.
                ' If ports 1 and 2 fail and port 3 answers, ChosenCommPort and Label12 become 3
                ' and the file details are loaded once.
                For i = 1 To 15
                    If CommPortSetup(i) AndAlso WaitForAck("AT") Then
                        TestConn.CheckState = 1
                        ChosenCommPort = i
                        Label12.Text = ChosenCommPort

                        frmMDIParent.ToolStripStatusLbl.Text = "Loading data from AlmeZo...."
                        Call GetFileDetails("RF")
                        wait2.Close()

                        frmMDIParent.ToolStripStatusLbl.Text = "Ready"
                        Exit For
                    Else
                        TestConn.CheckState = 0

                    End If
                Next i
            End If
            testmode = False
            ' -1 means neither search path found a port, so the wait form is closed and the user
            ' gets the error message.
            If ChosenCommPort = -1 Then

                wait2.Close()
                frmMDIParent.ToolStripStatusLbl.Text = "Almezo not Connected"

                MsgBox("Could not connect to the AlmeZo device." + vbNewLine + "Make sure device is switch on and connected to serial port/usb port " + vbNewLine + "before trying again.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1008)")
                progress.Value = 0


            End If
            cursordefault()

        Catch x As Exception
            ' On an exception, the error is recorded and the wait form, testmode and cursor are
            ' restored here, because the success path's cleanup was skipped.
            Recordbug("Connect", x.Message)
            testmode = False
            wait2.Close()
            cursordefault()

        Finally
            ' NextSlot runs after every attempt: success, failure or exception.
            NextSlot()

        End Try

    End Sub

    Private Sub mainWindow_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        LoadStartupSettings()
    End Sub

    Public Sub showStatus()
        ' Setting MdiParent before Show opens the status form as a child inside the parent window.
        frmLoadStatus.MdiParent = frmMDIParent
        frmLoadStatus.Show()
    End Sub
End Class
