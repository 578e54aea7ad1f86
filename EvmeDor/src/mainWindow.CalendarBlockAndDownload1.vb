Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
 
    ''' <summary>
    ''' Reads sc as sixteen fixed-width blocks of eight characters, starting at characters 1, 9, 17
    ''' and so on up to 121, so a full set needs 128 characters. A shorter string raises no error
    ''' here: Mid returns a short or empty block, and that block is still passed on.
    ''' </summary>
    Public Function getcalendarblock(ByRef sc As String) As Boolean

        Dim i As Short
        Dim j As Short
        Dim sday As String
        Dim start As Integer
        ' Sixteen slots, indexes 0 to 15, one for each block the loop below reads.
        Dim scalar(15) As String

        ' Mid positions are 1-based, so the first block starts at character 1.
        start = 1

        Try

            ' Runs exactly sixteen times whatever the length of sc, unless an exception ends it
            ' early.
            For i = 0 To 16 - 1 Step 1
                scalar(i) = Mid(sc, start, 8)

                ' populateyrcbo is form-level state shared with other code. Once it is True the
                ' year list is left alone, so only the first block read after it is cleared seeds
                ' the years.
                If populateyrcbo = False Then
                    sday = scalar(i)
                    ' Characters 5 and 6 of the block are taken as a two-digit year. For a block
                    ' whose fifth and sixth characters are "23", tsayi becomes "2023".
                    sday = Mid(scalar(i), 5, 2)
                    Dim tsayi As String
                    tsayi = "20" & sday
                    YearCbo.Items.Clear()
                    ' Lists the decoded year and the three years after it. With "2023" the items
                    ' are " 2023", " 2024", " 2025" and " 2026", because Str puts a leading space
                    ' before non-negative numbers.
                    For j = 0 To 3 Step 1
                        YearCbo.Items.Add("" & Str(Val(tsayi) + j))
                    Next j
                    ' Selecting the first item makes the decoded year the current one before
                    ' combyear is called.
                    YearCbo.SelectedIndex = 0

                    ' Runs before the flag is set. If combyear throws, populateyrcbo stays False,
                    ' and the next call tries to seed the years again.
                    combyear()
                    populateyrcbo = True
                End If

                ' Each block is trimmed of surrounding spaces before convCalendar sees it. A
                ' padded or short block therefore arrives with fewer than eight characters.
                convCalendar(Trim(scalar(i)))
                ' Moves to the next eight-character block; after the last pass start is 129.
                start = start + 8
            Next i
        Catch ex As Exception
            ' Any exception stops the loop at the current block. Blocks already handed to
            ' convCalendar stay applied, and the error text is only recorded through Recordbug.
            Recordbug("Get Galendar block", ex.Message)
        Finally
            ' Runs on success and failure alike, letting the form process pending messages so the
            ' updated calendar can repaint.
            Application.DoEvents()
        End Try
 
    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Opens the calendar help form modally, so the main form waits until it is closed.
        frmCalenhelp.ShowDialog()
    End Sub


    ''' <summary>
    ''' Copies the entered on and off times of eight patterns into summary labels. Pattern n, slot k
    ''' (0 to 4) writes its on time to label lbl(n-1)(2k) and its off time to lbl(n-1)(2k+1). For
    ''' example, pattern 3, slot 2 fills lbl24 with the on time and lbl25 with the off time. Hour
    ''' and minute text are joined unchanged with a colon, so "7" and "5" show as "7:5".
    ''' </summary>
    Sub timedisplay()
        '''''Pattern 1
        lbl00.Text = HourOn1(0).Text & ":" & MinOn1(0).Text
        lbl01.Text = HourOff1(0).Text & ":" & MinOff1(0).Text
        lbl02.Text = HourOn1(1).Text & ":" & MinOn1(1).Text
        lbl03.Text = HourOff1(1).Text & ":" & MinOff1(1).Text
        lbl04.Text = HourOn1(2).Text & ":" & MinOn1(2).Text
        lbl05.Text = HourOff1(2).Text & ":" & MinOff1(2).Text
        lbl06.Text = HourOn1(3).Text & ":" & MinOn1(3).Text
        lbl07.Text = HourOff1(3).Text & ":" & MinOff1(3).Text
        lbl08.Text = HourOn1(4).Text & ":" & MinOn1(4).Text
        lbl09.Text = HourOff1(4).Text & ":" & MinOff1(4).Text

        '''''Pattern 2
        lbl10.Text = HourOn2(0).Text & ":" & MinOn2(0).Text
        lbl11.Text = HourOff2(0).Text & ":" & MinOff2(0).Text
        lbl12.Text = HourOn2(1).Text & ":" & MinOn2(1).Text
        lbl13.Text = HourOff2(1).Text & ":" & MinOff2(1).Text
        lbl14.Text = HourOn2(2).Text & ":" & MinOn2(2).Text
        lbl15.Text = HourOff2(2).Text & ":" & MinOff2(2).Text
        lbl16.Text = HourOn2(3).Text & ":" & MinOn2(3).Text
        lbl17.Text = HourOff2(3).Text & ":" & MinOff2(3).Text
        lbl18.Text = HourOn2(4).Text & ":" & MinOn2(4).Text
        lbl19.Text = HourOff2(4).Text & ":" & MinOff2(4).Text

        '''''Pattern 3
        lbl20.Text = HourOn3(0).Text & ":" & MinOn3(0).Text
        lbl21.Text = HourOff3(0).Text & ":" & MinOff3(0).Text
        lbl22.Text = HourOn3(1).Text & ":" & MinOn3(1).Text
        lbl23.Text = HourOff3(1).Text & ":" & MinOff3(1).Text
        lbl24.Text = HourOn3(2).Text & ":" & MinOn3(2).Text
        lbl25.Text = HourOff3(2).Text & ":" & MinOff3(2).Text
        lbl26.Text = HourOn3(3).Text & ":" & MinOn3(3).Text
        lbl27.Text = HourOff3(3).Text & ":" & MinOff3(3).Text
        lbl28.Text = HourOn3(4).Text & ":" & MinOn3(4).Text
        lbl29.Text = HourOff3(4).Text & ":" & MinOff3(4).Text

        '''''Pattern 4
        lbl30.Text = HourOn4(0).Text & ":" & MinOn4(0).Text
        lbl31.Text = HourOff4(0).Text & ":" & MinOff4(0).Text
        lbl32.Text = HourOn4(1).Text & ":" & MinOn4(1).Text
        lbl33.Text = HourOff4(1).Text & ":" & MinOff4(1).Text
        lbl34.Text = HourOn4(2).Text & ":" & MinOn4(2).Text
        lbl35.Text = HourOff4(2).Text & ":" & MinOff4(2).Text
        lbl36.Text = HourOn4(3).Text & ":" & MinOn4(3).Text
        lbl37.Text = HourOff4(3).Text & ":" & MinOff4(3).Text
        lbl38.Text = HourOn4(4).Text & ":" & MinOn4(4).Text
        lbl39.Text = HourOff4(4).Text & ":" & MinOff4(4).Text

        '''''Pattern 5
        lbl40.Text = HourOn5(0).Text & ":" & MinOn5(0).Text
        lbl41.Text = HourOff5(0).Text & ":" & MinOff5(0).Text
        lbl42.Text = HourOn5(1).Text & ":" & MinOn5(1).Text
        lbl43.Text = HourOff5(1).Text & ":" & MinOff5(1).Text
        lbl44.Text = HourOn5(2).Text & ":" & MinOn5(2).Text
        lbl45.Text = HourOff5(2).Text & ":" & MinOff5(2).Text
        lbl46.Text = HourOn5(3).Text & ":" & MinOn5(3).Text
        lbl47.Text = HourOff5(3).Text & ":" & MinOff5(3).Text
        lbl48.Text = HourOn5(4).Text & ":" & MinOn5(4).Text
        lbl49.Text = HourOff5(4).Text & ":" & MinOff5(4).Text

        '''''Pattern 6
        lbl50.Text = HourOn6(0).Text & ":" & MinOn6(0).Text
        lbl51.Text = HourOff6(0).Text & ":" & MinOff6(0).Text
        lbl52.Text = HourOn6(1).Text & ":" & MinOn6(1).Text
        lbl53.Text = HourOff6(1).Text & ":" & MinOff6(1).Text
        lbl54.Text = HourOn6(2).Text & ":" & MinOn6(2).Text
        lbl55.Text = HourOff6(2).Text & ":" & MinOff6(2).Text
        lbl56.Text = HourOn6(3).Text & ":" & MinOn6(3).Text
        lbl57.Text = HourOff6(3).Text & ":" & MinOff6(3).Text
        lbl58.Text = HourOn6(4).Text & ":" & MinOn6(4).Text
        lbl59.Text = HourOff6(4).Text & ":" & MinOff6(4).Text

        '''''Pattern 7
        lbl60.Text = HourOn7(0).Text & ":" & MinOn7(0).Text
        lbl61.Text = HourOff7(0).Text & ":" & MinOff7(0).Text
        lbl62.Text = HourOn7(1).Text & ":" & MinOn7(1).Text
        lbl63.Text = HourOff7(1).Text & ":" & MinOff7(1).Text
        lbl64.Text = HourOn7(2).Text & ":" & MinOn7(2).Text
        lbl65.Text = HourOff7(2).Text & ":" & MinOff7(2).Text
        lbl66.Text = HourOn7(3).Text & ":" & MinOn7(3).Text
        lbl67.Text = HourOff7(3).Text & ":" & MinOff7(3).Text
        lbl68.Text = HourOn7(4).Text & ":" & MinOn7(4).Text
        lbl69.Text = HourOff7(4).Text & ":" & MinOff7(4).Text

        '''''Pattern 8
        lbl70.Text = HourOn8(0).Text & ":" & MinOn8(0).Text
        lbl71.Text = HourOff8(0).Text & ":" & MinOff8(0).Text
        lbl72.Text = HourOn8(1).Text & ":" & MinOn8(1).Text
        lbl73.Text = HourOff8(1).Text & ":" & MinOff8(1).Text
        lbl74.Text = HourOn8(2).Text & ":" & MinOn8(2).Text
        lbl75.Text = HourOff8(2).Text & ":" & MinOff8(2).Text
        lbl76.Text = HourOn8(3).Text & ":" & MinOn8(3).Text
        lbl77.Text = HourOff8(3).Text & ":" & MinOff8(3).Text
        lbl78.Text = HourOn8(4).Text & ":" & MinOn8(4).Text
        lbl79.Text = HourOff8(4).Text & ":" & MinOff8(4).Text

    End Sub

    Private Sub adminMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Login As New Form
        Login.Show()
    End Sub

    Private Sub btnUpdrecd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs on every change to lblTimer's text. The port is closed and the user told only when the
    ''' text matches "0:2:0" exactly, so a differently formatted value such as "0:02:00" does not
    ''' trigger it.
    ''' </summary>
    Private Sub lblTimer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTimer.TextChanged
        If Me.lblTimer.Text = "0:2:0" Then
            ' The port is closed before the message box appears, since MessageBox.Show blocks
            ' until the user dismisses it.
            DisconnectPort()
            MessageBox.Show("System timed out")
        End If


    End Sub

    ''' <summary>
    ''' Hovering a pattern box outlines it and shows its legend. The numbering is offset by one:
    ''' _pattern_0 pairs with Plegend1, and so on up to _pattern_7 with Plegend8.
    ''' </summary>
    Private Sub _pattern_0_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_0.MouseHover
        Me._pattern_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend1.Visible = True
    End Sub
    Private Sub _pattern_1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_1.MouseHover
        Me._pattern_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend2.Visible = True
    End Sub
    Private Sub _pattern_2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_2.MouseHover
        Me._pattern_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend3.Visible = True
    End Sub
    Private Sub _pattern_3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_3.MouseHover
        Me._pattern_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend4.Visible = True
    End Sub
    Private Sub _pattern_4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_4.MouseHover
        Me._pattern_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend5.Visible = True
    End Sub
    Private Sub _pattern_5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_5.MouseHover
        Me._pattern_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend6.Visible = True
    End Sub
    Private Sub _pattern_6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_6.MouseHover
        Me._pattern_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend7.Visible = True
    End Sub
    Private Sub _pattern_7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_7.MouseHover
        Me._pattern_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plegend8.Visible = True
    End Sub


    ''' <summary>
    ''' Undoes the hover effect for the same pairs: the border is removed and the legend hidden when
    ''' the mouse leaves.
    ''' </summary>
    Private Sub _pattern_0_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_0.MouseLeave
        Me._pattern_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend1.Visible = False
    End Sub
    Private Sub _pattern_1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_1.MouseLeave
        Me._pattern_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend2.Visible = False
    End Sub
    Private Sub _pattern_2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_2.MouseLeave
        Me._pattern_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend3.Visible = False
    End Sub
    Private Sub _pattern_3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_3.MouseLeave
        Me._pattern_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend4.Visible = False
    End Sub
    Private Sub _pattern_4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_4.MouseLeave
        Me._pattern_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend5.Visible = False
    End Sub
    Private Sub _pattern_5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_5.MouseLeave
        Me._pattern_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend6.Visible = False
    End Sub
    Private Sub _pattern_6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_6.MouseLeave
        Me._pattern_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend7.Visible = False
    End Sub
    Private Sub _pattern_7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _pattern_7.MouseLeave
        Me._pattern_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Plegend8.Visible = False
    End Sub

    Private Sub btnDwload1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload1.Click
        Dim variable As Short

        ' YesChanges is read right after SaveChanges and decides whether the prompt appears. With
        ' no pending changes, the download starts without clearing any fields here.
        SaveChanges()
        If YesChanges = True Then
            variable = MessageBox.Show("This action will clear your Patterns and Calendar." & _
            "Do you want to save your work before downloading?", _
            "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            ' MessageBox.Show returns a DialogResult whose Yes, No and Cancel values equal vbYes,
            ' vbNo and vbCancel, so comparing through the Short holds. Closing the dialog with its
            ' close box also returns Cancel.
            If variable = vbYes Then
                ' Saving comes before clearing, so the work is written out while it is still on
                ' screen.
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf variable = vbNo Then
                ClearfieldforDownload()
            ElseIf variable = vbCancel Then
                Exit Sub
            End If
        End If

        ' Hides the two line-1 pictures before the new attempt.
        PicE1.Visible = False
        PicT1.Visible = False
        telno = ""
        ' WhichTelno must be set before GetCalender, because the status and button helpers in this
        ' form pick their controls from it.
        WhichTelno = 1
        ' telno is reset and then filled from the line-1 phone box, so a blank box leaves telno as
        ' an empty string.
        telno = mskTel1a.Text
        GetCalender()

    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetCalender()
    End Sub

    ''' <summary>
    ''' Sets the current line's download button opposite to the port state: enabled while
    ''' OpenCOmmPort is closed, disabled while it is open. For example, with WhichTelno 3 and the
    ''' port open, btnDwload3 becomes disabled.
    ''' </summary>
    Sub enableDwloadBt()

        ' Only one branch runs, and a WhichTelno outside 1 to 8 leaves every button unchanged.
        If WhichTelno = 1 Then
            btnDwload1.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 2 Then
            btnDwload2.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 3 Then
            btnDwload3.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 4 Then
            btnDwload4.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 5 Then
            btnDwload5.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 6 Then
            btnDwload6.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 7 Then
            btnDwload7.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 8 Then
            btnDwload8.Enabled = Not OpenCOmmPort.IsOpen
        End If
    End Sub

    ''' <summary>
    ''' Marks the current line as connecting: its status label turns bold blue, and the parent
    ''' form's status strip names the line number. New Font(existing, style) keeps the label's font
    ''' family and size and changes only the style.
    ''' </summary>
    Sub showDwloadstatus1()
        If WhichTelno = 1 Then
            lblStatus1.ForeColor = System.Drawing.Color.Blue
            lblStatus1.Font = New Font(lblStatus1.Font, FontStyle.Bold)
            lblStatus1.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 1.."
        ElseIf WhichTelno = 2 Then
            lblStatus2.ForeColor = System.Drawing.Color.Blue
            lblStatus2.Font = New Font(lblStatus2.Font, FontStyle.Bold)
            lblStatus2.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 2.."
        ElseIf WhichTelno = 3 Then
            lblStatus3.ForeColor = System.Drawing.Color.Blue
            lblStatus3.Font = New Font(lblStatus3.Font, FontStyle.Bold)
            lblStatus3.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 3.."
        ElseIf WhichTelno = 4 Then
            lblStatus4.ForeColor = System.Drawing.Color.Blue
            lblStatus4.Font = New Font(lblStatus4.Font, FontStyle.Bold)
            lblStatus4.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 4.."
        ElseIf WhichTelno = 5 Then
            lblStatus5.ForeColor = System.Drawing.Color.Blue
            lblStatus5.Font = New Font(lblStatus5.Font, FontStyle.Bold)
            lblStatus5.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 5.."
        ElseIf WhichTelno = 6 Then
            lblStatus6.ForeColor = System.Drawing.Color.Blue
            lblStatus6.Font = New Font(lblStatus6.Font, FontStyle.Bold)
            lblStatus6.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 6.."
        ElseIf WhichTelno = 7 Then
            lblStatus7.ForeColor = System.Drawing.Color.Blue
            lblStatus7.Font = New Font(lblStatus7.Font, FontStyle.Bold)
            lblStatus7.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 7.."
        ElseIf WhichTelno = 8 Then
            lblStatus8.ForeColor = System.Drawing.Color.Blue
            lblStatus8.Font = New Font(lblStatus8.Font, FontStyle.Bold)
            lblStatus8.Text = "Connecting..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connecting to Pulsa 8.."
        End If

    End Sub

    Sub showinterstatus1()
        If WhichTelno = 1 Then
            lblStatus1.ForeColor = System.Drawing.Color.Blue
            lblStatus1.Font = New Font(lblStatus1.Font, FontStyle.Bold)
            lblStatus1.Text = "Interrogating ----->"
            mskTel1a.BackColor = System.Drawing.Color.Blue
            mskTel1a.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 1.."
        ElseIf WhichTelno = 2 Then
            lblStatus2.ForeColor = System.Drawing.Color.Blue
            lblStatus2.Font = New Font(lblStatus2.Font, FontStyle.Bold)
            lblStatus2.Text = "Interrogating ----->"
            mskTel2.BackColor = System.Drawing.Color.Blue
            mskTel2.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 2.."
        ElseIf WhichTelno = 3 Then
            lblStatus3.ForeColor = System.Drawing.Color.Blue
            lblStatus3.Font = New Font(lblStatus3.Font, FontStyle.Bold)
            lblStatus3.Text = "Interrogating ----->"
            mskTel3.BackColor = System.Drawing.Color.Blue
            mskTel3.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 3.."
        ElseIf WhichTelno = 4 Then
            lblStatus4.ForeColor = System.Drawing.Color.Blue
            lblStatus4.Font = New Font(lblStatus4.Font, FontStyle.Bold)
            lblStatus4.Text = "Interrogating ----->"
            mskTel4.BackColor = System.Drawing.Color.Blue
            mskTel4.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 4.."
        ElseIf WhichTelno = 5 Then
            lblStatus5.ForeColor = System.Drawing.Color.Blue
            lblStatus5.Font = New Font(lblStatus5.Font, FontStyle.Bold)
            lblStatus5.Text = "Interrogating ----->"
            mskTel5.BackColor = System.Drawing.Color.Blue
            mskTel5.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 5.."
        ElseIf WhichTelno = 6 Then
            lblStatus6.ForeColor = System.Drawing.Color.Blue
            lblStatus6.Font = New Font(lblStatus6.Font, FontStyle.Bold)
            lblStatus6.Text = "Interrogating ----->"
            mskTel6.BackColor = System.Drawing.Color.Blue
            mskTel6.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 6.."
        ElseIf WhichTelno = 7 Then
            lblStatus7.ForeColor = System.Drawing.Color.Blue
            lblStatus7.Font = New Font(lblStatus7.Font, FontStyle.Bold)
            lblStatus7.Text = "Interrogating ----->"
            mskTel7.BackColor = System.Drawing.Color.Blue
            mskTel7.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 7.."
        ElseIf WhichTelno = 8 Then
            lblStatus8.ForeColor = System.Drawing.Color.Blue
            lblStatus8.Font = New Font(lblStatus8.Font, FontStyle.Bold)
            lblStatus8.Text = "Interrogating ----->"
            mskTel8.BackColor = System.Drawing.Color.Blue
            mskTel8.ForeColor = System.Drawing.Color.White
            frmMDIParent.ToolStripStatusLbl.Text = "Interrogating Pulsa 8.."
        End If

    End Sub

    ''' <summary>
    ''' Returns the current line's controls to their resting look after an interrogation: the status
    ''' reads "Not Selected" in a regular font, and the parent strip shows "Ready". Color.Empty
    ''' clears the explicit colour, so each control falls back to its default or parent colour.
    ''' </summary>
    Sub showinterstatussucess()
        If WhichTelno = 1 Then
            lblStatus1.ForeColor = System.Drawing.Color.Empty
            lblStatus1.Font = New Font(lblStatus1.Font, FontStyle.Regular)
            lblStatus1.Text = "Not Selected"
            mskTel1a.BackColor = System.Drawing.Color.Empty
            mskTel1a.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 2 Then
            lblStatus2.ForeColor = System.Drawing.Color.Empty
            lblStatus2.Font = New Font(lblStatus2.Font, FontStyle.Regular)
            lblStatus2.Text = "Not Selected"
            mskTel2.BackColor = System.Drawing.Color.Empty
            mskTel2.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 3 Then
            lblStatus3.ForeColor = System.Drawing.Color.Empty
            lblStatus3.Font = New Font(lblStatus3.Font, FontStyle.Regular)
            lblStatus3.Text = "Not Selected"
            mskTel3.BackColor = System.Drawing.Color.Empty
            mskTel3.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 4 Then
            lblStatus4.ForeColor = System.Drawing.Color.Empty
            lblStatus4.Font = New Font(lblStatus4.Font, FontStyle.Regular)
            lblStatus4.Text = "Not Selected"
            mskTel4.BackColor = System.Drawing.Color.Empty
            mskTel4.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 5 Then
            lblStatus5.ForeColor = System.Drawing.Color.Empty
            lblStatus5.Font = New Font(lblStatus5.Font, FontStyle.Regular)
            lblStatus5.Text = "Not Selected"
            mskTel5.BackColor = System.Drawing.Color.Empty
            mskTel5.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 6 Then
            lblStatus6.ForeColor = System.Drawing.Color.Empty
            lblStatus6.Font = New Font(lblStatus6.Font, FontStyle.Regular)
            lblStatus6.Text = "Not Selected"
            mskTel6.BackColor = System.Drawing.Color.Empty
            mskTel6.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 7 Then
            lblStatus7.ForeColor = System.Drawing.Color.Empty
            lblStatus7.Font = New Font(lblStatus7.Font, FontStyle.Regular)
            lblStatus7.Text = "Not Selected"
            mskTel7.BackColor = System.Drawing.Color.Empty
            mskTel7.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        ElseIf WhichTelno = 8 Then
            lblStatus8.ForeColor = System.Drawing.Color.Empty
            lblStatus8.Font = New Font(lblStatus8.Font, FontStyle.Regular)
            lblStatus8.Text = "Not Selected"
            mskTel8.BackColor = System.Drawing.Color.Empty
            mskTel8.ForeColor = System.Drawing.Color.Empty
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
        End If

    End Sub
    ''' <summary>
    ''' Sets the current line's button to match the port state, the reverse of enableDwloadBt:
    ''' enabled while OpenCOmmPort is open and disabled while it is closed. The result follows the
    ''' port state at the moment of the call, and as in enableDwloadBt, a WhichTelno outside 1 to 8
    ''' changes nothing.
    ''' </summary>
    Sub disableDwloadBt()

        If WhichTelno = 1 Then
            btnDwload1.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 2 Then
            btnDwload2.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 3 Then
            btnDwload3.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 4 Then
            btnDwload4.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 5 Then
            btnDwload5.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 6 Then
            btnDwload6.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 7 Then
            btnDwload7.Enabled = OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 8 Then
            btnDwload8.Enabled = OpenCOmmPort.IsOpen
        End If
    End Sub



End Class
