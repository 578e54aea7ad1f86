' Runs the form's deployment-mode screen: the Leave handlers for pattern labels 3 to 7 hide an
' unnamed pattern and clear its day's time boxes, and a telephone Leave handler rejects duplicate
' numbers. BtnModem_Click checks for a stored location and a chosen port, saves the current tab
' into TabCopy and calls Deployment_Mode to switch to the GSM tab; BtnMback_Click uses TabCopy to
' return. BtnMdeploy_Click counts allocated dates, dials the modem, sends the data and records the
' deployment time. DisconnectPort closes the port and resets the screen.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label index 3 goes with pattern(3), the day-4 time boxes and label 4, so each handler works
    ''' one step behind its label's number. Nothing changes while a download or a file load fills
    ''' the boxes.
    ''' </summary>
    Private Sub _PatternLabelTxt_3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_3.Leave

        ' A Short used as a flag: it starts at 0, and under Option Strict Off assigning True
        ' stores -1, which later compares equal to True.
        Dim mHidePattern As Short

        If downloading = True Then Exit Sub

        If fileopened = True Then
            Exit Sub
        End If

        'TO CHECK IF IT IS EMPTY AND NO DEFAULT VALUES WERE RESTORED


        If _PatternLabelTxt_3.Text = "" And _HourOn4_0.Enabled = True Then
            ' This only runs when the label is blank and the first day-4 on-hour box is enabled,
            ' meaning the day still has usable times. Answering No puts focus back on the label
            ' and leaves everything unchanged.
            If MessageBox.Show("Times will be cleared in [" & 4 & "], if description is not entered. " & vbNewLine & " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                _PatternLabelTxt_3.Focus()
                Exit Sub
            End If
            mHidePattern = True
        End If

        If mHidePattern = True Then
            ' The pattern is hidden before DayVisible runs, so DayVisible sees the new visibility
            ' when it refreshes the day display.
            pattern(3).Visible = False
            DayVisible()
            'CLEAR TIMES FOR DAY 4
            For J As Short = 0 To 4
                ' All five time rows (J = 0 to 4) of day 4 are disabled, lose their highlight
                ' colour and are emptied, so no old times stay behind for a hidden pattern.
                HourOn4(J).Enabled = False
                HourOff4(J).Enabled = False
                MinOn4(J).Enabled = False
                MinOff4(J).Enabled = False
                HourOn4(J).BackColor = Color.Empty
                HourOff4(J).BackColor = Color.Empty
                MinOn4(J).BackColor = Color.Empty
                MinOff4(J).BackColor = Color.Empty
                HourOn4(J).Text = ""
                HourOff4(J).Text = ""
                MinOn4(J).Text = ""
                MinOff4(J).Text = ""
            Next J

            ' The next label is locked only while it is still empty, so a following pattern that
            ' already has a description stays editable.
            If PatternLabelTxt.Item(4).Text = "" Then
                PatternLabelTxt.Item(4).Enabled = False
                PatternLabelTxt.Item(4).BackColor = Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the label-3 handler, moved one step: label 4 guards pattern(4), the day-5 boxes
    ''' and label 5. Its prompt shows no warning icon.
    ''' </summary>
    Private Sub _PatternLabelTxt_4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_4.Leave

        ' ///////////////////////////////////////////////////////////////////////////////////
        ' //////   HIDES PATTERN IF NO DESCRIPTION ///////////////////////////////////////////
        ' ///////////////////////////////////////////////////////////////////////////////////
        Dim mHidePattern As Short

        If downloading = True Then Exit Sub


        If fileopened = True Then
            Exit Sub
        End If


        'TO CHECK IF IT IS EMPTY AND NO DEFAULT VALUES WERE RESTORED


        If _PatternLabelTxt_4.Text = "" And _HourOn5_0.Enabled = True Then
            If MessageBox.Show("Times will be cleared in [" & 5 & "], if description is not entered. " & vbNewLine & " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo) = DialogResult.No Then
                _PatternLabelTxt_4.Focus()
                Exit Sub
            End If

            ' Reached only after the user agrees, or the confirm above has already left the
            ' method.
            mHidePattern = True
        End If


        If mHidePattern = True Then
            pattern(4).Visible = False
            DayVisible()
            'CLEAR TIMES FOR DAY 5
            For J As Short = 0 To 4
                HourOn5(J).Enabled = False
                HourOff5(J).Enabled = False
                MinOn5(J).Enabled = False
                MinOff5(J).Enabled = False
                HourOn5(J).BackColor = Color.Empty
                HourOff5(J).BackColor = Color.Empty
                MinOn5(J).BackColor = Color.Empty
                MinOff5(J).BackColor = Color.Empty
                HourOn5(J).Text = ""
                HourOff5(J).Text = ""
                MinOn5(J).Text = ""
                MinOff5(J).Text = ""
            Next J
            '------------------------------------------------------------------------
            If PatternLabelTxt.Item(5).Text = "" Then
                PatternLabelTxt.Item(5).Enabled = False
                PatternLabelTxt.Item(5).BackColor = Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow for label 5, which guards pattern(5), the day-6 time boxes and label 6.
    ''' </summary>
    Private Sub _PatternLabelTxt_5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_5.Leave

        ' ///////////////////////////////////////////////////////////////////////////////////
        ' //////   HIDES PATTERN IF NO DESCRIPTION ///////////////////////////////////////////
        ' ///////////////////////////////////////////////////////////////////////////////////
        Dim mHidePattern As Short


        If downloading = True Then Exit Sub


        If fileopened = True Then
            Exit Sub
        End If


        'TO CHECK IF IT IS EMPTY AND NO DEFAULT VALUES WERE RESTORED

        If _PatternLabelTxt_5.Text = "" And _HourOn6_0.Enabled = True Then

            If MessageBox.Show("Times will be cleared in [" & 6 & "], if description is not entered. " & vbNewLine & " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                _PatternLabelTxt_5.Focus()
                Exit Sub
            End If

            mHidePattern = True
        End If

        If mHidePattern = True Then
            pattern(5).Visible = False
            DayVisible()
            'CLEAR TIMES FOR DAY 6
            For J As Short = 0 To 4
                HourOn6(J).Enabled = False
                HourOff6(J).Enabled = False
                MinOn6(J).Enabled = False
                MinOff6(J).Enabled = False
                HourOn6(J).BackColor = Color.Empty
                HourOff6(J).BackColor = Color.Empty
                MinOn6(J).BackColor = Color.Empty
                MinOff6(J).BackColor = Color.Empty
                HourOn6(J).Text = ""
                HourOff6(J).Text = ""
                MinOn6(J).Text = ""
                MinOff6(J).Text = ""
            Next J

            If PatternLabelTxt.Item(6).Text = "" Then
                PatternLabelTxt.Item(6).Enabled = False
                PatternLabelTxt.Item(6).BackColor = Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow for label 6, which guards pattern(6), the day-7 time boxes and label 7.
    ''' </summary>
    Private Sub _PatternLabelTxt_6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_6.Leave

        ' ///////////////////////////////////////////////////////////////////////////////////
        ' //////   HIDES PATTERN IF NO DESCRIPTION ///////////////////////////////////////////
        ' ///////////////////////////////////////////////////////////////////////////////////
        Dim mHidePattern As Short

        If downloading = True Then Exit Sub


        If fileopened = True Then
            Exit Sub
        End If

        'TO CHECK IF IT IS EMPTY AND NO DEFAULT VALUES WERE RESTORED

        If _PatternLabelTxt_6.Text = "" And _HourOn7_0.Enabled = True Then
            If MessageBox.Show("Times will be cleared in [" & 7 & "], if description is not entered. " & vbNewLine & " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                _PatternLabelTxt_6.Focus()
                Exit Sub
            End If

            mHidePattern = True
        End If

        If mHidePattern = True Then
            pattern(6).Visible = False
            DayVisible()
            'CLEAR TIMES FOR DAY 7
            For J As Short = 0 To 4
                HourOn7(J).Enabled = False
                HourOff7(J).Enabled = False
                MinOn7(J).Enabled = False
                MinOff7(J).Enabled = False
                HourOn7(J).BackColor = Color.Empty
                HourOff7(J).BackColor = Color.Empty
                MinOn7(J).BackColor = Color.Empty
                MinOff7(J).BackColor = Color.Empty
                HourOn7(J).Text = ""
                HourOff7(J).Text = ""
                MinOn7(J).Text = ""
                MinOff7(J).Text = ""
            Next J
            '------------------------------------------------------------------------
            If PatternLabelTxt.Item(7).Text = "" Then
                PatternLabelTxt.Item(7).Enabled = False
                PatternLabelTxt.Item(7).BackColor = Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Label 7 guards pattern(7) and the day-8 boxes. Unlike the earlier handlers, there is no
    ''' following label to lock afterwards.
    ''' </summary>
    Private Sub _PatternLabelTxt_7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_7.Leave

        ' ///////////////////////////////////////////////////////////////////////////////////
        ' //////   HIDES PATTERN IF NO DESCRIPTION ///////////////////////////////////////////
        ' ///////////////////////////////////////////////////////////////////////////////////


        Dim mHidePattern As Short

        If downloading = True Then Exit Sub


        If fileopened = True Then
            Exit Sub
        End If


        'TO CHECK IF IT IS EMPTY AND NO DEFAULT VALUES WERE RESTORED

        If _PatternLabelTxt_7.Text = "" And _HourOn8_0.Enabled = True Then


            If MessageBox.Show("Times will be cleared in [" & 8 & "], if description is not entered. " & vbNewLine & " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                _PatternLabelTxt_7.Focus()
                Exit Sub
            End If

            mHidePattern = True
        End If


        If mHidePattern = True Then
            pattern(7).Visible = False
            DayVisible()
            'CLEAR TIMES FOR DAY 8
            For J As Short = 0 To 4
                HourOn8(J).Enabled = False
                HourOff8(J).Enabled = False
                MinOn8(J).Enabled = False
                MinOff8(J).Enabled = False
                HourOn8(J).BackColor = Color.Empty
                HourOff8(J).BackColor = Color.Empty
                MinOn8(J).BackColor = Color.Empty
                MinOff8(J).BackColor = Color.Empty
                HourOn8(J).Text = ""
                HourOff8(J).Text = ""
                MinOn8(J).Text = ""
                MinOff8(J).Text = ""
            Next J
            '------------------------------------------------------------------------
        End If


    End Sub
	''' <summary>
	''' Ends a modem session: it stops both timers, shows "Not Connected", drops DTR and RTS before
	''' closing the port, then restores the buttons. The Catch is empty, so an exception at any step
	''' quietly skips every step after it.
	''' </summary>
	Public Sub DisconnectPort()
        Try

            timhangup.Enabled = False

            'sets the status Caption to not connected
            InterDialog.ForeColor = Color.Black
            InterDialog.lblPulsaC.Text = "Not Connected"
            InterDialog.PicIntero.Visible = False
            InterDialog.PicIntero1.Visible = False

            TimerCount.Enabled = False ' Stop the timer count

            OpenCOmmPort.DtrEnable = False
            OpenCOmmPort.RtsEnable = False
            OpenCOmmPort.Close()

            ' This comes after the port is closed, so the progress state is updated only once the
            ' line is down.
            DeployInProgress()

            'sets the cursor to default
            GroupBDest.Cursor = Cursors.Default

            'resets the buttons
            interbuttons()

            'it enables the download buttons
            enableDwloadBt()

            'checking groupbdeploy.enabled then recording to the log
            If GroupBDeploy.Enabled = False Then
                ' GroupBDeploy is disabled while a deployment runs, so the log entry is written
                ' only for a session that was deploying. This test must come before the line below
                ' sets Enabled back to True.
                recordlog2()
            End If

            'enable the deploy button
            GroupBDeploy.Enabled = True

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads every row of the locations table into a DataTable and stores the row count in the
    ''' class-level iconter, which BtnModem_Click checks straight after the call. Only the count is
    ''' kept, so the table is cleared afterwards.
    ''' </summary>
    Sub checkRecordsInDB()

        ' ###################### CHECKS THE RECORD IN THE DB TO SEE IF THERE IN ANY ROW #######################

        Dim RecSqlstr As String = " SELECT * FROM locations"

        Dim RecDa As OleDbDataAdapter
        RecDa = New OleDbDataAdapter(RecSqlstr, connection_String)


        Dim RecDs As DataTable = New DataTable()

        ' Fill opens and closes the connection itself. A database error is not caught here and
        ' goes to the caller.
        RecDa.Fill(RecDs)

        'get the number of records in the DB
        iconter = RecDs.Rows.Count
        ' clear the Dataset
        RecDs.Clear()

    End Sub
    ''' <summary>
    ''' Deployment mode needs at least one location and a chosen COM port. If either is missing, the
    ''' user is sent back to the main menu instead.
    ''' </summary>
    Private Sub BtnModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModem.Click

        'CHECKS FOR RECORDS IN THE DB TO SEE IF ANY ROW EXISTS
        checkRecordsInDB()

        If iconter = 0 Then

            If MessageBox.Show("A location has not been entered. Please return to the Main Menu and Click GSM locations to enter one." & vbNewLine & "Do you want to go to the Main Menu?", "EvmeDor GSM", MessageBoxButtons.YesNo) = DialogResult.Yes Then

                ' These visibility settings put the panels back to their normal layout before the
                ' form is hidden, so the screen looks right when it is shown again.
                Panel14.Visible = True
                Panelsentto.Visible = True
                GroupBox7.Visible = True
                Grouptimer.Visible = True
                ProgressGSm.Visible = True
                Chkext.Visible = True
                MskExt.Visible = True
                ChkSelectAll.Visible = False
                Hide()
                OpenMainMenu()
            Else
                Exit Sub
            End If
        Else

            ' CommPortNo holds the port from Modem Setup. An empty value means none was chosen, so
            ' this form is hidden and the main menu opens.
            If CommPortNo = "" Then
                MessageBox.Show("A Modem has not been selected. Please click Modem Setup to select one.", "EvmeDor GSM")
                Me.Hide()
                OpenMainMenu()
                Exit Sub
            End If

            'Clear Status
            ClearStatus()
            '--------------------

            'Store the current tab
            TabCopy = CurrentTab
            lblinterr.Text = "Deployment Mode"
            ' TabCopy must be saved before Deployment_Mode, because Deployment_Mode sets
            ' CurrentTab to 3 and BtnMback_Click needs the earlier tab.
            Deployment_Mode()
        End If
    End Sub
    ''' <summary>
    ''' Switches to tab index 3 and blanks the other three tab titles, so only the GSM tab is
    ''' labelled. It disables the parent window's menus and arranges the deployment panels.
    ''' BtnMback_Click undoes the titles and the menus.
    ''' </summary>
    Sub Deployment_Mode()
        CurrentTab = 3
        SSTab1.SelectedIndex = CurrentTab

        _SSTab1_TabPage0.Text = ""
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""

        TabModem.Text = " GSM "

        GroupBDeploy.Visible = True
        Grouptimer.Visible = True
        ProgressGSm.Visible = True

        ' The menus stay disabled until BtnMback_Click calls enableNewMenus.
        frmMDIParent.disableNewMenus()

        lblon.Visible = False
        Panel14.Visible = False
        Panelsentto.Visible = True
        GroupBox7.Visible = False
        Grouptimer.Visible = True
        ProgressGSm.Visible = True
        Chkext.Visible = True
        lblinfo.Text = ""
        MskExt.Visible = True
        ChkSelectAll.Visible = True
        BtnMback.Visible = True
        lblTimer.Text = "0:0:0"
        Panelnav.Visible = False
        Panelstatus.Visible = True
        PanelPic.Visible = True
        Panelsentto.Visible = True

        ' pInventory is moved to a fixed spot for the deployment layout. Nothing in this file
        ' moves it back.
        pInventory.Location = New Point(78, 33)

    End Sub
    ''' <summary>
    ''' Restores the tab saved in TabCopy and gives a title only to that tab. For example, TabCopy =
    ''' 1 shows "Allocations" and leaves tabs 0 and 2 untitled. A TabCopy outside 0 to 2 leaves
    ''' every title blank.
    ''' </summary>
    Private Sub BtnMback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMback.Click


        _SSTab1_TabPage0.Text = ""
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""

        TabModem.Text = ""

        ' CurrentTab must be restored before SelectedIndex is set below, so the selection goes to
        ' the saved tab.
        CurrentTab = TabCopy

        If TabCopy = 0 Then
            _SSTab1_TabPage0.Text = "Definition"
        ElseIf TabCopy = 1 Then
            _SSTab1_TabPage1.Text = "Allocations"
        ElseIf TabCopy = 2 Then
            _SSTab1_TabPage2.Text = "AlmeZo Deployment"
        End If

        SSTab1.SelectedIndex = CurrentTab

        frmMDIParent.enableNewMenus()

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is wired up elsewhere. It fills a table with
    ''' the class-level sqlstr and copies column 0 of the first eight rows into the A-side boxes.
    ''' </summary>
    Private Sub CboArea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim da As OleDbDataAdapter
            Dim ds As DataTable

            da = New OleDbDataAdapter(sqlstr, connection_String)
            ds = New DataTable()

            da.Fill(ds)
            ' direct each textbox to the location it will fetch data into
            mskTel1a.Clear()
            ' Both sets of eight boxes are emptied first, but only the A-side set is filled below.
            ' The v boxes stay empty after this runs.
            mskTel2.Clear()
            mskTel3.Clear()
            mskTel4.Clear()
            mskTel5.Clear()
            mskTel6.Clear()
            mskTel7.Clear()
            mskTel8.Clear()

            mskTel1v.Clear()
            mskTel2v.Clear()
            mskTel3v.Clear()
            mskTel4v.Clear()
            mskTel5v.Clear()
            mskTel6v.Clear()
            mskTel7v.Clear()
            mskTel8v.Clear()

            'for textbox A
            mskTel1a.Text = ds.Rows(0)(0)
            ' Each row index must exist. With, say, five rows, rows 0 to 4 are copied, Rows(5)
            ' throws, and the empty Catch leaves boxes 6 to 8 blank.
            mskTel2.Text = ds.Rows(1)(0)
            mskTel3.Text = ds.Rows(2)(0)
            mskTel4.Text = ds.Rows(3)(0)
            mskTel5.Text = ds.Rows(4)(0)
            mskTel6.Text = ds.Rows(5)(0)
            mskTel7.Text = ds.Rows(6)(0)
            mskTel8.Text = ds.Rows(7)(0)

        Catch err As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Checks the modem and the allocations before deploying. The Finally calls RefreshDatabase on
    ''' every way out, including each early Exit Sub and any error the inner Catch swallows.
    ''' </summary>
    Public Sub BtnMdeploy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMdeploy.Click


        Try

            Dim i, k, j As Short
            ' This local iconter hides the class field set by checkRecordsInDB, so the count here
            ' starts at zero and does not change that field.
            Dim iconter As Short
            Dim mTime2 As Date
            Dim mdaydepl As Date
            Dim mb2 As String
            Dim sb2 As Date

            Try

                iconter = 0

                'sets the cursor to default
                Cursor.Current = Cursors.Default

                'check modem again just in case

                CheckModemAgain()


                ' finalcheck is set by CheckModemAgain. If it is not True, the response label is
                ' hidden and nothing is sent.
                If finalcheck = True Then
                    lblresp.Visible = True
                Else
                    lblresp.Visible = False
                    Exit Sub
                End If
                'counts the dates
                'array i loop
                For i = 0 To 3
                    'day's loop
                    For j = 1 To 12
                        'each patternallocation array with data
                        For k = 0 To 30
                            ' Scans every cell of the three-level array: 31 positions by 12 by 4,
                            ' which is 1,488 cells. A cell counts as an allocated date unless it
                            ' holds -1.
                            If patternAllocations(k, j, i) <> -1 Then iconter = iconter + 1
                        Next k
                    Next j
                Next i

                ProgressGSm.Value = 0

                ' For example, 366 dates in each of two arrays gives exactly 732 and is allowed.
                ' One more date anywhere gives 733 and is rejected.
                If iconter > 732 Then

                    MsgBox("There is a maximum of 732 dates which can be stored in a file." & vbCrLf & "This number has been exceeded, please remove some dates.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10011)")
                    Exit Sub

                End If
                ' if the counter is 0, error message
                If iconter = 0 Then
                    MsgBox("There are no dates selected.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10012)")
                    Exit Sub
                End If


                ' Trim treats a name made only of spaces as missing.
                If Trim(txtfn.Text) = "" Then
                    MsgBox("A filename is needed", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10015)")
                    Exit Sub
                End If

                'checks modme i.e check port opening and later closes it if successful
                Dim returncheck As Boolean
                ' DialModem returns False when the port check fails, and deployment stops before
                ' any timer starts.
                returncheck = DialModem()
                If returncheck = False Then
                    'if returncheck is false(failed) ABORT deployment
                    Exit Sub
                End If


                ' startTime and TimerCount are started before connecting, so the elapsed time
                ' covers the connection and the data transfer.
                startTime = System.DateTime.Now ' start the timer for timing the total deployment process

                'start the timer "TimerCount"
                TimerCount.Enabled = True

                ' send the deployment settings to the modem and establish connection
                GSMConnected()

                ' Send the data to the modem
                Senddata()

                ' The formatted strings are put into Date variables, so under Option Strict Off
                ' they are parsed back with the current culture. Only sb2's time of day and
                ' mdaydepl's date are meaningful.
                mdaydepl = Format(Now(), "dd/MM/yy")
                sb2 = Format(Now(), "HH:mm")

                'by passes dialog confirmation
                If TimeDialog.cancelled = True Then Exit Sub

                TimeOut.Close()

                'This portsb2 is the time EvmeDor GSM entered
                mb2 = sb2 & " " & mdaydepl

                ' CDate parses the joined text back with the current culture. A text it cannot
                ' read throws, and the inner Catch ends the method quietly.
                mTime2 = CDate(mb2)

                ' deployData1 receives the string form, not the parsed Date.
                deployData1(mb2)

                ProgressGSm.Value = 0
                Exit Sub
            Catch err As Exception
                Exit Sub
            End Try
        Finally
            RefreshDatabase(thecurrencymanager.Position)
        End Try
    End Sub
    ''' <summary>
    ''' Compares mskTel1a with the other fifteen boxes (2 to 8 and 1v to 8v) in a fixed order and
    ''' stops at the first match. Only that one pair is shown yellow.
    ''' </summary>
    Private Sub mskTel1a_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel1a.Leave

        ' This function checks whether the numbers have been duplicated

        clearTelTxbk()

        ' Highlights are cleared first, so yellow from an earlier check does not stay. An empty
        ' box is never checked, so two blank boxes are not counted as duplicates.
        If mskTel1a.Text = "" Then Exit Sub

        ' Matching is exact text equality, so the same number written differently, for example
        ' with extra spaces, is not caught.
        If mskTel1a.Text = mskTel2.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel2.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Focus goes back to mskTel1a, so leaving it again runs this handler again until the
            ' duplicate is gone.
            mskTel1a.Focus()
            Exit Sub
        End If

        '1v
        If mskTel1a.Text = mskTel1v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel1v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If

        If mskTel1a.Text = mskTel2v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel2v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If


        If mskTel1a.Text = mskTel3.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel3.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If
        '3v
        If mskTel1a.Text = mskTel3v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel3v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If


        If mskTel1a.Text = mskTel4.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel4.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If

        If mskTel1a.Text = mskTel4v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel4v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If

        If mskTel1a.Text = mskTel5.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel5.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If
        'v
        If mskTel1a.Text = mskTel5v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel5v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If


        If mskTel1a.Text = mskTel6.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel6.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If

        'v
        If mskTel1a.Text = mskTel6v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel6v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If


        If mskTel1a.Text = mskTel7.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel7.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If
        '7v

        If mskTel1a.Text = mskTel7v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel7v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If

        If mskTel1a.Text = mskTel8.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel8.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If
        '8v
        If mskTel1a.Text = mskTel8v.Text Then
            mskTel1a.BackColor = Color.Yellow
            mskTel8v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel1a.Focus()
            Exit Sub
        End If


        ' Clear Background Color Traces
        clearTelTxbk()

    End Sub
End Class
