' Handles the download buttons for units 2 to 8, the switches between the interrogation, locations
' and calendar layouts, the expiry-date colouring, the duplicate check on mskTel1a and the showing
' of pattern boxes. Each download handler first lets the user save or clear the current work. It
' then sets the shared fields telno and WhichTelno from its own unit's number field and calls
' GetCalender. The layout methods share CurrentTab and TabCopy: tab 3 carries the interrogation
' and locations layouts, and tab 0 carries the calendar. The rest are small event handlers that
' open other forms or adjust one control from another.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.OleDb
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents TabModem As System.Windows.Forms.TabPage
    Public WithEvents MskExt As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' PicE and PicT come in one pair per unit, 2 to 8, and each download handler hides its own
    ''' unit's pair before it downloads.
    ''' </summary>
    Public WithEvents PicE8 As System.Windows.Forms.PictureBox
    Public WithEvents PicT8 As System.Windows.Forms.PictureBox
    Public WithEvents PicE7 As System.Windows.Forms.PictureBox
    Public WithEvents PicT7 As System.Windows.Forms.PictureBox
    Public WithEvents PicE6 As System.Windows.Forms.PictureBox
    Public WithEvents PicT6 As System.Windows.Forms.PictureBox
    Public WithEvents PicE5 As System.Windows.Forms.PictureBox
    Public WithEvents PicE4 As System.Windows.Forms.PictureBox
    Public WithEvents PicT5 As System.Windows.Forms.PictureBox
    Public WithEvents PicE3 As System.Windows.Forms.PictureBox
    Public WithEvents PicT4 As System.Windows.Forms.PictureBox
    Public WithEvents PicE2 As System.Windows.Forms.PictureBox
    Public WithEvents PicT3 As System.Windows.Forms.PictureBox
    Public WithEvents PicT2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Timermenu_Tick below turns this timer off before it opens the menu dialog.
    ''' </summary>
    Public WithEvents Timermenu As System.Windows.Forms.Timer

#Region "Deploy modem(Sim-Mod-PI)"
    ''' <summary>
    ''' Downloads for unit 2. The handlers for units 3 to 8 repeat this flow and change only the
    ''' unit number, its number field and its picture pair.
    ''' </summary>
    Private Sub btnDwload2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload2.Click

        Dim MsgSave As Short
        ' SaveChanges runs before YesChanges is read, so the prompt appears only when YesChanges
        ' is True afterwards. When it is False, ClearfieldforDownload is not called and the
        ' download goes ahead straight away.
        SaveChanges()
        If YesChanges = True Then
            ' The DialogResult is stored in a Short. Cancel, which a YesNoCancel box also returns
            ' when it is closed from the title bar, leaves the form as it was with no download.
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                ' Saving comes before clearing, so the saved copy still holds the patterns and
                ' calendar that ClearfieldforDownload then wipes.
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        ' Hides unit 2's two indicators so they reflect only the download about to start.
        PicE2.Visible = False
        PicT2.Visible = False
        telno = ""
        ' WhichTelno names the unit and telno carries its number; both are set before GetCalender
        ' runs.
        WhichTelno = 2
        telno = mskTel2.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow as btnDwload2_Click for unit 3, using mskTel3, WhichTelno 3 and PicE3/PicT3.
    ''' </summary>
    Private Sub btnDwload3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload3.Click
        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE3.Visible = False
        PicT3.Visible = False
        telno = ""
        WhichTelno = 3
        ' This is the only download handler in this class that switches to the wait cursor.
        Cursor.Current = Cursors.WaitCursor
        telno = mskTel3.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow for unit 4, using mskTel4, WhichTelno 4 and PicE4/PicT4.
    ''' </summary>
    Private Sub btnDwload4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload4.Click
        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE4.Visible = False
        PicT4.Visible = False
        telno = ""
        WhichTelno = 4
        telno = mskTel4.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow for unit 5, using mskTel5, WhichTelno 5 and PicE5/PicT5.
    ''' </summary>
    Private Sub btnDwload5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload5.Click

        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE5.Visible = False
        PicT5.Visible = False
        telno = ""
        WhichTelno = 5
        telno = mskTel5.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow for unit 6, using mskTel6, WhichTelno 6 and PicE6/PicT6.
    ''' </summary>
    Private Sub btnDwload6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload6.Click
        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE6.Visible = False
        PicT6.Visible = False
        telno = ""
        WhichTelno = 6
        telno = mskTel6.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow for unit 7, using mskTel7, WhichTelno 7 and PicE7/PicT7.
    ''' </summary>
    Private Sub btnDwload7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload7.Click
        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE7.Visible = False
        PicT7.Visible = False
        telno = ""
        WhichTelno = 7
        telno = mskTel7.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Same flow for unit 8, using mskTel8, WhichTelno 8 and PicE8/PicT8.
    ''' </summary>
    Private Sub btnDwload8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwload8.Click
        Dim MsgSave As Short
        SaveChanges()
        If YesChanges = True Then
            MsgSave = MessageBox.Show("This action will clear your Patterns and Calendar." _
                                         & "Do you want to save your work before downloading?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If MsgSave = System.Windows.Forms.DialogResult.Yes Then
                SaveCalendarAs()
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.No Then
                ClearfieldforDownload()
            ElseIf MsgSave = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        PicE8.Visible = False
        PicT8.Visible = False
        telno = ""
        WhichTelno = 8
        telno = mskTel8.Text
        GetCalender()

    End Sub
    ''' <summary>
    ''' Moves to tab 3 with the GSM caption, but unlike InterrogationMode it neither sets
    ''' lblinterr's text nor shows the interrogation panels.
    ''' </summary>
    Public Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' TabCopy is taken before the check, so when tab 3 is already selected TabCopy also
        ' becomes 3.
        TabCopy = CurrentTab
        If CurrentTab = 3 Then
            Exit Sub
        Else
            CurrentTab = 3
            SSTab1.SelectedIndex = CurrentTab
            _SSTab1_TabPage0.Text = ""
            _SSTab1_TabPage1.Text = ""
            _SSTab1_TabPage2.Text = ""
            TabModem.Text = "GSM"
            GroupBDeploy.Visible = False
            lblinterr.Visible = True
            lblon.Visible = False
        End If

    End Sub
    Public Sub LocationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InterrogationMode()

    End Sub
    ''' <summary>
    ''' Switches to the interrogation layout on tab 3 unless CurrentTab is already 3. LocationsMode
    ''' also leaves CurrentTab at 3, so calling this straight after it exits early and the panels
    ''' stay hidden. InterrogationMode1 has no such guard.
    ''' </summary>
    Public Sub InterrogationMode()
        TabCopy = CurrentTab
        If CurrentTab = 3 Then
            Exit Sub
        Else
            CurrentTab = 3
            ' Only the GSM tab keeps a caption; the other three captions are blanked.
            SSTab1.SelectedIndex = CurrentTab
            _SSTab1_TabPage0.Text = ""
            _SSTab1_TabPage1.Text = ""
            _SSTab1_TabPage2.Text = ""
            TabModem.Text = "GSM"
            GroupBDeploy.Visible = False
            lblinterr.Visible = True
            lblinterr.Text = "Interrogation Mode"
            lblon.Visible = False

            Panel14.Visible = True
            Panelsentto.Visible = True
            GroupBox7.Visible = True
            Grouptimer.Visible = True
            ProgressGSm.Visible = True
            Chkext.Visible = True
            MskExt.Visible = True
            ChkSelectAll.Visible = True
            ' The timer display starts again from zero each time the layout is entered.
            lblTimer.Text = "0:0:0"
        End If
    End Sub

    ''' <summary>
    ''' Builds the same layout as InterrogationMode, but always, whatever CurrentTab holds, and
    ''' without touching TabCopy. It also puts pInventory back at its interrogation position.
    ''' </summary>
    Public Sub InterrogationMode1()
        CurrentTab = 3
        SSTab1.SelectedIndex = CurrentTab
        _SSTab1_TabPage0.Text = ""
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""
        TabModem.Text = "GSM"
        GroupBDeploy.Visible = False
        lblinterr.Visible = True
        lblinterr.Text = "Interrogation Mode"
        lblon.Visible = False

        Panel14.Visible = True
        Panelsentto.Visible = True
        GroupBox7.Visible = True
        Grouptimer.Visible = True
        ProgressGSm.Visible = True
        Chkext.Visible = True
        MskExt.Visible = True
        ChkSelectAll.Visible = True
        lblTimer.Text = "0:0:0"

        ' LocationsMode places pInventory at (125, 33). This undoes that shift once the
        ' interrogation controls are shown again.
        pInventory.Location = New Point(78, 33)

    End Sub
    ''' <summary>
    ''' Uses the same tab 3 as interrogation but hides the eight controls that InterrogationMode1
    ''' shows, then moves pInventory right to (125, 33).
    ''' </summary>
    Public Sub LocationsMode()
        CurrentTab = 3
        SSTab1.SelectedIndex = CurrentTab
        _SSTab1_TabPage0.Text = ""
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""
        TabModem.Text = "GSM"
        GroupBDeploy.Visible = False
        lblinterr.Visible = True
        lblinterr.Text = "Locations Mode"
        lblon.Visible = False
        Panel14.Visible = False
        Panelsentto.Visible = False
        GroupBox7.Visible = False
        Grouptimer.Visible = False
        ProgressGSm.Visible = False
        Chkext.Visible = False
        MskExt.Visible = False
        ChkSelectAll.Visible = False

        pInventory.Location = New Point(125, 33)
    End Sub
    ''' <summary>
    ''' Returns to tab 0 with only the Definition caption, including a blanked GSM caption.
    ''' lblinterr still reads Interrogation Mode and the interrogation controls are shown. TabCopy
    ''' and pInventory are not changed here.
    ''' </summary>
    Public Sub showCalendar()
        CurrentTab = 0
        SSTab1.SelectedIndex = CurrentTab
        _SSTab1_TabPage0.Text = "Definition "
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""
        TabModem.Text = ""
        GroupBDeploy.Visible = False
        lblinterr.Visible = True
        lblinterr.Text = "Interrogation Mode"
        lblon.Visible = False

        Panel14.Visible = True
        Panelsentto.Visible = True
        GroupBox7.Visible = True
        Grouptimer.Visible = True
        ProgressGSm.Visible = True
        Chkext.Visible = True
        MskExt.Visible = True
        ChkSelectAll.Visible = True
    End Sub
    Public Sub LogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens FrmLog modally, so the main window waits until it closes.
        FrmLog.ShowDialog()

    End Sub
    ''' <summary>
    ''' Colours the unit 1 expiry label whenever its text changes. The handlers for labels 2 to 8
    ''' work the same way.
    ''' </summary>
    Private Sub lblexp1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp1.TextChanged

        Dim diff As String
        Try

            Dim DateToday As Date
            ' The label text is converted to a Date implicitly. Text that does not parse throws,
            ' the empty Catch takes it, and the colour stays as it was.
            DateToday = lblexp1.Text
            ' Counts whole days from now to the expiry date. The week arguments only matter for
            ' week intervals. The Long result is stored in a String.
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            ' The String diff is compared to 15 as a number. An expiry about 30 days ahead stays
            ' black. One 10 days ahead, or any past date, which gives a negative count, turns red.
            If diff < 15 Then
                lblexp1.ForeColor = Color.Red
            Else
                lblexp1.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp2.
    ''' </summary>
    Private Sub lblexp2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp2.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp2.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp2.ForeColor = Color.Red
            Else
                lblexp2.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp3.
    ''' </summary>
    Private Sub lblexp3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp3.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp3.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp3.ForeColor = Color.Red
            Else
                lblexp3.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp4.
    ''' </summary>
    Private Sub lblexp4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp4.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp4.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp4.ForeColor = Color.Red
            Else
                lblexp4.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp5.
    ''' </summary>
    Private Sub lblexp5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp5.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp5.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp5.ForeColor = Color.Red
            Else
                lblexp5.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp6.
    ''' </summary>
    Private Sub lblexp6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp6.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp6.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp6.ForeColor = Color.Red
            Else
                lblexp6.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp7.
    ''' </summary>
    Private Sub lblexp7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp7.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp7.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp7.ForeColor = Color.Red
            Else
                lblexp7.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same expiry colouring for lblexp8.
    ''' </summary>
    Private Sub lblexp8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblexp8.TextChanged
        Dim diff As String
        Try

            Dim DateToday As Date
            DateToday = lblexp8.Text
            diff = DateDiff(DateInterval.Day, Now, DateToday, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


            If diff < 15 Then
                lblexp8.ForeColor = Color.Red
            Else
                lblexp8.ForeColor = Color.Black


            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Timermenu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The timer is turned off first. A modal dialog keeps pumping messages, so a still-running
        ' timer would keep ticking and open further menu dialogs on top of this one.
        Timermenu.Enabled = False
        FrmMenu.ShowDialog()
    End Sub
    Private Sub btnDmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDmenu.Click
        ' The main window is hidden, not closed, before OpenMainMenu runs.
        Me.Hide()
        OpenMainMenu()

    End Sub
#End Region
    Private Sub timeexit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each tick lowers opacity by one hundredth, so from full opacity the fade takes about 100
        ' ticks. The form is disposed once opacity reads zero.
        Opacity = Opacity - 0.01
        If Opacity = 0 Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Checks mskTel1a for a clash with the other unit numbers. It returns False after the first
    ''' match, with both fields shown in yellow and a message. It returns True and resets the
    ''' fields to white otherwise.
    ''' </summary>
    Function ValidatemskTel1a() As Boolean

        ' myTelno(0) holds mskTel1a and myTelno(1) to (7) hold mskTel2 to mskTel8. myFields leaves
        ' out mskTel1a, so the field for myTelno(i) is myFields(i - 1).
        Dim i As Short
        Dim myTelno(7) As String
        Dim myFields() As Control = {Me.mskTel2, Me.mskTel3, Me.mskTel4, Me.mskTel5, Me.mskTel6, Me.mskTel7, Me.mskTel8}
        myTelno(0) = Me.mskTel1a.Text
        myTelno(1) = Me.mskTel2.Text
        myTelno(2) = Me.mskTel3.Text
        myTelno(3) = Me.mskTel4.Text
        myTelno(4) = Me.mskTel5.Text
        myTelno(5) = Me.mskTel6.Text
        myTelno(6) = Me.mskTel7.Text
        myTelno(7) = Me.mskTel8.Text
        ' An empty mskTel1a skips the comparison and falls through to the white reset and True.
        If myTelno(0) <> "" Then
            i = 1
            ' i runs from 1 to 7, so myTelno(1) to myTelno(7) are compared in this loop.
            While i <= 7
                ' Empty fields among 2 to 8 cannot match a non-empty mskTel1a. Fields 2 to 8 are
                ' not compared with each other.
                If myTelno(0) = myTelno(i) Then
                    Me.mskTel1a.BackColor = Color.Yellow
                    ' For example, i = 3 compares with mskTel4 and colours myFields(2), which is
                    ' mskTel4.
                    myFields(i - 1).BackColor = Color.Yellow
                    MessageBox.Show("Duplicate")
                    Return (False)
                ElseIf myTelno(0) = myTelno(2) Then
                    Me.mskTel1a.BackColor = Color.Yellow
                    Me.mskTel3.BackColor = Color.Yellow
                    MessageBox.Show("Duplicate")
                    Return (False)

                End If
                i = i + 1
            End While
        End If
        ' Only a passing check clears the yellow, so the highlights from a failed check stay until
        ' the next call that returns True.
        Me.mskTel1a.BackColor = Color.White
        For Each fld As Control In myFields
            fld.BackColor = Color.White
        Next
        Return (True)
    End Function

    ''' <summary>
    ''' pattern(0) is shown only while MinOff1(0) has every mask position filled; a partly typed
    ''' value hides it. Each MinOffN handler below drives pattern(N - 1) the same way.
    ''' </summary>
    Private Sub _MinOff1_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff1_0.TextChanged
        If Me.MinOff1(0).MaskFull = True Then
            pattern(0).Visible = True
        Else
            pattern(0).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' MinOff2(0) controls pattern(1).
    ''' </summary>
    Private Sub _MinOff2_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff2_0.TextChanged

        If Me.MinOff2(0).MaskFull = True Then
            pattern(1).Visible = True
        Else
            pattern(1).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' MinOff3(0) controls pattern(2).
    ''' </summary>
    Private Sub _MinOff3_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff3_0.TextChanged

        If Me.MinOff3(0).MaskFull = True Then
            pattern(2).Visible = True
        Else
            pattern(2).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' MinOff4(0) controls pattern(3).
    ''' </summary>
    Private Sub _MinOff4_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff4_0.TextChanged

        If Me.MinOff4(0).MaskFull = True Then
            pattern(3).Visible = True
        Else
            pattern(3).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' MinOff5(0) controls pattern(4).
    ''' </summary>
    Private Sub _MinOff5_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff5_0.TextChanged

        If Me.MinOff5(0).MaskFull = True Then
            pattern(4).Visible = True
        Else
            pattern(4).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' MinOff6(0) controls pattern(5).
    ''' </summary>
    Private Sub _MinOff6_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff6_0.TextChanged

        If Me.MinOff6(0).MaskFull = True Then
            pattern(5).Visible = True
        Else
            pattern(5).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' MinOff7(0) controls pattern(6).
    ''' </summary>
    Private Sub _MinOff7_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff7_0.TextChanged

        If Me.MinOff7(0).MaskFull = True Then
            pattern(6).Visible = True
        Else
            pattern(6).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' MinOff8(0) controls pattern(7).
    ''' </summary>
    Private Sub _MinOff8_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _MinOff8_0.TextChanged

        If Me.MinOff8(0).MaskFull = True Then
            pattern(7).Visible = True
        Else
            pattern(7).Visible = False
        End If

    End Sub

    Public Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Show is not modal, unlike the log dialog, so the main window stays usable while
        ' FrmBackup is open.
        FrmBackup.Show()
    End Sub


    Private Sub btnpower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpower.Click


        ' A new CalculateKwph is made on each click, so nothing is kept from one click to the
        ' next.
        Dim cKwph As New CalculateKwph

        cKwph.ConvAndCountDates()

    End Sub

    Private Sub mskTel1v_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mskTel1v.KeyPress

        ' A Tab key press is consumed here and focus goes straight to mskTel1a instead of the next
        ' control in tab order.
        If e.KeyChar = vbTab Then
            e.Handled = True
            mskTel1a.Focus()
        End If

    End Sub
End Class
