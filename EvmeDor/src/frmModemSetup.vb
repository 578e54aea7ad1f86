' Lets the user find a GSM modem on the serial ports and save its name, COM port and dial prefix
' as the single row of the Modem table. BtnFindModem starts a search by arming the TimerDelay
' watchdog and running Worker1 to probe one port. When the worker completes, tmrReadComPort shows
' that port's result and restarts the worker for the next port, until NoOfAvailablePorts reaches
' -1. These steps coordinate through shared flags such as Stop_Modem_Search, IsModemFound and
' Searchdelay rather than through arguments. Saving goes through AddModem, which updates or
' inserts depending on the row count that loadModem last read.
Imports System.Data.OleDb
Public Class frmModemSetup
    Dim CommPort As New RS232 'declare and instantiate a new com port
    Dim ModemPort As Integer = 0
    Dim ArIndex As Short
    Dim portNumber As Integer

    Dim sqlstr As String = "SELECT * FROM Modem ORDER BY ModemName ASC"
    ''' <summary>
    ''' Reads every Modem row sorted by name; loadModem fills ModemDT from it, and AddModem borrows
    ''' it to run the update.
    ''' </summary>
    Dim ModemAdapter As New OleDbDataAdapter(sqlstr, connection_String)
    Dim ModemDT As New DataTable
    Dim cn As New OleDbConnection
    Dim strg As String
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Holds the row count of the Modem table from the last loadModem; AddModem updates when it is
    ''' above zero and inserts otherwise.
    ''' </summary>
    Dim countcolmn As Integer
    Dim ModemName As String

    Dim timewait As Integer = 1000
    Dim timesleep As Integer = 100


    Dim objModemSetup As ModemSetup
    Dim Modemtitle As String = "AlmeZoConnet GSM-(Modem Setup)"
    
    ''' <summary>
    ''' Set by the TimerDelay watchdog so tmrReadComPort does not add a cancel message after the
    ''' watchdog's error; initialiseSearch clears it.
    ''' </summary>
    Dim Searchdelay As Boolean = False

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BtnFindModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFindModem.Click
        objModemSetup = New ModemSetup
        lbstatus.Text = "Please wait modem search in progress...."
        ' Flags are reset before the watchdog starts, so a Stop_Modem_Search left from a cancelled
        ' run cannot end the new search at its first tick.
        initialiseSearch()
        ' If TimerDelay fires before the search finishes, its tick handler stops the search and
        ' reports an error.
        TimerDelay.Start()

        clearMemory()

        Try
            If objModemSetup.Available_SerialPorts() = True Then

                ' Only the first port is probed here; tmrReadComPort chains the rest.
                Worker1.RunWorkerAsync()
            Else
                MessageBox.Show("There was no Modem found.This could be due to one of the following;" & vbNewLine & "1. Modem is used by another program." & vbNewLine & "2. There is no Modem stalled.", Modemtitle)
                TimerDelay.Enabled = False
                Me.lbstatus.Text = "Ready"
                Exit Sub
            End If
        Catch err As Exception
            TimerDelay.Enabled = False
            Recordbug("Find Modem", err.Message)
            MessageBox.Show(err.Message, Modemtitle)
            Me.lbstatus.Text = "Ready"
        End Try
    End Sub

    ''' <summary>
    ''' Probes port 9 directly instead of going through the worker, and reports failure if the list
    ''' is still empty; any exception is swallowed.
    ''' </summary>
    Private Sub findModem()
        Try
            objModemSetup = New ModemSetup
            Stop_Modem_Search = False
            objModemSetup = New ModemSetup
            objModemSetup.Check_For_Modem(9)

            If LstboxCom.Items.Count = 0 Then
                MessageBox.Show("Could not find Modem", Modemtitle, MessageBoxButtons.OK)
            End If
        Catch
        End Try


    End Sub

    Private Sub LstboxCom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstboxCom.SelectedIndexChanged
        Try
            If Me.LstboxCom.Items.Count > 0 Then
                Dim Selectmodem As String
                ' The item text is cut by position: characters 3 to 7 go to mskCom, and character
                ' 8 onward goes to the name. With no selection, SelectedItem is Nothing and the
                ' empty Catch swallows the exception.
                Selectmodem = LstboxCom.SelectedItem.ToString
                txtmodName.Text = Mid(Selectmodem, 8, 200)
                mskCom.Text = Mid(Selectmodem, 3, 5)
            Else

            End If
        Catch
        End Try
    End Sub
    Sub clearlistbox()
        Me.mskCom.Clear()
        Me.txtmodName.Clear()
        Me.LstboxCom.Items.Clear()
    End Sub
    Sub AddModem()
        cn = New OleDbConnection(connection_String)
        If txtmodName.Text = "" Or mskCom.Text = "" Then
            MessageBox.Show("Enter Modem name and COMM port before continuing", "EvmeDor GSM-Modem")
        Else
            ' In practice the branch is chosen by countcolmn alone, since the text checks repeat
            ' the validation above.
            If countcolmn > 0 And txtmodName.Text <> "" Then
                Try
                    Dim cmd As OleDbCommand = New OleDbCommand
                    cn.Open()
                    cmd = New OleDbCommand

                    ' OleDb binds ? markers by position, not by name, so the AddWithValue calls
                    ' must stay in the column order of the SQL. Both paths use ModemId '1', which
                    ' keeps a single modem record.
                    cmd.CommandText = "UPDATE Modem SET ModemName=?,CommPort=?,DailPrefix=? WHERE ModemId= '" & "1" & "' ;  "
                    cmd.Parameters.AddWithValue("ModemName", txtmodName.Text)
                    ' The COM prefix is added to whatever mskCom holds; for example, 3 is saved as
                    ' COM3.
                    cmd.Parameters.AddWithValue("CommPort", "COM" & mskCom.Text)
                    cmd.Parameters.AddWithValue("DailPrefix", mskDailpre.Text)
                    cmd.Connection = cn
                    ModemAdapter.UpdateCommand = cmd
                    ModemAdapter.UpdateCommand.ExecuteNonQuery()
                    MessageBox.Show(Me.txtmodName.Text & Space(1) & "has been Added", "EvmeDor GSM-Modem")
                Catch err As Exception
                    MessageBox.Show(err.Message)
                    Recordbug("Add Modem", err.Message)
                    ' Leaving here skips the reload, so the labels keep showing the old row.
                    Exit Sub
                Finally
                    cn.Close()
                End Try

            ElseIf countcolmn = 0 And mskCom.Text <> "" Then
                Try
                    cn.Open()

                    ' Used only when the table is empty; it creates the ModemId '1' row that the
                    ' update path later targets.
                    strg = "INSERT INTO Modem(ModemId,ModemName,CommPort,DailPrefix) values('" & "1" & "',?,?,?)"
                    cmd = New OleDbCommand(strg, cn)
                    cmd.Parameters.AddWithValue("ModemName", txtmodName.Text)
                    cmd.Parameters.AddWithValue("CommPort", "COM" & mskCom.Text)
                    cmd.Parameters.AddWithValue("DailPrefix", mskDailpre.Text)
                    Dim n As Integer = cmd.ExecuteNonQuery()
                    MessageBox.Show(Me.txtmodName.Text & Space(1) & "has been Added", Modemtitle)
                Catch er As Exception
                    ' Unlike the update path, an insert failure is only logged and not shown to
                    ' the user.
                    Recordbug("Add Modem", er.Message)
                    Exit Sub
                Finally
                    cn.Close()
                End Try

            End If
            ' Refreshes this form's bound labels and the main window's modem data so both show the
            ' saved values.
            loadModem()
            mainWindow.LoadModem()
        End If
    End Sub

    Private Sub BtnSaveModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveModem.Click
        AddModem()
    End Sub

    Private Sub frmModemSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            clearMemory()
        Catch
        Finally
            ' A fresh ModemSetup instance is used to close the port, as every handler in this form
            ' does.
            objModemSetup = New ModemSetup
            objModemSetup.close_CommPort()
        End Try
    End Sub

    Private Sub frmModemSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        loadModem()
    End Sub
    Sub loadModem()
        ModemDT.Clear()
        ' Old bindings are removed first, because adding a second binding to the same control's
        ' Text property throws.
        lblcom.DataBindings.Clear()
        lblMname.DataBindings.Clear()
        lbldailpre.DataBindings.Clear()

        Try
            ModemAdapter.Fill(ModemDT)
            ' The labels show the row at the table's current position, which is the first row
            ' after a fill.
            countcolmn = ModemDT.Rows.Count
            lblcom.DataBindings.Add("Text", ModemDT, "CommPort")
            lblMname.DataBindings.Add("Text", ModemDT, "ModemName")
            lbldailpre.DataBindings.Add("Text", ModemDT, "DailPrefix")
        Catch er As Exception
            Recordbug("load Modem", er.Message)
            MessageBox.Show(er.Message, "EvmeDor GSM")

        End Try

    End Sub
  
    Private Sub lbldailpre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbldailpre.TextChanged
        ' Copies the stored dial prefix into the editable field, so saving without edits keeps it.
        mskDailpre.Text = lbldailpre.Text
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FrmMhelp.ShowDialog()
    End Sub

    Private Sub tmrReadComPort_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrReadComPort.Tick
        Try
            ' Stopping the timer first makes it fire once per completed worker run;
            ' RunWorkerCompleted re-enables it.
            tmrReadComPort.Stop()
            objModemSetup = New ModemSetup
            If Not Stop_Modem_Search Then
                lbstatus.Text = objModemSetup.Display_Modem_Status("COM" & foundport)

                If IsModemFound = True Then
                    ' The displayed name joins the ATI3 and ATI4 replies as "x ; y".
                    objModemSetup.Display_Modem_Name(foundport, ModemNameATI3 & Space(1) & ";" & Space(1) & ModemNameATI4)
                End If
                objModemSetup.DoClearMemoryAgain()
                ' Restarting the worker here chains the search one port at a time. The replies are
                ' then cleared so the next port does not show this port's name.
                If NoOfAvailablePorts > -1 Then Worker1.RunWorkerAsync()
                lbstatus.Text = "Please wait searching in progess..."
                ModemNameATI3 = ""
                ModemNameATI4 = ""

            Else
                ' Reached after a user cancel or a watchdog timeout; only the cancel path shows
                ' this message, because the watchdog sets Searchdelay.
                If Not Searchdelay Then
                    MessageBox.Show("Modem search cancelled.", Modemtitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lbstatus.Text = "Ready"
                End If
              
            End If

            ' A value of -1 means no port is left, so the watchdog is disarmed and the list count
            ' chooses between the no-modem and success messages.
            If NoOfAvailablePorts = -1 Then

                TimerDelay.Enabled = False
                lbstatus.Text = "Ready"
                If LstboxCom.Items.Count = 0 Then
                    MessageBox.Show("There was no Modem found. This could be due to one of the following;" & ControlChars.CrLf & ControlChars.CrLf & "1. Modem is used by another program." & vbNewLine & "2. There is no Modem stalled.", Modemtitle)
                Else
                    MessageBox.Show("Modem search completed successfully", Modemtitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        Catch err As Exception
            Recordbug("Read Commport", err.Message)
        End Try
    End Sub

    Private Sub Worker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker1.DoWork

        ' Runs off the UI thread. doAssignPortNo returns an index into portlist, or -1 when none
        ' is left. CancellationPending is checked only in the -1 case, so a cancel does not
        ' interrupt a port check already under way.
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim PortNo As Integer
        Dim AvailablePortArrayIndex As Integer
        Try
            objModemSetup = New ModemSetup

            AvailablePortArrayIndex = objModemSetup.doAssignPortNo()

            If AvailablePortArrayIndex > -1 Then
                PortNo = portlist(AvailablePortArrayIndex)

                objModemSetup.Check_For_Modem(PortNo)
            Else

                If worker.CancellationPending Then
                    e.Cancel = True
                End If
            End If


        Catch err As Exception
            Recordbug("worker1", err.Message)
        End Try

    End Sub

    Private Sub Worker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Worker1.ProgressChanged
        ' ProgressPercentage must lie within the bar's Minimum to Maximum range, or setting Value
        ' throws.
        Me.ProgressModem.Value = e.ProgressPercentage
    End Sub

    Private Sub Worker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker1.RunWorkerCompleted

        ' Runs back on the UI thread and hands over to tmrReadComPort only while ports remain.
        If NoOfAvailablePorts > -1 Then tmrReadComPort.Enabled = True
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            objModemSetup = New ModemSetup
            ' The flag makes the next tmrReadComPort tick show the cancel message instead of
            ' probing another port.
            Stop_Modem_Search = True
            TimerDelay.Enabled = False
            objModemSetup.close_CommPort()
            Worker1.CancelAsync()
            clearMemory()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles TimerDelay, so a tick means the search ran past the watchdog interval. Setting both
    ''' Searchdelay and Stop_Modem_Search makes the next tmrReadComPort tick neither continue nor
    ''' show the cancel message.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDelay.Tick
        Try
            TimerDelay.Enabled = False
            Searchdelay = True
            objModemSetup = New ModemSetup
            Stop_Modem_Search = True
            objModemSetup.close_CommPort()
            MessageBox.Show("An Error occured during modem search. Try entrying Modem details manually or Try again", Modemtitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.lbstatus.Text = "Ready"
        Catch err As Exception
            Recordbug("Timer", err.Message)

        Finally

            clearMemory()

        End Try
    End Sub

    Public Sub clearMemory()
        ' Pumps pending window messages 1001 times (0 to 1000 inclusive) so the UI can repaint and
        ' respond between long steps.
        For count As Short = 0 To 1000
            System.Windows.Forms.Application.DoEvents()
        Next
    End Sub
    Public Sub initialiseSearch()
        Searchdelay = False
        LstboxCom.Items.Clear()
        Stop_Modem_Search = False
        ' Clearing IsModemFound stops a result from an earlier search being shown for the first
        ' port.
        IsModemFound = False
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show(portlist(0).ToString)

    End Sub
End Class
