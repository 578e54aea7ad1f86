' Drives a serial modem link to a remote unit: it finds which of COM1 to COM10 answers "AT", dials
' out, then sends two-letter commands framed by CRLF and reads one reply line for each with a 5
' second timeout. Two port objects are used: CommPort for probing in FindModem, CheckForModem and
' SendAT, and OpenCOmmPort, opened on CommPortNo, for CheckModemAgain and the dial-and-download
' run in GetCalender. The Get* readers expect OpenCOmmPort to be open and connected already, and
' retreiveData calls them in a fixed order before hanging up and recording the session. Each
' reader holds timhangup off while it talks and re-enables it in Finally.
Imports EvmeDor.CodeModule
Imports System.Threading.Thread
Imports System.Data.OleDb


Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form


#Region "    Deployment"

    ''' <summary>
    ''' Queries the connected unit in a fixed order (firmware, serial number, next switching time,
    ''' end of calendar, active file, clock), with a 200 ms pause after each so one reply is read
    ''' before the next command goes out. It then stamps the local date and time, stops the elapsed
    ''' timer, drops the line and works out how many days remain on the calendar.
    ''' </summary>
    Sub retreiveData()


        GetFirmV()
        Sleep(200)
        Application.DoEvents()

        GetSerialN()
        Sleep(200)
        Application.DoEvents()

        GetNextSTime()
        Sleep(200)

        GetEndOfCalen()
        Sleep(200)
        Application.DoEvents()

        GetActiveFn()
        Sleep(200)
        Application.DoEvents()

        GetCurrentTime()
        Sleep(200)
        Application.DoEvents()

        '#########################################################################################################


        Dim D As Date
        D = Now

        InterDialog.lblCDate.Text = Format(Now, "dd/MM/yy")
        InterDialog.lblCTime.Text = D.ToShortTimeString

        Application.DoEvents()
        TimerCount.Enabled = False

        ' The port is released before the expiry calculation, which only reads labels and needs no
        ' link.
        DisconnectPort()
        Sleep(200)

        '#  ###########################################################
        Dim bf As String
        Dim CalDt As String
        Dim EndCal As Date
        ' CDate parses the label with the current culture; text that is not a date raises an
        ' exception, and this method has no Try, so it reaches the caller.
        CalDt = InterDialog.lblendcal.Text
        EndCal = CDate(CalDt)
        ' DateDiff in days counts day boundaries from now to the end date, e.g. day 1 to day 10
        ' gives 9; the number is stored in a String and converted back to a number for the
        ' comparison below.
        bf = DateDiff(DateInterval.Day, Now, EndCal)

        ' Anything under 15, including zero or a negative count once the date has passed, turns
        ' the label red; 14 is red, 15 is blue. The message text is the same in both branches.
        If bf < 15 Then
            InterDialog.lblexpiry.ForeColor = Color.Red
            InterDialog.lblexpiry.Text = "Calendar expires in " & Space(1) & bf & Space(1) & "days."
        Else
            InterDialog.lblexpiry.ForeColor = Color.Blue
            InterDialog.lblexpiry.Text = "Calendar expires in " & Space(1) & bf & Space(1) & "days."
        End If

        RecordInterdetails()
        Sleep(200)
        Application.DoEvents()

        recordlog2()
    End Sub

    ''' <summary>
    ''' Applies the same 15 day rule to lblexp1, using black instead of blue; if the label is not a
    ''' valid date the exception is swallowed and the colour stays as it was.
    ''' </summary>
    Public Sub CalculateDateDifference()

        Try
            Dim EndCal As Date
            Dim bf As String
            EndCal = CDate(lblexp1.Text)
            bf = DateDiff(DateInterval.Day, Now, EndCal)

            If bf < 15 Then
                lblexp1.ForeColor = Color.Red
            Else
                lblexp1.ForeColor = Color.Black
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Sends RV, waits 200 ms, then reads one line; the reply is shown after a leading space. A
    ''' timeout lands in the empty Catch, so the label keeps its previous text.
    ''' </summary>
    Public Sub GetFirmV()
        timhangup.Enabled = False

        Try
            Cursor.Current = Cursors.WaitCursor

            OpenCOmmPort.Write(vbCrLf & "RV" & vbCrLf)
            Sleep(200)
            Application.DoEvents()

            ' ReadTimeout is set after the Write but before ReadLine, which is where it applies;
            ' without it the read could block.
            OpenCOmmPort.ReadTimeout = 5000

            InterDialog.lblFV.Text = Space(1) & OpenCOmmPort.ReadLine

        Catch ex As Exception

        Finally
            timhangup.Enabled = True
        End Try

    End Sub

    Public Sub GetSerialN()
        timhangup.Enabled = False

        ' Cleared before the query so a failed read leaves serialNumber empty rather than holding
        ' an earlier value, even though the label keeps its old text.
        serialNumber = ""

        Try
            Cursor.Current = Cursors.WaitCursor

            OpenCOmmPort.Write(vbCrLf & "RS" & vbCrLf)
            Sleep(200)
            Application.DoEvents()
            OpenCOmmPort.ReadTimeout = 5000
            serialNumber = OpenCOmmPort.ReadLine

            InterDialog.lblSN.Text = serialNumber

        Catch ex As Exception

        Finally
            timhangup.Enabled = True
        End Try

    End Sub

    Public Sub GetActiveFn()
        timhangup.Enabled = False

        Dim DDMMYYtime As String
        Dim CTYear As String
        Dim CTDate As String
        Dim CTmonth As String
        Dim CTHrs As String
        Dim CTMin As String
        Dim fileN As String

        Try
            Cursor.Current = Cursors.WaitCursor

            OpenCOmmPort.Write(vbCrLf & "RF" & vbCrLf)
            Sleep(200)
            Application.DoEvents()
            OpenCOmmPort.ReadTimeout = 5000

            ' The RF reply is fixed width: characters 1-12 are the file name, 13-14 minutes, 15-16
            ' hours, 17-18 day, 19-20 month, 21-22 year. E.g. characters 13-16 of "3014" display
            ' as "14:30". Mid$ returns short or empty pieces rather than throwing when the reply
            ' is shorter.
            DDMMYYtime = OpenCOmmPort.ReadLine
            fileN = Mid$(DDMMYYtime, 1, 12)
            CTMin = Mid$(DDMMYYtime, 13, 2)
            CTHrs = Mid$(DDMMYYtime, 15, 2)
            CTDate = Mid$(DDMMYYtime, 17, 2)
            CTmonth = Mid$(DDMMYYtime, 19, 2)
            CTYear = Mid$(DDMMYYtime, 21, 2)


            ' Every "?" is removed from the 12 character name before it is displayed.
            InterDialog.lblAF.Text = Replace(fileN, "?", "")
            InterDialog.lblAFtime.Text = CTHrs & ":" & CTMin
            InterDialog.lblAFdate.Text = CTDate & "/" & CTmonth & "/" & CTYear



        Catch ex As Exception
        Finally
            timhangup.Enabled = True
        End Try

    End Sub


    Public Sub GetCurrentTime()
        timhangup.Enabled = False

        Dim CTYear As String
        Dim CTDate As String
        Dim CTmonth As String
        Dim CTHrs As String
        Dim CTMin As String
        Dim CTAfDate As String

        Try
            Cursor.Current = Cursors.WaitCursor

            OpenCOmmPort.Write(vbCrLf & "PT" & vbCrLf)
            Sleep(200)
            Application.DoEvents()
            OpenCOmmPort.ReadTimeout = 5000


            ' The PT reply is minutes, hours, day, month, year, two characters each from position
            ' 1; e.g. a reply starting "4509" displays the time "09:45".
            CTAfDate = OpenCOmmPort.ReadLine
            CTMin = Mid$(CTAfDate, 1, 2)
            CTHrs = Mid$(CTAfDate, 3, 2)
            CTDate = Mid$(CTAfDate, 5, 2)
            CTmonth = Mid$(CTAfDate, 7, 2)
            CTYear = Mid$(CTAfDate, 9, 2)


            InterDialog.lblGCtime.Text = CTHrs & ":" & CTMin
            InterDialog.lblGCdate.Text = CTDate & "/" & CTmonth & "/" & CTYear

        Catch ex As Exception
        Finally
            timhangup.Enabled = True
        End Try

    End Sub

    Public Sub GetNextSTime()
        timhangup.Enabled = False

        Dim CTYear As String
        Dim CTDate As String
        Dim CTmonth As String
        Dim CTHrs As String
        Dim CTMin As String
        Dim CTAfDate As String

        Try
            Cursor.Current = Cursors.WaitCursor

            OpenCOmmPort.Write(vbCrLf & "NS" & vbCrLf)
            Sleep(200)
            Application.DoEvents()
            OpenCOmmPort.ReadTimeout = 5000

            ' The NS reply is split by position: characters 1-2 into CTHrs, 3-4 into CTMin, 5-6
            ' into CTYear, 7-8 into CTDate and 9-10 into CTmonth. The labels below therefore show
            ' characters 3-4 then 1-2 for the time and 5-6, 7-8, 9-10 for the date.
            CTAfDate = OpenCOmmPort.ReadLine
            CTHrs = Mid$(CTAfDate, 1, 2)
            CTMin = Mid$(CTAfDate, 3, 2)
            CTYear = Mid$(CTAfDate, 5, 2)
            CTDate = Mid$(CTAfDate, 7, 2)
            CTmonth = Mid$(CTAfDate, 9, 2)


            InterDialog.lblNStime.Text = CTMin & ":" & CTHrs
            InterDialog.lblNSdate.Text = CTYear & "/" & CTDate & "/" & CTmonth

        Catch ex As Exception

        Finally
            timhangup.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Performs a full download in two phases. The first re-probes the modem, reopens the port,
    ''' turns echo off and dials, then reads 8 switching-pattern lines and 46 calendar lines into
    ''' local arrays and closes the port. After a Yes to the prompt, the second phase converts each
    ''' pattern and calendar block into the UI. downloading is set here and cleared in the last
    ''' Finally.
    ''' </summary>
    Public Sub GetCalender()

        Dim X As Int16
        Dim X1(7) As String
        ' Index bounds match the request loops: X1 holds replies 0 to 7 and p holds replies 0 to
        ' 45.
        Dim p(45) As String
        downloading = True
        Dim AreaCode As String
        X = 1

        ' When Chkext is ticked, the MskExt text is put in front of telno in the dial string, e.g.
        ' prefix "9" and number "0123" dial "ATDT90123".
        If Chkext.Checked = True Then
            AreaCode = MskExt.Text
        Else
            AreaCode = ""
        End If

        Try

            Cursor.Current = Cursors.WaitCursor

            ' CheckModemAgain opens and closes OpenCOmmPort itself and sets finalcheck; only when
            ' it succeeds is the port opened again below.
            CheckModemAgain()

            If finalcheck Then
                lblresp.Visible = True

            Else
                lblresp.Visible = False
                Exit Sub
            End If

            disableDwloadBt()
            showDwloadstatus1()
            populateyrcbo = False
            ' The settings are 57600 baud, 8 data bits, no parity and one stop bit, the same as
            ' the probe. DTR and RTS are raised for the call and lowered again in the first
            ' Finally.
            OpenCOmmPort = My.Computer.Ports.OpenSerialPort(CommPortNo, 57600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
            OpenCOmmPort.DtrEnable = True
            OpenCOmmPort.RtsEnable = True

            displayCommPortNO(CommPortNo)

            Dim ans As Boolean
            ' If echoOff returns False, the port is closed and the method ends before anything is
            ' dialled.
            ans = echoOff()

            If ans = False Then
                OpenCOmmPort.Close()
                Exit Sub
            End If

            OpenCOmmPort.Write("ATDT" & AreaCode & telno & vbCrLf)
            Sleep(200)

            ' WaitForOk1 decides whether the call connected; on False, NotConnected runs and the
            ' download is abandoned.
            ans = WaitForOk1()
            If ans = False Then
                NotConnected()
                Exit Sub
            End If

            GSMConnected()   'Connect to GSM
            ' startTime is the reference TimerCount_Tick uses for the elapsed-time display while
            ' TimerCount is enabled.
            startTime = Now

            TimerCount.Enabled = True

            Application.DoEvents()
            DeployInProgress()

            Cursor.Current = Cursors.WaitCursor
            downloaddata()
            ' Progress steps add up to 100: it starts at 4, eight pattern reads add 5 each (44),
            ' then 10 (54), then 46 calendar reads add 1 each.
            ProgressGSm.Value = 4

            Application.DoEvents()
            Application.DoEvents()

            ''#########################################

            For X = 0 To 7
                ProgressGSm.Value = ProgressGSm.Value + 5

                ' Chr(X) sends the index as one raw character code, not a digit, e.g. X = 3 sends
                ' "SP" followed by character code 3.
                OpenCOmmPort.Write(vbCrLf & "SP" & Chr(X) & vbCrLf)
                Sleep(200)

                OpenCOmmPort.ReadTimeout = 5000
                Cursor.Current = Cursors.WaitCursor
                ' Trim removes only spaces, so a carriage return before the line feed stays in the
                ' text and is stripped later.
                X1(X) = Trim$(OpenCOmmPort.ReadLine)
                Application.DoEvents()

            Next

            ProgressGSm.Value = ProgressGSm.Value + 10


            For X = 0 To 45
                ProgressGSm.Value = ProgressGSm.Value + 1

                OpenCOmmPort.Write(vbCrLf & "SC" & Chr(X) & vbCrLf)
                Cursor.Current = Cursors.WaitCursor

                Sleep(200)
                OpenCOmmPort.ReadTimeout = 5000

                p(X) = Trim(OpenCOmmPort.ReadLine)
                Application.DoEvents()
            Next
            OpenCOmmPort.Close()

            TimerCount.Enabled = False

            recordlogdownload()


            downloadcomplete()

            frmMDIParent.ToolStripStatusLbl.Text = "Download Complete"


            ' Answering No resets the progress and buttons and leaves; the Finally below still
            ' runs first, and the populate phase is skipped.
            If MessageBox.Show("Download complete.Would you like to populate Switching Patterns and Calendar?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                ProgressGSm.Value = 0
                enableDwloadBt()
                DeployInProgress()
                Exit Sub
            End If


        Catch ex As Exception
            ' Any failure while dialling or reading ends the method here after resetting the UI;
            ' the Finally still runs before Exit Sub takes effect.
            TimerCount.Enabled = False
            MessageBox.Show("An Error occurred during downloading, Please try again or restart program", "EvmeDor GSM")
            LostDConnection()
            enableDwloadBt()
            DeployInProgress()
            ProgressGSm.Value = 0
            Exit Sub

        Finally


            ' Runs on every exit from the download phase, including the early Exit Sub paths, so
            ' the timer stops and DTR and RTS are lowered.
            TimerCount.Enabled = False
            OpenCOmmPort.DtrEnable = False
            OpenCOmmPort.RtsEnable = False

        End Try


        ' Reached only after a Yes to the populate prompt.
        ProgressGSm.Value = 0
        TabModem.Text = ""

        CurrentTab = 0
        SSTab1.SelectedIndex = CurrentTab

        Try

            For X = 0 To 7

                X1(X) = Replace(X1(X), Chr(13), "")

                ' Replies of 7 characters or fewer after removing CR are skipped; kept ones get
                ' their index prepended, e.g. X = 2 and "ABCDEFGH" become "2ABCDEFGH" before
                ' ConvertSwitchP.
                If Len(X1(X)) > 7 Then
                    X1(X) = X & X1(X)
                    ConvertSwitchP(X1(X))
                End If
            Next

            Sleep(100)
            ' Done_Click is called directly with a null sender after the patterns and before the
            ' calendar blocks are processed.
            Done_Click(Nothing, New System.EventArgs())
            Application.DoEvents()

            For X = 0 To 45
                ' A reply that is only a carriage return is skipped; other replies are passed on
                ' unchanged.
                If p(X) <> Chr(13) Then
                    getcalendarblock(p(X))
                End If
            Next X

            MessageBox.Show("Switching Pattern and Calendar populated")
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"

        Catch ex As Exception
            MessageBox.Show("An Error occurred while populating Switching Pattern and Calendar, Please try again", "EvmeDor GSM")
        Finally

            ' Runs whether or not populating succeeded, re-enabling the buttons and clearing
            ' downloading.
            enableDwloadBt()
            downloading = False
            DeployInProgress()
        End Try

    End Sub


    Private Sub txtfn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfn.TextChanged

    End Sub

    Public Sub PhoneNoValidation()

        ' The deploy controls are enabled when at least one of the eight phone checkboxes is
        ' ticked, and disabled when none is.
        If ChkFoneN1.Checked = True Or ChkFoneN2.Checked = True Or ChkFoneN3.Checked = True Or ChkFoneN4.Checked = True Or ChkFoneN5.Checked = True Or ChkFoneN6.Checked = True Or ChkFoneN7.Checked = True Or ChkFoneN8.Checked = True Then
            BtnMdeploy.Enabled = True
            txtfn.Enabled = True
            CboTime.Enabled = True
            BtnTimer.Enabled = True

        Else
            BtnMdeploy.Enabled = False
            txtfn.Enabled = False
            CboTime.Enabled = False
            BtnTimer.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' While Timer3 is enabled, each tick reads CommPort one byte at a time and appends each byte
    ''' to the modem response label until Read returns -1; any exception, such as a closed port,
    ''' just ends that tick.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            While CommPort.Read(1) <> -1
                WriteMessage(Chr(CommPort.InputStream(0)), False)
            End While
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks PortsList item X-1 for each COMX from 1 to 10 that can be opened, then probes the
    ''' marked ports for a modem and pings the one found. The Finally runs even after the Exit Sub
    ''' in Catch, so probing happens regardless.
    ''' </summary>
    Public Sub FindModem()
        Dim X As Int32

        frmMDIParent.lblcom.Text = ""

        CommPortNo = ""

        Try

            Cursor.Current = Cursors.WaitCursor

            For X = 1 To 10
                If IsPortAvailable(X) Then
                    PortsList.SetItemChecked(X - 1, True)
                Else
                    PortsList.SetItemChecked(X - 1, False)
                End If
            Next X
        Catch ex As Exception
            Exit Sub
        Finally
            CheckForModem()
            SendAT()
        End Try
    End Sub

    ''' <summary>
    ''' A port counts as available when it can be opened at 57600 8N1 and closed again; any
    ''' exception means it is unavailable.
    ''' </summary>
    Private Function IsPortAvailable(ByVal ComPort As Integer) As Boolean

        Try
            'Check that port is available
            CommPort.Open(ComPort, 57600, 8, RS232.DataParity.Parity_None, RS232.DataStopBit.StopBit_1, 4096)
            CommPort.Close()
            IsPortAvailable = True
        Catch
            IsPortAvailable = False
        End Try

    End Function

    ''' <summary>
    ''' A port counts as a modem if one byte can be read after sending "AT" and CR. If the port
    ''' cannot even be opened, it is unticked in PortsList and a message is shown.
    ''' </summary>
    Private Function IsPortAModem(ByVal port As Integer) As Boolean

        Try
            'Open port and check for modem
            CommPort.Open(port, 57600, 8, RS232.DataParity.Parity_None, RS232.DataStopBit.StopBit_1, 4096)
            CommPort.Write("AT" & vbCr)
            Sleep(200)
            Application.DoEvents()
            'Read one char.
            'Make sure there is a modem connected!
            Try
                CommPort.Read(1)
                CommPort.ClearInputBuffer()
                CommPort.Close()
                Return True
            Catch Ex As Exception
                CommPort.Close()
                Return False
            End Try

        Catch

            PortsList.SetItemChecked(port - 1, False)
            MsgBox("Could not open port.",, Me.Text)
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Text is appended to the existing label, so responses accumulate until something else clears
    ''' it.
    ''' </summary>
    Private Sub WriteMessage(ByVal message As String, ByVal linefeed As Boolean)
        'For displaying responses
        frmMDIParent.lblModemRes.Text = frmMDIParent.lblModemRes.Text & message

        'Line feed if we are supposed to
        If linefeed = True Then
            frmMDIParent.lblModemRes.Text = frmMDIParent.lblModemRes.Text & vbCrLf
        End If

    End Sub
    ''' <summary>
    ''' Sends "AT" and keeps reading lines until one contains "OK". Each ReadLine may wait up to 5
    ''' seconds and throws on timeout, which sets finalcheck to False. Finally shows the last
    ''' response and closes the port on both outcomes.
    ''' </summary>
    Public Sub CheckModemAgain()

        Dim ModemResp As String
        ModemResp = ""

        Try

            OpenCOmmPort = My.Computer.Ports.OpenSerialPort(CommPortNo, 57600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
            OpenCOmmPort.DtrEnable = True
            OpenCOmmPort.RtsEnable = True

            displayCommPortNO(CommPortNo)

            OpenCOmmPort.Write("AT" & vbCr)
            Sleep(200)
            OpenCOmmPort.ReadTimeout = 5000
            Do
                ModemResp = OpenCOmmPort.ReadLine
                Application.DoEvents()

            Loop Until InStr(ModemResp, "OK") > 0

            Application.DoEvents()
            finalcheck = True
        Catch ex As Exception
            MessageBox.Show("Unable to communicate with Modem", "EvmeDor GSM-(Error SP10021)")
            finalcheck = False
            Exit Sub
        Finally
            displayModemResponse(ModemResp)
            displayCommPortNO(CommPortNo)
            OpenCOmmPort.DtrEnable = False
            OpenCOmmPort.RtsEnable = False
            OpenCOmmPort.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens ModemPort as chosen by CheckForModem, writes "AT" and waits 200 ms. Timer3 is enabled
    ''' during this so that its ticks, run by DoEvents, can echo the reply into the response label.
    ''' FoundModem only reflects whether the open and write succeeded.
    ''' </summary>
    Public Sub SendAT()
        'Send 'AT' to modem
        Try
            Timer3.Enabled = True
            CommPort.Open(ModemPort, 57600, 8, RS232.DataParity.Parity_None, RS232.DataStopBit.StopBit_1, 4096)
            CommPort.Write("AT" & vbCr)
            Sleep(200)
            Application.DoEvents()
            CommPort.Close()
            FoundModem = True
        Catch ex As Exception
            MessageBox.Show("Unable to communicate with Modem", "EvmeDor GSM-(Error SP10021)")
            FoundModem = False
            GroupBDest.Cursor = Cursors.Default
            Exit Sub
        Finally
            Timer3.Enabled = False
        End Try
    End Sub

    Public Sub CheckForModem()

        Dim X As Int32

        IsModemFound = False

        'Check each port
        For X = 0 To 9
            'If port is checked on port list...
            If PortsList.GetItemChecked(X) Then
                'Make sure it's available (ie NOT currently open on the system)
                If IsPortAvailable(X + 1) Then

                    ' The loop does not stop on a match, so the highest-numbered modem port wins.
                    If IsPortAModem(X + 1) = True Then
                        IsModemFound = True
                        ModemPort = X + 1

                    End If
                End If
            End If
        Next X

        ' After the loop, lblcom shows the chosen port number and CommPortNo is set to an empty
        ' string.
        If IsModemFound Then

            frmMDIParent.lblcom.Text = String.Concat("", ModemPort.ToString)
            CommPortNo = ""


        End If

    End Sub

    Private Sub txtCom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub ClearPhoneNo()
        mskTel1a.Clear()

        mskTel2.Clear()


        mskTel3.Clear()

        mskTel4.Clear()


        mskTel5.Clear()

        mskTel6.Clear()

        mskTel7.Clear()


        mskTel8.Clear()


    End Sub

    ''' <summary>
    ''' Locks the deployment inputs, the file fields and the save and undo menus so they cannot be
    ''' changed.
    ''' </summary>
    Public Sub DisableControls()
        txtfn.Enabled = False
        PortsList.Enabled = False
        BtnMdeploy.Enabled = False
        ChkFoneN1.Enabled = False
        ChkFoneN2.Enabled = False
        ChkFoneN3.Enabled = False
        ChkFoneN4.Enabled = False
        ChkFoneN5.Enabled = False
        ChkFoneN6.Enabled = False
        ChkFoneN7.Enabled = False
        ChkFoneN8.Enabled = False
        Go1Cbt.Enabled = False
        Done.Enabled = False

        frmMDIParent.UndoToolStripMenuItem.Enabled = False
        frmMDIParent.disableSaveMenus()
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        Go1Cbt.Enabled = False
        Text1.Enabled = False
        FilenameTxt.Enabled = False
        FileSlotTxt.Enabled = False

        DeployCbt.Enabled = False

    End Sub

    Private Sub BtnGSMhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMDIParent.ToolStripStatusLbl.Text = "Help Instructions"
        Instruction.setFrameVisible(2)
        Instruction.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows TimeDialog modally, reads its date and time, and returns if it was cancelled. It
    ''' rejects values whose text contains "_", then joins them as "time date" and passes that text
    ''' to deployData2.
    ''' </summary>
    Public Sub SendCurrentDateAndTime()
        timhangup.Enabled = False

        Dim DT As String
        Dim DT2 As Date
        Dim cDateAfater As Date
        Dim cTimeAfter As Date
        Dim F As String

        Try

            InterDialog.PicCsendDT.Visible = False
            InterDialog.PicWsendDT.Visible = False
            TimeDialog.ShowDialog()
            cDateAfater = TimeDialog.getDate()
            cTimeAfter = TimeDialog.getTime()

            If TimeDialog.cancelled = True Then
                Exit Sub
            End If

            TimeDialog.Close()

            ' The Date values are converted to text for InStr; an underscore anywhere refuses the
            ' send with error SP10013.
            If InStr(cTimeAfter, "_") > 0 Or InStr(cDateAfater, "_") > 0 Then
                MsgBox("The chosen date was invalid, please try again", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10013)")
                Exit Sub
            End If


            DT = cTimeAfter & " " & cDateAfater

            ' DT2 is not used afterwards; the CDate call makes text that cannot be parsed jump to
            ' the SP10014 message instead of being sent.
            DT2 = CDate(DT)

            F = DT

            deployData2(F)

        Catch ex As Exception
            MsgBox("Please enter a valid date", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10014)")
        Finally

            timhangup.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Shows the time elapsed since startTime without zero padding, e.g. 1 minute 5 seconds appears
    ''' as "0:1:5".
    ''' </summary>
    Sub TimerCount_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCount.Tick

        Dim Myspan As TimeSpan


        Myspan = Now.Subtract(startTime)
        lblTimer.Text = Myspan.Hours.ToString & ":" & _
        Myspan.Minutes.ToString & ":" & _
        Myspan.Seconds.ToString


    End Sub

#End Region

#Region "Update record"


    ''' <summary>
    ''' Opens FrmLog modally; the handler returns only when that form is closed.
    ''' </summary>
    Private Sub btnUpdrecd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FrmLog.ShowDialog()


    End Sub
#End Region


End Class
