' The backup program's jobs, started as a user starts them, with its registry settings pointed at
' files under a temporary folder.
Public Class BackupTests
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "backup-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Source As String
    Private ReadOnly Today As String = Now.Month & "-" & Now.Day & "-" & Now.Year

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "dest"))
        Source = Path.Combine(Root, "EvmeDorDB.mdb")
        ' Small: the backup copies a byte at a time with a progress bar update each, slow under Mono.
        File.WriteAllBytes(Source, New Byte(499) {})
        With Application.UserAppDataRegistry
            .SetValue("SourcePath", Source)
            .SetValue("DestPath", Path.Combine(Root, "dest", "old", "EvmeDorDB.mdb"))
            .SetValue("BackupTime", "12:00 AM")
        End With
    End Sub

    Private ReadOnly Property Copy As String
        Get
            Return Path.Combine(Root, "dest", Today, "EvmeDorDB.mdb")
        End Get
    End Property

    Private ReadOnly Property Log As String
        Get
            Dim file = Path.Combine(Root, "dest", "BackupLog.log")
            Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
        End Get
    End Property

    ' Runs the message loop, calling tick every 20 ms until it returns True or 30 s pass; then closes
    ' the open forms, message boxes included, one a tick.
    Private Shared Sub RunUntil(start As Action, tick As Func(Of Boolean))
        Dim timer As New Timer With {.Interval = 20}
        Dim deadline = Now.AddSeconds(30)
        Dim finished = False
        AddHandler timer.Tick, Sub()
                                   finished = finished OrElse tick() OrElse Now > deadline
                                   If Not finished Then Return
                                   If Application.OpenForms.Count = 0 Then timer.Stop() Else Application.OpenForms(Application.OpenForms.Count - 1).Close()
                               End Sub
        timer.Start()
        start()
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub StartedBeforeTheBackupTimeCopiesTheSourceIntoTodaysFolderAtThatTimeWithTheNoticeAndALogLine()
        Dim backupTime = Now.AddSeconds(3)
        Application.UserAppDataRegistry.SetValue("BackupTime", backupTime.ToLongTimeString)
        Dim noticeSeen = False
        RunUntil(AddressOf Startup.Main,
                 Function()
                     If Application.OpenForms.OfType(Of frmBackupNotice)().Any() Then noticeSeen = True
                     Return Log.Contains("Backup successfully completed")
                 End Function)
        Assert.Contains("Application started.", Log)
        Assert.True(noticeSeen)
        Assert.Equal(File.ReadAllBytes(Source), File.ReadAllBytes(Copy))
        Assert.True(File.GetLastWriteTime(Copy) >= backupTime.AddSeconds(-1))
    End Sub

    <Fact>
    Public Sub PauseStopsBackupsAndResumeRestartsThem()
        Dim form As New FrmBackup
        Dim ticks = 0
        AddHandler form.Load, Sub() form.bStopBackups.PerformClick()
        RunUntil(Sub() Application.Run(form),
                 Function()
                     ticks += 1
                     If ticks = 25 Then
                         Assert.False(File.Exists(Copy))
                         form.bStopBackups.PerformClick()
                     End If
                     Return Log.Contains("Backup successfully completed")
                 End Function)
        Assert.Contains("Backups were turned off manually.", Log)
        Assert.Contains("Backups were turned back on manually.", Log)
        Assert.True(File.Exists(Copy))
    End Sub

    ' The window shows the backup time in 12-hour form.
    <Fact>
    Public Sub TheWindowShowsTheBackupTimeAndADestinationFolderCanBeChosen()
        Application.UserAppDataRegistry.SetValue("BackupTime", "11:59:59 PM")
        Dim chosen = Path.Combine(Root, "chosen")
        Directory.CreateDirectory(chosen)
        Dim form As New FrmBackup
        ' The folder dialog is closed by a timer of its own; the first one does not tick while it waits.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                End Sub
        RunUntil(Sub() Application.Run(form),
                 Function()
                     form.dlgDestBrowse.SelectedPath = chosen
                     closer.Start()
                     form.bBrowseDirs.PerformClick()
                     Return True
                 End Function)
        Assert.Equal({"11:59", "PM"}, {form.tbBackupTime.Text, form.cbAmPm.SelectedItem})
        Dim expected = chosen & "\" & Today & "\EvmeDorDB.mdb"
        Assert.Equal(expected, form.tbDest.Text)
        Assert.Equal(expected, Application.UserAppDataRegistry.GetValue("DestPath"))
        Assert.Contains("Destination path changed.", Log)
    End Sub

    ' Under Mono a change of ShowInTaskbar makes the form raise Load again, which shows it anew, so
    ' only the menu's own answer to Hide is checked here. Mono makes the new window only at the next
    ' paint, and a form closed before that paint tries to repaint forever, so Exit waits for it.
    <Fact>
    Public Sub TheTrayMenuHidesAndExits()
        Application.UserAppDataRegistry.SetValue("BackupTime", "11:59:59 PM")
        Dim form As New FrmBackup
        Dim hideText = ""
        Dim ticks = 0
        RunUntil(Sub() Application.Run(form),
                 Function()
                     ticks += 1
                     If ticks = 1 Then form.mnuShowHide.PerformClick() : hideText = form.mnuShowHide.Text
                     If ticks >= 10 AndAlso form.IsHandleCreated AndAlso Not form.IsDisposed Then form.mnuExit.PerformClick()
                     Return form.IsDisposed
                 End Function)
        Assert.Equal("Show", hideText)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AMissingSourceIsLoggedAndNotRetriedThatDay()
        File.Delete(Source)
        Dim form As New FrmBackup
        RunUntil(Sub() Application.Run(form), Function() Log.Contains("Source file not found"))
        Assert.False(Directory.Exists(Path.GetDirectoryName(Copy)))
    End Sub
End Class
