Imports System.IO
''' <summary>
''' Tray form that runs one backup a day. The timer polls, and two flags (fBackedUp, fBackupErrors)
''' block repeat attempts until the dated folder rolls over to a new day.
''' </summary>
Public Class FrmBackup
    

#Region "Constants"
#End Region

#Region "Private Helper Variables"
    Private clsReg As clsReg
    Private clsLog As clsLogging
    Private icoMe As System.Drawing.Icon

    Private fLoadingSettings As Boolean = False
    Private strSrcFile As String
    Private strDestFile As String
    Private datBackupTime As Date
    Private fAppVisible As Boolean = True
    ''' <summary>
    ''' Only its date is compared with today's in the timer handler. It is set only after a
    ''' successful copy.
    ''' </summary>
    Private datLastBackupDate As Date
    Private fBackupsPaused As Boolean = False
    Private fBackedUp As Boolean = False
    ''' <summary>
    ''' Set by any failed step. It is cleared only when the dated folder changes or DestPath is
    ''' assigned, so a failure stops retries for the rest of that day.
    ''' </summary>
    Private fBackupErrors As Boolean = False
#End Region

#Region "Private Helper Methods"
    ''' <summary>
    ''' Hiding uses Opacity and ShowInTaskbar rather than Hide. The tray icon stays visible in both
    ''' states, so the menu can always bring the form back.
    ''' </summary>
    Private Property AppVisible() As Boolean
        Get
            Return fAppVisible
        End Get
        Set(ByVal Value As Boolean)
            fAppVisible = Value

            If fAppVisible = True Then
                'Make the app visible.
                Me.Opacity = 100
                Me.ShowInTaskbar = True
                icoSysTray.Visible = True
                mnuShowHide.Text = "Hide"
            Else
                'Make the app invis.
                Me.Opacity = 0
                Me.ShowInTaskbar = False
                icoSysTray.Visible = True
                mnuShowHide.Text = "Show"
            End If
        End Set
    End Property

#End Region

#Region "Control Events"
    Private Sub bBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBrowse1.Click
        Me.dlgSrcBrowse.InitialDirectory = System.IO.Path.GetDirectoryName(strSrcFile)
        Me.dlgSrcBrowse.ShowDialog()
    End Sub

    Private Sub FrmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clsReg = New clsReg

        strSrcFile = clsReg.SourcePath
        strDestFile = clsReg.DestPath
        datBackupTime = clsReg.BackupTime

        clsLog = New clsLogging(strDestFile)

        tbSource.Text = strSrcFile
        tbDest.Text = strDestFile

        SetTimeControls(datBackupTime)

        fLoadingSettings = False
        AppVisible = True
    End Sub

    Private Sub SetTimeControls(ByVal datTime As Date)
        Dim sTime As String
        Dim sAmPm As String = ""

        ' The time string is formatted to end in a three-character AM/PM suffix. For example,
        ' 14:30 under a 12-hour format gives "2:30 PM", which is trimmed to "2:30", and Hour 14
        ' selects PM.
        sTime = datTime.ToString("h:mm tt", System.Globalization.CultureInfo.InvariantCulture)
        If datTime.Hour < 12 Then
            cbampm.SelectedItem = "AM"
        Else
            cbAmPm.SelectedItem = "PM"
        End If

        sTime = sTime.Remove(sTime.Length - 3, 3)

        tbBackupTime.Text = sTime
    End Sub

#End Region

#Region "Timer Methods"
    ''' <summary>
    ''' SynchronizingObject is the form, so this runs on the UI thread and can show message boxes
    ''' and touch controls. No Interval is set, so System.Timers.Timer fires every 100 ms. Every
    ''' exit path must restart the timer, or backups silently stop.
    ''' </summary>
    Private Sub timBackupTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles timBackupTimer.Elapsed
        Dim sSource As String
        Dim sDest As String

        'We stop thee timer immediately so we don't have re-entrance problems.
        timBackupTimer.Stop()

        'First thing we do is check to see if we've already backed up today.
        If datLastBackupDate.Date = Now.Date Then
            'Then just start the timer again and return.
            timBackupTimer.Start()
            Exit Sub
        End If

        'Check to see if the destination directory is today's date.
        sDest = New DirectoryInfo(System.IO.Path.GetDirectoryName(strDestFile)).Name
        ' The folder name is month-day-year with no zero padding, so month 3 and day 5 give a name
        ' starting "3-5-". The destination browse handler must build the same format.
        If sDest <> Now.Month & "-" & Now.Day & "-" & Now.Year Then
            'Then we need to make a new destination directory.
            sSource = New DirectoryInfo(System.IO.Path.GetDirectoryName(strDestFile)).Parent.FullName & "\" & _
            Now.Month & "-" & Now.Day & "-" & Now.Year & "\" & System.IO.Path.GetFileName(strSrcFile)

            strDestFile = sSource

            ' A new day clears both flags, so a failure yesterday does not block today's backup.
            If fBackedUp = True Then fBackedUp = False
            If fBackupErrors = True Then fBackupErrors = False
        End If

        'Next we check to see if it's time to do the backup.
        If Now.TimeOfDay.Ticks > datBackupTime.TimeOfDay.Ticks Then
            Dim dirInfo As DirectoryInfo
            Dim fileInfo As FileInfo
            Dim strmSource, strmDest As FileStream
            Dim barContent() As Byte
            Dim numBytesToRead As Int32

            'Check Backup Flags
            If fBackedUp = True Then
                'We've already backed up today.  Get out and restart the timer.
                timBackupTimer.Start()
                Exit Sub
            End If
            If fBackupErrors = True Then
                'A previous error has occurred so we don't want to attempt to backup again.
                timBackupTimer.Start()
                Exit Sub
            End If

            'Log backup start.
            clsLog.NewLogEntry(Now, "Backup started.")

            'Ok, so now we do some pre-load error checks and verification then attempt the copy.

            'First check to see if the source file even still exists.
            If File.Exists(strSrcFile) = False Then
                'Throw an error since the file has been moved or deleted.
                fBackupErrors = True
                clsLog.NewLogEntry(Now, "BACKUP ERROR! Source file not found!")
                MessageBox.Show("An error occurred.  The Source File was not found at time of backup.", Application.ProductName & " - No Database File Found!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                timBackupTimer.Start()
                Exit Sub
            End If

            'Check to see if the directory exists, if not, check to see if the main backup directory exists.
            If Directory.Exists(System.IO.Path.GetDirectoryName(strDestFile)) = False Then
                'The backup directory doesn't exist yet, check to see if the main dir exists at least.
                dirInfo = New DirectoryInfo(System.IO.Path.GetDirectoryName(strDestFile))
                If Directory.Exists(dirInfo.Parent.FullName) = False Then
                    'The main backup directory doesn't exist either!
                    fBackupErrors = True
                    clsLog.NewLogEntry(Now, "BACKUP ERROR! Main backup directory not found; destination path invalid!")
                    MessageBox.Show("No main backup directory found.  Destination path invalid.", Application.ProductName & " - Destination Path Invalid!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    timBackupTimer.Start()
                    Exit Sub
                End If

                'Create the backup directory for today's backup.
                dirInfo.Create()
                dirInfo = Nothing
            End If

            'Ok, we now need to check to see if the file is locked.
            Try
                Dim objFile As FileStream
                ' FileMode.Open alone requests read/write access with no sharing. It therefore
                ' fails whenever another process holds the database open.
                objFile = File.Open(strSrcFile, FileMode.Open)
                objFile.Close()
                objFile = Nothing
            Catch ex As Exception
                'If we get an error then the file is locked.
                fBackupErrors = True
                clsLog.NewLogEntry(Now, "BACKUP ERROR! Database file locked; could not be copied!")
                MessageBox.Show("The database file is locked and cannot be copied!", Application.ProductName & " - Cannot Backup File!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                timBackupTimer.Start()
                Exit Sub
            End Try

            'If we made it this far then it must be ok to copy the file.
            'So, we make a message box here to let the user know what's going on with the progress bar.
            Dim frmNotify As New frmBackupNotice
            Try
                frmNotify.Show()
                frmNotify.Refresh()

                'Now we move the file.

                'Set the fileInfo object to our source file.
                fileInfo = New FileInfo(strSrcFile)
                'Open the source file and initialize the stream.
                strmSource = fileInfo.OpenRead

                'An existing destination file might have to be overwritten/
                'so we don't run into file lock errors, check and delete the file if it exists.
                If File.Exists(strDestFile) Then
                    Try
                        File.Delete(strDestFile)
                    Catch ex As Exception
                        'If we get an error, it's likely because the file is in use.
                        fBackupErrors = True
                        clsLog.NewLogEntry(Now, "BACKUP ERROR! Error deleting file that was to be overwritten!")
                        MessageBox.Show("An error occurred while deleting a file that was to be overwritten.  This backup cannot continue.", "Backup Failed!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        strmSource.Close()
                        frmNotify.Close()
                        timBackupTimer.Start()
                        Exit Sub
                    End Try
                End If

                'Create the file stream.
                strmDest = File.Create(strDestFile)

                'Read source file into the destination file.
                Do While strmDest.Length <> strmSource.Length
                    strmDest.WriteByte(strmSource.ReadByte)

                    ' Progress is a percentage of bytes read. For example, 512 of 2048 bytes gives
                    ' 25.
                    frmNotify.barCopyProgress.Value = CInt((strmSource.Position / strmSource.Length) * 100)
                    frmNotify.barCopyProgress.Update()
                    ' DoEvents keeps the notice form painting. Elapsed cannot re-enter here
                    ' because the timer was stopped on entry.
                    Application.DoEvents()
                Loop

                strmDest.Close()
                strmSource.Close()
                fileInfo = Nothing
                frmNotify.Close()
            Catch ex As Exception
                'Any file copy errors!!
                If Not strmDest Is Nothing Then strmDest.Close()
                If Not strmSource Is Nothing Then strmSource.Close()
                frmNotify.Close()

                fBackupErrors = True
                clsLog.NewLogEntry(Now, "BACKUP ERROR! Error copying file to destination directory!")
                MessageBox.Show("An error has occurred while copying the file.  Backup cannot continue!", Application.ProductName & " - Error Backing Up File!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                If Not fBackupsPaused Then timBackupTimer.Start()
                Exit Sub
            End Try

            'Finally, if we get this far, the file is all backed up successfully, so set the fBackedUp flag.
            fBackedUp = True
            ' This must be set before the timer restarts. The message box below pumps messages, so
            ' ticks keep arriving and must exit at the date check.
            datLastBackupDate = Now

            clsLog.NewLogEntry(Now, "Backup successfully completed from '" & strSrcFile & "' to '" & strDestFile & "'!")
            If Not fBackupsPaused Then timBackupTimer.Start()

            MessageBox.Show("Backup for " & Now.ToShortDateString & " completed at " & Now.ToShortTimeString & ".", _
            Application.ProductName & " - Backup Completed!", MessageBoxButtons.OK)
        Else
            timBackupTimer.Start()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Persists the new path and clears fBackupErrors, so a corrected destination is retried the
    ''' same day.
    ''' </summary>
    Private WriteOnly Property DestPath() As String
        Set(ByVal str As String)
            strDestFile = str
            tbDest.Text = strDestFile
            clsReg.DestPath = strDestFile
            fBackupErrors = False
        End Set
    End Property

    ''' <summary>
    ''' While paused the timer is stopped, so none of the date, flag or time checks run.
    ''' </summary>
    Private Sub bStopBackups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStopBackups.Click
        If fBackupsPaused = False Then
            timBackupTimer.Stop()
            fBackupsPaused = True
            bStopBackups.Text = "Restart Backups"
            bStopBackups.ForeColor = Color.DarkBlue
            clsLog.NewLogEntry(Now, "Backups were turned off manually.")
        Else
            timBackupTimer.Start()
            fBackupsPaused = False
            bStopBackups.Text = "Stop Backups"
            bStopBackups.ForeColor = Color.Red
            clsLog.NewLogEntry(Now, "Backups were turned back on manually.")
        End If
    End Sub

    Private Sub bBrowseDirs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBrowseDirs.Click
        Dim strPath As String

        dlgDestBrowse.ShowDialog()
        ' In VB, a string compared with Nothing is also equal when empty, so an empty selection
        ' exits here.
        If dlgDestBrowse.SelectedPath = Nothing Then
            Exit Sub
        End If

        strPath = dlgDestBrowse.SelectedPath & "\" & Now.Month & "-" & Now.Day & "-" & Now.Year & "\" & _
        System.IO.Path.GetFileName(strSrcFile)
        DestPath = strPath
        clsLog.NewLogEntry(Now, "Destination path changed.")
    End Sub

    Private Sub mnuShowHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowHide.Click
        AppVisible = Not AppVisible
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub tbBackupTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBackupTime.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'This stops the application from running more than once.
        If Process.GetProcessesByName("AccessDatafileBackup").Length > 1 Then
            MessageBox.Show("You already have an instance of this application running.  You cannot open another!", "Backup Already Running!", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return
        End If

        Dim frmBackup As New FrmBackup
        Dim objLog As New clsLogging(New clsReg().DestPath)

        objLog.NewSession()
        objLog.NewLogEntry(Now, "Application started.")
        objLog = Nothing

        frmBackup.Show()
    End Sub
End Class
