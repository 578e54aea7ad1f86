' Keeps the main window's eight numbered device rows and the parent window's status bar in step
' with a serial link to the Pulsa device, and holds the send, wait and logging helpers used around
' that link. The two connection-lost routines find the first row whose status label shows an exact
' in-progress text, mark it red, and disconnect the port. ClearStatus puts every row back to its
' idle state. deployData2 builds a date/time packet from a text timestamp and the current weekday,
' sends it through WaitForOk, and then sends a closing packet. On the closing packet's result it
' shows a success or failure picture, records the update and disconnects.
Imports System.Windows.Forms
Partial Module CodeModule

#Region "Manage database functions"

    ''' <summary>
    ''' Only the first row whose label reads exactly "Downloading..--&gt;" is marked, because the
    ''' ElseIf chain stops at the first match, so at most one row changes per call. The text must
    ''' match the string written by whatever code starts a download, character for character. The
    ''' progress bar is zeroed even when no row matches.
    ''' </summary>
    Public Sub LostDConnection()
        mainWindow.ProgressGSm.Value = 0

        If mainWindow.lblStatus1.Text = "Downloading..-->" Then
            mainWindow.lblStatus1.ForeColor = Color.Red
            mainWindow.lblStatus1.Text = "Connection Lost !"

            mainWindow.PicE1.Visible = True
            mainWindow.DisconnectPort()

            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus2.Text = "Downloading..-->" Then
            mainWindow.lblStatus2.ForeColor = Color.Red
            mainWindow.lblStatus2.Text = "Connection Lost !"

            mainWindow.PicE2.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus3.Text = "Downloading..-->" Then
            mainWindow.lblStatus3.ForeColor = Color.Red
            mainWindow.lblStatus3.Text = "Connection Lost !"

            mainWindow.PicE3.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus4.Text = "Downloading..-->" Then
            mainWindow.lblStatus4.ForeColor = Color.Red
            mainWindow.lblStatus4.Text = "Connection Lost !"

            mainWindow.PicE4.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus5.Text = "Downloading..-->" Then
            mainWindow.lblStatus5.ForeColor = Color.Red
            mainWindow.lblStatus5.Text = "Connection Lost !"

            mainWindow.PicE5.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus6.Text = "Downloading..-->" Then
            mainWindow.lblStatus6.ForeColor = Color.Red
            mainWindow.lblStatus6.Text = "Connection Lost !"

            mainWindow.PicE6.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus7.Text = "Downloading..-->" Then
            mainWindow.lblStatus7.ForeColor = Color.Red
            mainWindow.lblStatus7.Text = "Connection Lost !"

            mainWindow.PicE7.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus8.Text = "Downloading..-->" Then
            mainWindow.lblStatus8.ForeColor = Color.Red
            mainWindow.lblStatus8.Text = "Connection Lost !"

            mainWindow.PicE8.Visible = True
            mainWindow.DisconnectPort()
            ' The eighth row writes different status-bar text from rows one to seven.
            frmMDIParent.ToolStripStatusLbl.Text = "Lost Connection to Pulsa"
        End If

    End Sub

    ''' <summary>
    ''' This is the same pattern as LostDConnection, but it matches rows showing "Sending..To
    ''' --&gt;" and leaves the progress bar alone.
    ''' </summary>
    Public Sub LostConnect()

        If mainWindow.lblStatus1.Text = "Sending..To -->" Then
            mainWindow.lblStatus1.ForeColor = Color.Red
            mainWindow.lblStatus1.Text = "Connection Lost !"

            mainWindow.PicE1.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus2.Text = "Sending..To -->" Then
            mainWindow.lblStatus2.ForeColor = Color.Red
            mainWindow.lblStatus2.Text = "Connection Lost !"

            mainWindow.PicE2.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus3.Text = "Sending..To -->" Then
            mainWindow.lblStatus3.ForeColor = Color.Red
            mainWindow.lblStatus3.Text = "Connection Lost !"

            mainWindow.PicE3.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus4.Text = "Sending..To -->" Then
            mainWindow.lblStatus4.ForeColor = Color.Red
            mainWindow.lblStatus4.Text = "Connection Lost !"

            mainWindow.PicE4.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus5.Text = "Sending..To -->" Then
            mainWindow.lblStatus5.ForeColor = Color.Red
            mainWindow.lblStatus5.Text = "Connection Lost !"

            mainWindow.PicE5.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus6.Text = "Sending..To -->" Then
            mainWindow.lblStatus6.ForeColor = Color.Red
            mainWindow.lblStatus6.Text = "Connection Lost !"

            mainWindow.PicE6.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus7.Text = "Sending..To -->" Then
            mainWindow.lblStatus7.ForeColor = Color.Red
            mainWindow.lblStatus7.Text = "Connection Lost !"

            mainWindow.PicE7.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        ElseIf mainWindow.lblStatus8.Text = "Sending..To -->" Then
            mainWindow.lblStatus8.ForeColor = Color.Red
            mainWindow.lblStatus8.Text = "Connection Lost !"

            mainWindow.PicE8.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Lost connection with Pulsa"
        End If

    End Sub


    ''' <summary>
    ''' Resets all eight rows and the select-all box together. Setting ForeColor to Color.Empty lets
    ''' each label fall back to its inherited colour, and rebuilding the font with FontStyle.Regular
    ''' drops any bold or other style set while a row was active.
    ''' </summary>
    Public Sub ClearStatus()
        mainWindow.ChkSelectAll.Checked = False
        mainWindow.ChkFoneN1.Checked = False
        mainWindow.ChkFoneN2.Checked = False
        mainWindow.ChkFoneN3.Checked = False
        mainWindow.ChkFoneN4.Checked = False
        mainWindow.ChkFoneN5.Checked = False
        mainWindow.ChkFoneN6.Checked = False
        mainWindow.ChkFoneN7.Checked = False
        mainWindow.ChkFoneN8.Checked = False

        mainWindow.lblStatus1.Text = "Not Selected"
        mainWindow.lblStatus1.Font = New Font(mainWindow.lblStatus1.Font, FontStyle.Regular)
        mainWindow.lblStatus1.ForeColor = Color.Empty
        mainWindow.PicT1.Visible = False
        mainWindow.PicE1.Visible = False

        mainWindow.lblStatus2.Text = "Not Selected"
        mainWindow.lblStatus2.Font = New Font(mainWindow.lblStatus2.Font, FontStyle.Regular)
        mainWindow.lblStatus2.ForeColor = Color.Empty
        mainWindow.PicT2.Visible = False
        mainWindow.PicE2.Visible = False

        mainWindow.lblStatus3.Text = "Not Selected"
        mainWindow.lblStatus3.Font = New Font(mainWindow.lblStatus3.Font, FontStyle.Regular)
        mainWindow.lblStatus3.ForeColor = Color.Empty
        mainWindow.PicT3.Visible = False
        mainWindow.PicE3.Visible = False

        mainWindow.lblStatus4.Text = "Not Selected"
        mainWindow.lblStatus4.Font = New Font(mainWindow.lblStatus4.Font, FontStyle.Regular)
        mainWindow.lblStatus4.ForeColor = Color.Empty
        mainWindow.PicT4.Visible = False
        mainWindow.PicE4.Visible = False

        mainWindow.lblStatus5.Text = "Not Selected"
        mainWindow.lblStatus5.Font = New Font(mainWindow.lblStatus5.Font, FontStyle.Regular)
        mainWindow.lblStatus5.ForeColor = Color.Empty
        mainWindow.PicT5.Visible = False
        mainWindow.PicE5.Visible = False

        mainWindow.lblStatus6.Text = "Not Selected"
        mainWindow.lblStatus6.Font = New Font(mainWindow.lblStatus6.Font, FontStyle.Regular)
        mainWindow.lblStatus6.ForeColor = Color.Empty
        mainWindow.PicT6.Visible = False
        mainWindow.PicE6.Visible = False

        mainWindow.lblStatus7.Text = "Not Selected"
        mainWindow.lblStatus7.Font = New Font(mainWindow.lblStatus7.Font, FontStyle.Regular)
        mainWindow.lblStatus7.ForeColor = Color.Empty
        mainWindow.PicT7.Visible = False
        mainWindow.PicE7.Visible = False

        mainWindow.lblStatus8.Text = "Not Selected"
        mainWindow.lblStatus8.Font = New Font(mainWindow.lblStatus8.Font, FontStyle.Regular)
        mainWindow.lblStatus8.ForeColor = Color.Empty
        mainWindow.PicT8.Visible = False
        mainWindow.PicE8.Visible = False

    End Sub
#End Region

#Region "Prepare to send data to pulsa"
    ''' <summary>
    ''' The fields are cut from fixed positions of ct: month 1-2, day 4-5, year 10-11, hour 13-14,
    ''' minutes 18-19. Each field is turned into one character whose code is its numeric value, so
    ''' "14" becomes Chr(14). Val returns 0 for text that is not a number, which gives Chr(0).
    ''' </summary>
    Public Sub deployData2(ByRef ct As String)
        Dim dayname, dayno, yr, mt, hh, mins As String
        mt = Mid(ct, 1, 2)
        dayno = Mid(ct, 4, 2)
        yr = Mid(ct, 10, 2)
        hh = Mid(ct, 13, 2)
        mins = Mid(ct, 18, 2)
        ' The "w" format gives 1 for Sunday through 7 for Saturday. Subtracting 1 and mapping 0 to
        ' 7 gives Monday = 1 through Sunday = 7. For a Sunday, 1 becomes 0 and then 7.
        dayname = Microsoft.VisualBasic.Compatibility.VB6.Format(Now, "w")
        dayname = CStr(CDbl(dayname) - 1)
        If dayname < 1 Then
            dayname = 7
        End If
        ' The leading Chr(8) equals the number of characters that follow it: "ct" plus six value
        ' characters. Chr(2) before "et" below follows the same count.
        Dim Datastring As String = Chr(8) & "ct" & (Chr(Val(dayno))) & Chr(Val(mt)) & Chr(Val(dayname)) & Chr(Val(yr)) & Chr(Val(hh)) & Chr(Val(mins))
        Dim index As Short
        ' Lets the UI process 1000 rounds of pending messages before the packet is sent.
        For index = 1 To 1000
            Application.DoEvents()
        Next index
        Dim result As Boolean = WaitForOk(Datastring)

        If result = False Then

        Else
            ' The closing packet is sent only after the first packet succeeds. Both outcomes of
            ' the closing packet stop TimerCount, record the update and disconnect. They differ
            ' only in which picture on InterDialog is shown.
            Datastring = Chr(2) & "et"
            result = WaitForOk(Datastring)

            If result = True Then
                InterDialog.PicWsendDT.Visible = False
                InterDialog.PicCsendDT.Visible = True

                Threading.Thread.Sleep(200)
                Application.DoEvents()
                mainWindow.TimerCount.Enabled = False
                mainWindow.recordDateTimeUpdate()
                mainWindow.DisconnectPort()

            ElseIf result = False Then
                InterDialog.PicCsendDT.Visible = False
                InterDialog.PicWsendDT.Visible = True

                Threading.Thread.Sleep(200)
                Application.DoEvents()
                mainWindow.TimerCount.Enabled = False
                mainWindow.recordDateTimeUpdate()
                mainWindow.DisconnectPort()
            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' Performs a two-stage handshake. It reads lines until one contains "CONNECT", writes "AT",
    ''' then reads until a line contains "ACK". Each line read is shown in the status bar.
    ''' </summary>
    Public Function WaitForOk1() As Boolean
        Dim Str1 As String
        Try
            NoResponseFromDevice = False
            Threading.Thread.Sleep(200)
            Application.DoEvents()
            ' The 30-second timeout applies to each ReadLine call separately. The loops have no
            ' count limit, so a device that keeps sending lines without the awaited word keeps the
            ' loop running, and only a silent gap of 30 seconds ends it.
            OpenCOmmPort.ReadTimeout = 30000
            Do
                Str1 = OpenCOmmPort.ReadLine()
                displayPulsaResponse(Str1)
                Application.DoEvents()

            Loop While InStr(Str1, "CONNECT") <= 0
            OpenCOmmPort.Write("AT")

            Do
                Str1 = OpenCOmmPort.ReadLine()
                displayPulsaResponse(Str1)
                Application.DoEvents()

            Loop While InStr(Str1, "ACK") <= 0
            WaitForOk1 = True

        Catch ex As Exception

            mainWindow.DisconnectPort()
            MsgBox("There was no response from the Pulsa." & vbCrLf & "Please check if you have entered the correct data number and try again.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "EvmeDor GSM-(Error SP10019)")
            Recordbug("SP10019", ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs 101 rounds of Application.DoEvents, for index 0 to 100 inclusive.
    ''' </summary>
    Public Sub DoSystemEvents()
        Dim index As Short
        For index = 0 To 100
            Application.DoEvents()
        Next index
    End Sub

    ''' <summary>
    ''' Reads the first four entries of YearCbo, so the combo box must hold at least four items or
    ''' the Item call throws. all_Years and selected_Year must each have at least four elements.
    ''' </summary>
    Public Sub combyear()
        Dim i As Short
        For i = 0 To 3
            all_Years(i) = mainWindow.YearCbo.Items.Item(i).ToString
        Next i

        ' Each item is read from characters 3-5: "26" from "2026", "027" from " 2027".
        ' CShort throws on text that is not a number.
        selected_Year(0) = CInt(CShort(Mid(all_Years(0), 3, 3)))
        selected_Year(1) = CInt(CShort(Mid(all_Years(1), 3, 3)))
        selected_Year(2) = CInt(CShort(Mid(all_Years(2), 3, 3)))
        selected_Year(3) = CInt(CShort(Mid(all_Years(3), 3, 3)))
    End Sub

    ''' <summary>
    ''' A new recorder replaces the shared creatxmlfile on every call. createXML is called before
    ''' RecordErrorTofile each time.
    ''' </summary>
    Public Sub Recordbug(ByVal errortype As String, ByVal errordes As String)
        'this sub record any bugs from this application
        creatxmlfile = New Cls_BugRecorder
        creatxmlfile.createXML()
        creatxmlfile.RecordErrorTofile(errortype, errordes)
    End Sub

    ''' <summary>
    ''' Any line containing "ACK" anywhere, with matching case, is shown as just "ACK". Other lines
    ''' are only trimmed, so a line with leading spaces and "ERROR" shows as "ERROR".
    ''' </summary>
    Public Sub displayPulsaResponse(ByVal response As String)
        If response.Contains("ACK") Then
            response = "ACK"
        Else
            response = Trim(response)
        End If
        frmMDIParent.ToolStripStatuspulsa.Text = response
    End Sub
    ''' <summary>
    ''' Works like displayPulsaResponse for the modem label, but it collapses on "OK". This also
    ''' matches words that contain those letters, so "TOKEN" shows as "OK".
    ''' </summary>
    Public Sub displayModemResponse(ByVal response As String)
        If response.Contains("OK") Then
            response = "OK"
        Else
            response = Trim(response)
        End If
        frmMDIParent.lblModemRes.Text = response
    End Sub

    Public Sub displayCommPortNO(ByVal response As String)
        response = Trim(response)
        frmMDIParent.lblcom.Text = response
    End Sub

    ''' <summary>
    ''' Reloads the data first and then restores the record position. The position box is 1-based:
    ''' Position 2 is converted from "2" plus 1 into 3. Any failure, for example an unset currency
    ''' manager, is ignored, and the box keeps its old text.
    ''' </summary>
    Public Sub RefreshDatabase(ByVal position As Integer)
        mainWindow.LoadDatabase()
        Try
            thecurrencymanager.Position = position
            mainWindow.txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
            Application.DoEvents()
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Runs value + 1 rounds, so 0 gives one round and a negative value gives none. The limit is
    ''' converted to Short, so a value above 32767 throws an OverflowException.
    ''' </summary>
    Public Sub DoApplicationEvents(ByVal value As Integer)
        For index As Short = 0 To value
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' MdiParent is set before Show so that the menu opens inside the parent window.
    ''' </summary>
    Public Sub OpenMainMenu()
        frmMDIParent.hideToolMenu()
        FrmMenu.MdiParent = frmMDIParent
        FrmMenu.Show()
    End Sub

#End Region
End Module
