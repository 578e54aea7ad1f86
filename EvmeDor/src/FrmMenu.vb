' Runs the application's main menu: the calendar, interrogation and locations buttons hide the
' menu and switch the shared mainWindow into a mode, toggling its panels and frmMDIParent's menus
' before the main form is reopened. Other buttons open the log, help and modem setup dialogs. A
' timer tick runs one check for an active master user and shows the login form when exactly one
' exists. Errors are shown to the user and logged through Recordbug. Message pumping and short
' sleeps between steps let the window redraw before the next change.
Imports System.Data.SqlClient
Imports System.IO.StreamWriter
Public Class FrmMenu
    Private connStr As String = connection_String

    Dim thecurrencymanager As CurrencyManager
    Dim cn As New OleDb.OleDbConnection
    Dim strg As String
    Dim cmd As New OleDb.OleDbCommand
    Dim user As String = "masteruser"
    Dim password As String = "<password>"

    ''' <summary>
    ''' Holds the number of active master-user rows found by userlogin; a count of 1 triggers the
    ''' login prompt.
    ''' </summary>
    Dim icounter As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub 'OK_Button_Click

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub 'Cancel_Button_Click


    Private Sub btnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalendar.Click

        Me.Hide()
        clearEvents()
        Try
            mainWindow.showCalendar()
            mainWindow.PanelPic.Visible = True
            DoSystemEvents()
            frmMDIParent.enableNewMenus()
            frmMDIParent.openMainform()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EvmeDor GSM")
            Recordbug("calendar Menu", ex.Message)
        Finally
            ' Runs even when a step fails, so the main window always ends maximized, followed by a
            ' half-second pause.
            mainWindow.WindowState = FormWindowState.Maximized
            System.Threading.Thread.Sleep(500)
        End Try
    End Sub

    Private Sub BtngsmInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtngsmInt.Click
        Try

            Try
                mainWindow.checkRecordsInDB()
                clearEvents()
                ' Checked after checkRecordsInDB; zero means no location is stored, and the
                ' handler returns before the menu is hidden so the user can still click GSM
                ' locations.
                If iconter = 0 Then
                    MessageBox.Show("A location has not been entered. Please click GSM locations to enter one.", "EvmeDor GSM")
                    Exit Sub
                End If
                ' An empty port means no modem has been chosen in Modem Setup.
                If CommPortNo = "" Then
                    MessageBox.Show("A Modem has not been selected. Please click Modem Setup to select one.", "EvmeDor GSM")
                    Exit Sub
                End If
                Me.Hide()

                ClearStatus()
                mainWindow.BtnMback.Visible = False
                mainWindow.InterrogationMode1()
                mainWindow.Panelstatus.Visible = True
                mainWindow.lblinfo.Text = ""
                mainWindow.PanelPic.Visible = True
                frmMDIParent.disableNewMenus()
                mainWindow.Panelnav.Visible = False
                mainWindow.Panelsentto.Visible = True
                frmMDIParent.openMainform()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "EvmeDor GSM")
                Recordbug("inter Menu", ex.Message)
            End Try
        Finally

            ' The Finally block also runs on the early Exit Sub paths, so the main window is
            ' maximized even when interrogation does not start.
            mainWindow.WindowState = FormWindowState.Maximized

        End Try
    End Sub

    Private Sub BtnGsmloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGsmloc.Click
        Try
            Me.Hide()
            mainWindow.LocationsMode()
            clearEvents()
            ClearStatus()
            DoApplicationEvents(100)

            mainWindow.Panelstatus.Visible = False
            Application.DoEvents()
            mainWindow.BtnMback.Visible = False
            frmMDIParent.disableNewMenus()
            mainWindow.PanelPic.Visible = False
            mainWindow.Panelnav.Visible = True
            Application.DoEvents()
            ' Clears the 'add a Location' hint only when a location name is already shown, because
            ' the hint no longer applies then.
            If mainWindow.lblinfo.Text = "To add a Location click 'New'" And mainWindow.txtLocName.Text <> "" Then
                mainWindow.lblinfo.Text = ""
            End If
            mainWindow.Panelsentto.Visible = False
            DoApplicationEvents(100)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EvmeDor GSM")
            Recordbug("locations Menu", ex.Message)
        Finally
            ' The main form is reopened after a 700 ms pause whether or not locations mode was set
            ' up without error.
            DoSystemEvents()
            System.Threading.Thread.Sleep(700)

            frmMDIParent.openMainform()
        End Try
        DoApplicationEvents(100)

    End Sub

    Private Sub BtngsmLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtngsmLog.Click
        FrmLog.ShowDialog()
    End Sub

    Public Sub BtnmenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnmenuExit.Click


        Dim m As Short
        mainWindow.SaveChanges()
        ' With unsaved changes, the answer decides the exit: Yes (6) hides the menu and returns to
        ' the main form for saving, No (7) ends the program at once, and Cancel leaves the menu
        ' open. With no changes the program ends directly.
        If YesChanges = True Then
            m = MessageBox.Show("Do you want to save your calendar before exiting", _
             "EvmeDor GSM", MessageBoxButtons.YesNoCancel, _
             MessageBoxIcon.Information)
            If m = 6 Then

                Me.Hide()
                frmMDIParent.openMainform()

            ElseIf m = 7 Then
                End
            Else
            End If
        Else
            End
        End If

    End Sub

    Private Sub FrmMenu_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub FrmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Sub userlogin() 'shows the login form when the master user is active
        Try
            Dim sql As String = " SELECT * FROM Users WHERE UserName ='masteruser' AND Status = 'Yes'"
            Dim da As New OleDb.OleDbDataAdapter(sql, connStr)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Only exactly one matching row shows the login dialog and ticks FrmAdduser's password
            ' box; zero or several rows untick it.
            icounter = dt.Rows.Count
            If icounter = 1 Then
                frmLogin.ShowDialog()
                FrmAdduser.Chkpassword.Checked = True
            Else
                FrmAdduser.Chkpassword.Checked = False
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EvmeDor GSM")
            Recordbug("user login", ex.Message)
        End Try
    End Sub

    Private Sub BtnmenuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnmenuHelp.Click
        Frmhelp.Show() 'help form
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first so the login check runs once, not on every tick.
        Timer1.Enabled = False
        userlogin()
    End Sub

    Private Sub BtnModemSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModemSetup.Click
        frmModemSetup.ShowDialog() 'shows the modem Setup form
    End Sub
    Sub clearEvents()
        Dim i As Int16
        ' Pumps the message queue 101 times (0 to 100 inclusive) so pending repaints and clicks
        ' are processed before the caller's next step.
        For i = 0 To 100
            Application.DoEvents()
        Next
    End Sub


End Class
