' Dials a modem over a serial port and tracks the progress of each of eight telephone slots on the
' main window. DialModem opens the port, turns echo off, dials the lowest-numbered checked slot
' and unticks it, then blocks until the modem reports CONNECT and answers "AT" with ACK.
' FoneNChecked shows the TimeOut dialog and then re-runs the deploy button's handler while any
' slot is still ticked, so the slots are worked through one by one. Each slot's status label text
' serves as its state, moving from "Connecting..To -->" to "Connected..To -->" and "Sending..To
' -->", or to "Starting Timer -->" and then "Complete" or "failed".
Imports System
Imports System.Reflection
Imports System.Threading
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Module CodeModule


    ''' <summary>
    ''' Returns True only once both CONNECT and ACK have been read. If echoOff fails or no slot is
    ''' ticked, it jumps to the end without assigning the function name, so the result is the
    ''' default False. Any exception inside the Try, including a read timeout, is reported and also
    ''' gives False.
    ''' </summary>
    Public Function DialModem() As Boolean
        Dim PulsaResp As String
        Dim cycles As Single
        Dim echoSucess As Boolean
        ' The extension is put in front of the telephone number in the dial string. With extension
        ' 9 and number 0123, the modem is sent "ATDT90123" followed by CR LF.
        Dim extstring As String = ""


        If mainWindow.Chkext.Checked = True Then
            extstring = mainWindow.MskExt.Text
        Else
            extstring = ""
        End If
        ' Cleared first, so telno is only set when a slot is actually dialled.
        telno = ""
        Try
            ' The port is opened at 57600 baud with 8 data bits, no parity and one stop bit. If
            ' the open fails, control goes to the Catch block, like any other failure here.
            OpenCOmmPort = My.Computer.Ports.OpenSerialPort(CommPortNo, 57600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)

            ' DTR and RTS are raised before any command is written to the modem.
            OpenCOmmPort.DtrEnable = True
            OpenCOmmPort.RtsEnable = True


            displayCommPortNO(CommPortNo)


            echoSucess = echoOff() 'Turn Echo off
            ' A failed echo-off ends the attempt without dialling and without showing the Catch
            ' message.
            If echoSucess = False Then GoTo stop_right_there


            ' The no-response counter is reset for each dial attempt.
            NoResponseFromModem = 0 'Reset NoResponseFromModem
            Cursor.Current = Cursors.WaitCursor

            'To dial the selected telphone number
            If mainWindow.ChkFoneN1.Checked = True Then
                ' Only the first ticked slot in the order 1 to 8 is dialled. The slots after it
                ' are left for later calls through FoneNChecked.
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel1a.Text & vbCrLf)
                ' Unticking the slot marks it as used, so the any-slot-ticked check in
                ' FoneNChecked moves on to the next number.
                mainWindow.ChkFoneN1.Checked = False
                mainWindow.lblStatus1.ForeColor = Color.Blue
                mainWindow.lblStatus1.Font = New Font(mainWindow.lblStatus1.Font, FontStyle.Bold)
                ' This exact text is what GSMConnected and SettingTimer match on later, so it has
                ' to stay identical in every branch and in those methods.
                mainWindow.lblStatus1.Text = "Connecting..To -->"
                telno = mainWindow.mskTel1a.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN2.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel2.Text & vbCrLf)
                mainWindow.ChkFoneN2.Checked = False
                mainWindow.lblStatus2.ForeColor = Color.Blue
                mainWindow.lblStatus2.Font = New Font(mainWindow.lblStatus2.Font, FontStyle.Bold)
                mainWindow.lblStatus2.Text = "Connecting..To -->"
                telno = mainWindow.mskTel2.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN3.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel3.Text & vbCrLf)
                mainWindow.ChkFoneN3.Checked = False
                mainWindow.lblStatus3.ForeColor = Color.Blue
                mainWindow.lblStatus3.Font = New Font(mainWindow.lblStatus3.Font, FontStyle.Bold)
                mainWindow.lblStatus3.Text = "Connecting..To -->"
                telno = mainWindow.mskTel3.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN4.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel4.Text & vbCrLf)
                mainWindow.ChkFoneN4.Checked = False
                mainWindow.lblStatus4.ForeColor = Color.Blue
                mainWindow.lblStatus4.Font = New Font(mainWindow.lblStatus4.Font, FontStyle.Bold)
                mainWindow.lblStatus4.Text = "Connecting..To -->"
                telno = mainWindow.mskTel4.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN5.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel5.Text & vbCrLf)
                mainWindow.ChkFoneN5.Checked = False
                mainWindow.lblStatus5.ForeColor = Color.Blue
                mainWindow.lblStatus5.Font = New Font(mainWindow.lblStatus5.Font, FontStyle.Bold)
                mainWindow.lblStatus5.Text = "Connecting..To -->"
                telno = mainWindow.mskTel5.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN6.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel6.Text & vbCrLf)
                mainWindow.ChkFoneN6.Checked = False
                mainWindow.lblStatus6.ForeColor = Color.Blue
                mainWindow.lblStatus6.Font = New Font(mainWindow.lblStatus6.Font, FontStyle.Bold)
                mainWindow.lblStatus6.Text = "Connecting..To -->"
                telno = mainWindow.mskTel6.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN7.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel7.Text & vbCrLf)
                mainWindow.ChkFoneN7.Checked = False
                mainWindow.lblStatus7.ForeColor = Color.Blue
                mainWindow.lblStatus7.Font = New Font(mainWindow.lblStatus7.Font, FontStyle.Bold)
                mainWindow.lblStatus7.Text = "Connecting..To -->"
                telno = mainWindow.mskTel7.Text
                mainWindow.DeployInProgress()

            ElseIf mainWindow.ChkFoneN8.Checked = True Then
                OpenCOmmPort.Write("ATDT" & extstring & mainWindow.mskTel8.Text & vbCrLf)
                mainWindow.ChkFoneN8.Checked = False
                mainWindow.lblStatus8.ForeColor = Color.Blue
                mainWindow.lblStatus8.Font = New Font(mainWindow.lblStatus8.Font, FontStyle.Bold)
                mainWindow.lblStatus8.Text = "Connecting..To -->"
                telno = mainWindow.mskTel8.Text
                mainWindow.DeployInProgress()
            Else

                ' Reached when no slot is ticked. No command has been written at this point, and
                ' the open port is left as it is.
                MsgBox("Please Select a Telephone number before continuing", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10018)")

                GoTo stop_right_there

            End If

            ' A short pause of 200 ms after the dial command, before reading starts.
            System.Threading.Thread.Sleep(200)

            Cursor.Current = Cursors.WaitCursor
            Application.DoEvents()

            ' Each ReadLine waits up to 30000 ms, which is 30 seconds. A silent modem raises a
            ' timeout exception that ends up in the Catch block, so neither read loop below can
            ' wait forever.
            OpenCOmmPort.ReadTimeout = 30000
            Do
                ' ReadLine returns one line of modem output. Lines such as RING or NO CARRIER only
                ' keep the loop going; they do not end it.
                PulsaResp = OpenCOmmPort.ReadLine
                displayPulsaResponse(PulsaResp)
                Application.DoEvents()
                mainWindow.DeployInProgress()
                Application.DoEvents()
            Loop While InStr(PulsaResp, "CONNECT") <= 0
            'The sub procedure DisplaypulsaResponse dispalays the response unless
            'the condition is met.
            'i.e When the response is not empty. i.e. loop till PulsaResponse has a
            'value or something is displayed on the Modem Response field.

            OpenCOmmPort.Write("AT")
            displayPulsaResponse("")
            'The sub procedure DisplaypulsaResponse dispalays the response unless
            'the condition is met.
            'i.e When the response is not empty. i.e. loop till PulsaResponse has a
            'value or something is displayed on the Modem Response field.
            Do
                ' The modem's answer to the bare "AT" is read line by line until a line contains
                ' ACK. The same 30-second timeout applies to each read.
                PulsaResp = OpenCOmmPort.ReadLine
                displayPulsaResponse(PulsaResp)
                Application.DoEvents()
            Loop While InStr(PulsaResp, "ACK") <= 0

            DialModem = True


        Catch excpt As Exception
            ' Any failure, from opening the port to the ACK wait, is reported here with error code
            ' SP10019 and logged with the exception's message.
            NotConnected()
            MsgBox("There was no response from the Pulsa. " & vbCrLf & "Please check if you have entered the correct data number and try again.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10019)")
            Recordbug("SP10019", excpt.Message)
            DialModem = False
            mainWindow.DeployInProgress()
            GoTo stop_right_there

        End Try

stop_right_there:

    End Function


    ''' <summary>
    ''' Called between deployment attempts. The progress bar is reset and the port disconnected.
    ''' Then, if any slot is still ticked, the TimeOut dialog is shown and the deploy handler is run
    ''' again for the next slot.
    ''' </summary>
    Sub FoneNChecked()
        Dim i As Short
        mainWindow.ProgressGSm.Value = 0
        mainWindow.DisconnectPort()
        ' DialModem unticks each slot as it dials it, so this condition becomes False once every
        ' selected number has been tried.
        If mainWindow.ChkFoneN1.Checked = True Or mainWindow.ChkFoneN2.Checked = True Or mainWindow.ChkFoneN3.Checked = True Or _
           mainWindow.ChkFoneN4.Checked = True Or mainWindow.ChkFoneN5.Checked = True Or mainWindow.ChkFoneN6.Checked = True Or _
           mainWindow.ChkFoneN7.Checked = True Or mainWindow.ChkFoneN8.Checked = True Then

            OpenCOmmPort.Close()
            ' ShowDialog is modal, so nothing below runs until the TimeOut dialog has closed.
            TimeOut.ShowDialog()


            ' When TimeoutStop is True after the dialog closes, the remaining ticked slots are not
            ' dialled.
            If TimeoutStop = True Then
                Exit Sub
            End If

            'The following code is to add the TimeOut between Each Deployement attempt

            For i = 1 To 1000
                Application.DoEvents()
            Next i

            ' The click handler is called directly, with the button as sender, to start the next
            ' deployment.
            mainWindow.BtnMdeploy_Click(mainWindow.BtnMdeploy, New System.EventArgs)

        Else
            OpenCOmmPort.Close()
        End If

    End Sub

    ''' <summary>
    ''' Moves the first slot still showing "Connecting..To --&gt;" to "Connected..To --&gt;" and
    ''' sets the parent form's status bar. Only the lowest-numbered matching slot changes. If no
    ''' label matches, nothing changes.
    ''' </summary>
    Public Sub GSMConnected()
        ' A 100 ms pause before the labels are checked.
        Thread.Sleep(100)
        If mainWindow.lblStatus1.Text = "Connecting..To -->" Then
            mainWindow.lblStatus1.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus2.Text = "Connecting..To -->" Then
            mainWindow.lblStatus2.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus3.Text = "Connecting..To -->" Then
            mainWindow.lblStatus3.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus4.Text = "Connecting..To -->" Then
            mainWindow.lblStatus4.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus5.Text = "Connecting..To -->" Then
            mainWindow.lblStatus5.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus6.Text = "Connecting..To -->" Then
            mainWindow.lblStatus6.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus7.Text = "Connecting..To -->" Then
            mainWindow.lblStatus7.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        ElseIf mainWindow.lblStatus8.Text = "Connecting..To -->" Then
            mainWindow.lblStatus8.Text = "Connected..To -->"
            frmMDIParent.ToolStripStatusLbl.Text = "Connected"
        End If
    End Sub
    ''' <summary>
    ''' Moves the first slot still showing "Connecting..To --&gt;" to "Starting Timer --&gt;". This
    ''' is the same starting state that GSMConnected looks for, so whichever of the two is called
    ''' first decides that slot's path.
    ''' </summary>
    Sub SettingTimer()
        If mainWindow.lblStatus1.Text = "Connecting..To -->" Then
            mainWindow.lblStatus1.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus2.Text = "Connecting..To -->" Then
            mainWindow.lblStatus2.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus3.Text = "Connecting..To -->" Then
            mainWindow.lblStatus3.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus4.Text = "Connecting..To -->" Then
            mainWindow.lblStatus4.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus5.Text = "Connecting..To -->" Then
            mainWindow.lblStatus5.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus6.Text = "Connecting..To -->" Then
            mainWindow.lblStatus6.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus7.Text = "Connecting..To -->" Then
            mainWindow.lblStatus7.Text = "Starting Timer -->"
        ElseIf mainWindow.lblStatus8.Text = "Connecting..To -->" Then
            mainWindow.lblStatus8.Text = "Starting Timer -->"
        End If


    End Sub

    ''' <summary>
    ''' Finishes the timer path. The first slot showing "Starting Timer --&gt;" is set to "Complete"
    ''' and its matching PicT picture is shown, with slot n pairing with PicTn.
    ''' </summary>
    Sub TimerSet()
        If mainWindow.lblStatus1.Text = "Starting Timer -->" Then
            mainWindow.lblStatus1.Text = "Complete"
            mainWindow.PicT1.Visible = True
        ElseIf mainWindow.lblStatus2.Text = "Starting Timer -->" Then
            mainWindow.lblStatus2.Text = "Complete"
            mainWindow.PicT2.Visible = True
        ElseIf mainWindow.lblStatus3.Text = "Starting Timer -->" Then
            mainWindow.lblStatus3.Text = "Complete"
            mainWindow.PicT3.Visible = True
        ElseIf mainWindow.lblStatus4.Text = "Starting Timer -->" Then
            mainWindow.lblStatus4.Text = "Complete"
            mainWindow.PicT4.Visible = True
        ElseIf mainWindow.lblStatus5.Text = "Starting Timer -->" Then
            mainWindow.lblStatus5.Text = "Complete"
            mainWindow.PicT5.Visible = True
        ElseIf mainWindow.lblStatus6.Text = "Starting Timer -->" Then
            mainWindow.lblStatus6.Text = "Complete"
            mainWindow.PicT6.Visible = True
        ElseIf mainWindow.lblStatus7.Text = "Starting Timer -->" Then
            mainWindow.lblStatus7.Text = "Complete"
            mainWindow.PicT7.Visible = True
        ElseIf mainWindow.lblStatus8.Text = "Starting Timer -->" Then
            mainWindow.lblStatus8.Text = "Complete"
            mainWindow.PicT8.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The failure counterpart of TimerSet. The first slot showing "Starting Timer --&gt;" is set
    ''' to "failed" and its PicE picture is shown instead.
    ''' </summary>
    Public Sub TimerSetError()
        If mainWindow.lblStatus1.Text = "Starting Timer -->" Then
            mainWindow.lblStatus1.Text = "failed"
            mainWindow.PicE1.Visible = True
        ElseIf mainWindow.lblStatus2.Text = "Starting Timer -->" Then
            mainWindow.lblStatus2.Text = "failed"
            mainWindow.PicE2.Visible = True
        ElseIf mainWindow.lblStatus3.Text = "Starting Timer -->" Then
            mainWindow.lblStatus3.Text = "failed"
            mainWindow.PicE3.Visible = True
        ElseIf mainWindow.lblStatus4.Text = "Starting Timer -->" Then
            mainWindow.lblStatus4.Text = "failed"
            mainWindow.PicE4.Visible = True
        ElseIf mainWindow.lblStatus5.Text = "Starting Timer -->" Then
            mainWindow.lblStatus5.Text = "failed"
            mainWindow.PicE5.Visible = True
        ElseIf mainWindow.lblStatus6.Text = "Starting Timer -->" Then
            mainWindow.lblStatus6.Text = "failed"
            mainWindow.PicE6.Visible = True
        ElseIf mainWindow.lblStatus7.Text = "Starting Timer -->" Then
            mainWindow.lblStatus7.Text = "failed"
            mainWindow.PicE7.Visible = True
        ElseIf mainWindow.lblStatus8.Text = "Starting Timer -->" Then
            mainWindow.lblStatus8.Text = "failed"
            mainWindow.PicE8.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Moves the first slot in the "Connected..To --&gt;" state to "Sending..To --&gt;". A slot
    ''' that was never marked connected by GSMConnected is skipped.
    ''' </summary>
    Public Sub Senddata()
        If mainWindow.lblStatus1.Text = "Connected..To -->" Then
            mainWindow.lblStatus1.Text = "Sending..To -->"

        ElseIf mainWindow.lblStatus2.Text = "Connected..To -->" Then
            mainWindow.lblStatus2.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus3.Text = "Connected..To -->" Then
            mainWindow.lblStatus3.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus4.Text = "Connected..To -->" Then
            mainWindow.lblStatus4.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus5.Text = "Connected..To -->" Then
            mainWindow.lblStatus5.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus6.Text = "Connected..To -->" Then
            mainWindow.lblStatus6.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus7.Text = "Connected..To -->" Then
            mainWindow.lblStatus7.Text = "Sending..To -->"
        ElseIf mainWindow.lblStatus8.Text = "Connected..To -->" Then
            mainWindow.lblStatus8.Text = "Sending..To -->"
        End If
    End Sub
End Module
