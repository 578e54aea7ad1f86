''' <summary>
''' Dials a modem over a serial port at 57600 baud and, once it answers, either sends a date and
''' time or retrieves data, showing progress in this form's labels and pictures. Loading the form
''' and both buttons all lead into InterConnect. The shared SendDateTime flag, which only the
''' date-time button sets, chooses the branch taken after connecting and is cleared once the dial
''' attempt finishes or throws. The port is kept in the shared OpenCOmmPort and closed when the form
''' closes, and mainWindow's controls stay locked while a call is in progress.
''' </summary>
Public Class InterDialog
    ''' <summary>
    ''' Loop counter for the message pump at the end of InterConnect; a Short easily covers its
    ''' range of 1 to 1000.
    ''' </summary>
    Dim i As Short

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Lets pending UI messages run before the form closes.
        System.Windows.Forms.Application.DoEvents()
        Me.Close()
        ' Resets the wait cursor that InterConnect set on mainWindow's destination group.
        mainWindow.GroupBDest.Cursor = Cursors.Default

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Closing the form runs FormClosing, which closes the shared port.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Blanks every retrieved-value label so readings from an earlier call do not linger.
    ''' </summary>
    Public Sub ClearRetrieve()
        lblFV.Text = ""
        lblSN.Text = ""
        lblAF.Text = ""
        lblAFtime.Text = ""
        lblAFdate.Text = ""
        lblGCtime.Text = ""
        lblGCdate.Text = ""
        lblNStime.Text = ""
        lblNSdate.Text = ""
        lblendcal.Text = ""
        lblCTime.Text = ""
        lblCDate.Text = ""
        lblexpiry.Text = ""

    End Sub

    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        InterConnect()
    End Sub

    Public Sub InterConnect()

        Dim Ext As String = ""
        Dim connected As Boolean

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The extension is dialed directly before the number, so extension 0 and number 123 send
        ' "ATDT0123" followed by CR LF.
        If mainWindow.Chkext.Checked = True Then
            Ext = mainWindow.MskExt.Text
        Else
            Ext = ""
        End If

        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Clears the status icons from the previous attempt before dialing again.
            lblPulsaC.ForeColor = Color.Black
            PicIntero1.Visible = False
            PicIntero.Visible = False
            PicCsendDT.Visible = False
            PicWsendDT.Visible = False

            System.Windows.Forms.Application.DoEvents()

            ' A date-time send leaves the retrieved labels as they are.
            If Not SendDateTime Then
                ClearRetrieve()
            End If

            ' OpenSerialPort throws if the port cannot be opened, so control goes to the Catch.
            OpenCOmmPort = My.Computer.Ports.OpenSerialPort(CommPortNo, 57600)
            ' The Finally lowers DTR and RTS again on every exit from the Try.
            OpenCOmmPort.DtrEnable = True
            OpenCOmmPort.RtsEnable = True
            displayCommPortNO(CommPortNo)

            ' If echo cannot be turned off, the method returns without dialing, and the Finally
            ' still runs.
            If echoOff() = False Then Exit Sub

            OpenCOmmPort.Write("ATDT" & Ext & TelNoCom & vbCrLf)
            lblTelno.Text = TelNoCom

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' The port was just opened, so these controls are disabled here; only the error
            ' handler in this method enables them again.
            BtnConnect.Enabled = Not OpenCOmmPort.IsOpen
            BtnSdatetime.Enabled = Not OpenCOmmPort.IsOpen
            mainWindow.GroupBDeploy.Enabled = Not OpenCOmmPort.IsOpen
            mainWindow.interbuttons()
            mainWindow.Panelnav.Enabled = Not OpenCOmmPort.IsOpen
            mainWindow.GroupFilter.Enabled = Not OpenCOmmPort.IsOpen

            mainWindow.GroupBDest.Cursor = Cursors.WaitCursor

            lblPulsaC.Text = "Connecting.."
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            System.Threading.Thread.Sleep(200)

            ' WaitForOk1 decides success.
            connected = WaitForOk1()

            If connected = True Then

                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                lblPulsaC.Text = "Connected"

                startTime = Date.Now
                mainWindow.TimerCount.Enabled = True
                PicIntero.Visible = True

                ' SendDateTime chooses between sending the date and time and retrieving data.
                If SendDateTime Then
                    mainWindow.SendCurrentDateAndTime()
                ElseIf Not SendDateTime Then
                    ClearRetrieve()
                    mainWindow.retreiveData()
                    mainWindow.showinterstatussucess()
                End If


            ElseIf connected = False Then

                lblPulsaC.ForeColor = Color.Red
                lblPulsaC.Text = "Connection failed!"
                mainWindow.showinterstatussucess()
                PicIntero1.Visible = True

                If SendDateTime Then
                    ' The send-failed icon appears only when a date-time send was requested.
                    PicWsendDT.Visible = True
                End If

                ' Clearing the flag means the next Load or Connect retrieves data by default.
                SendDateTime = False
                Exit Sub

            End If
            SendDateTime = False
        Catch ex As Exception
            ' Only this handler re-enables the controls and restores the cursor.
            Recordbug("Inter connect", ex.Message)
            SendDateTime = False
            lblPulsaC.ForeColor = Color.Red
            lblPulsaC.Text = "Connection failed!"
            BtnConnect.Enabled = True
            BtnSdatetime.Enabled = True
            mainWindow.GroupBDeploy.Enabled = True
            mainWindow.Panelnav.Enabled = True
            mainWindow.GroupFilter.Enabled = True
            mainWindow.GroupBDest.Cursor = Cursors.Default
        Finally
            OpenCOmmPort.DtrEnable = False
            OpenCOmmPort.RtsEnable = False
            RefreshDatabase(thecurrencymanager.Position)
        End Try

        ' Pumps messages 1000 times so queued UI updates are drawn before the method returns.
        For i = 1 To 1000
            System.Windows.Forms.Application.DoEvents()
        Next

    End Sub

    Public Sub SendCurrentDateAndTime()
        Try
            PicCsendDT.Visible = False
            PicWsendDT.Visible = False
            Dim tDevice As String
            Dim hdate As Date
            Dim xdate As Date
            Dim th As Date

            ' TimeDialog is modal, and its values are read before the cancel check, so a cancelled
            ' choice is discarded.
            TimeDialog.ShowDialog()

            hdate = TimeDialog.getDate

            th = TimeDialog.getTime

            If TimeDialog.cancelled = True Then Exit Sub

            TimeDialog.Close()

            ' An underscore means a masked position was left unfilled.
            If InStr(th, "_") > 0 Or InStr(hdate, "_") > 0 Then
                MsgBox("The chosen date was invalid, please try again")
                Exit Sub
            End If

            tDevice = th & " " & hdate

            ' CDate acts as the validity check: an unparseable string throws before deployData2 is
            ' called.
            xdate = CDate(tDevice)

            deployData2(tDevice)

        Catch ex As Exception
            MsgBox("Please enter a valid date")
            Recordbug("Please enter a valid date", ex.Message)
        Finally

        End Try

    End Sub

    Private Sub BtnSdatetime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSdatetime.Click
        SendDateTime = True
        Disconnetime = False
        InterConnect()

    End Sub

    Private Sub InterDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        OpenCOmmPort.Close()

        mainWindow.GroupBDest.Cursor = Cursors.Default
        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub InterDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opening the dialog starts dialing at once.
        InterConnect()

    End Sub
End Class
