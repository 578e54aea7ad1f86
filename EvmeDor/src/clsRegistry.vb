' Keeps the backup utility's source file, destination path and backup time in the per-user
' application registry key, and appends to a plain-text log next to the dated backup folders.
' clsReg writes three default values when the key holds fewer than three, then reads them back. It
' rebuilds the destination under today's dated folder and saves it again through the DestPath
' setter. clsLogging takes that destination and creates BackupLog.log one level above the dated
' folder. Startup stops a second instance, logs the session start, then runs the main form.
Imports Microsoft.Win32
Imports System.IO

Public Class clsReg

    ''' <summary>
    ''' Every setter writes through this key, so New assigns it before GetRegSettings runs.
    ''' </summary>
    Private AppRegKey As RegistryKey
    Private strSrcPath, strDestPath As String
    Private datBackupTime As Date

    Public Property SourcePath() As String
        Get
            Return strSrcPath
        End Get
        Set(ByVal Path As String)
            ' A path to a missing file is dropped silently, so neither the field nor the registry
            ' changes.
            If File.Exists(Path) = True Then
                strSrcPath = Path
                AppRegKey.SetValue("SourcePath", strSrcPath)
            End If
        End Set
    End Property

    Public Property DestPath() As String
        Get
            Return strDestPath
        End Get
        Set(ByVal Value As String)
            Dim diDest As DirectoryInfo
            diDest = New DirectoryInfo(Path.GetDirectoryName(Value))
            ' Only the folder above the dated folder must exist: for C:\Docs\7-3-2021\a.mdb the
            ' check is on C:\Docs, so the dated folder need not exist yet.
            If Directory.Exists(diDest.Parent.FullName) = True Then
                strDestPath = Value
                AppRegKey.SetValue("DestPath", strDestPath)
            End If
        End Set
    End Property

    Public Property BackupTime() As Date
        Get
            Return datBackupTime
        End Get
        Set(ByVal Time As Date)
            datBackupTime = Time
            ' Only the time of day is stored, so the date part is lost when the value is read
            ' back.
            AppRegKey.SetValue("BackupTime", datBackupTime.ToLongTimeString)
        End Set
    End Property

    Public Sub New()

        AppRegKey = Application.UserAppDataRegistry
        GetRegSettings()

    End Sub

    Private Sub GetRegSettings()

        Dim datDelimitedTime As Date
        Dim strTimeStamp As String
        Dim diDest As DirectoryInfo

        ' With fewer than three values, as on first run, all three are reset to defaults and any
        ' value already there is overwritten.
        If AppRegKey.ValueCount < 3 Then
            CreateRegVals()
        End If

        strSrcPath = AppRegKey.GetValue("SourcePath")
        strDestPath = AppRegKey.GetValue("DestPath")

        ' On 3 July 2021 with source ...\EvmeDorDB.mdb this gives "\7-3-2021\EvmeDorDB.mdb", with
        ' no zero padding.
        strTimeStamp = "\" & Now.Month & "-" & Now.Day & "-" & Now.Year & _
        "\" & Path.GetFileName(strSrcPath)

        ' The stored dated folder is dropped and today's is put in its place under the same
        ' parent. Example: ...\My Documents\S1-5-2020\NePAD_data.mdb becomes ...\My
        ' Documents\<today>\EvmeDorDB.mdb.
        diDest = New DirectoryInfo(Path.GetDirectoryName(strDestPath))
        strDestPath = diDest.Parent.FullName & strTimeStamp
        ' The field already holds the rebuilt path, so the setter's check decides only whether the
        ' registry is updated.
        DestPath = strDestPath

        ' The stored string, such as "12:00 AM", is converted to a Date implicitly.
        datDelimitedTime = AppRegKey.GetValue("BackupTime")
        datBackupTime = datDelimitedTime

    End Sub

    Private Sub CreateRegVals()

        With AppRegKey
            .SetValue("SourcePath", "C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb")
            .SetValue("DestPath", "C:\Documents and Settings\user\My Documents\S" & _
            Now.Month & "-" & Now.Day & "-" & Now.Year & "\NePAD_data.mdb")
            .SetValue("BackupTime", "12:00 AM")
        End With

    End Sub

End Class

Public Class clsLogging

    Dim txtLog As FileInfo
    Dim strLogFile As String

    Public Sub New(ByVal strDestPath As String)

        CheckLogFile(strDestPath)

    End Sub

    Private Sub CheckLogFile(ByVal strDestPath As String)

        Dim logTextWriter As IO.TextWriter
        Dim strLogFolder As String

        ' The log sits one level above the dated folder, so every day's backups share a single
        ' log.
        strLogFolder = New DirectoryInfo(Path.GetDirectoryName(strDestPath)).Parent.FullName

        If Directory.Exists(strLogFolder) = False Then
            ' When this folder is missing, txtLog stays Nothing and both logging methods do
            ' nothing.
            Exit Sub
        End If

        strLogFile = strLogFolder & "\BackupLog.log"

        If File.Exists(strLogFile) = False Then
            logTextWriter = File.CreateText(strLogFile)
            logTextWriter.WriteLine("BACKUP LOG FOR ACCESS DATAFILE BACKUP UTILITY")
            logTextWriter.WriteLine("CREATED " & Now.ToShortDateString & " AT " & _
            Now.ToShortTimeString)
            logTextWriter.WriteLine("-----------------------------------")
            ' Writing NewLine with WriteLine leaves two blank lines under the header.
            logTextWriter.WriteLine(logTextWriter.NewLine)
            logTextWriter.Close()
            logTextWriter = Nothing
        End If

        txtLog = New FileInfo(strLogFile)

    End Sub

    Public Sub NewLogEntry(ByVal datDateTime As Date, ByVal strEntry As String)

        Dim lgTextAppender As IO.TextWriter

        If txtLog Is Nothing Then Exit Sub

        lgTextAppender = txtLog.AppendText
        ' Produces lines like "7/3/2021 9:05 AM -- Application started.", with the format
        ' depending on the current culture.
        lgTextAppender.WriteLine(datDateTime.ToShortDateString & " " & _
        datDateTime.ToShortTimeString & " -- " & strEntry)

        lgTextAppender.Close()

    End Sub

    Public Sub NewSession()

        Dim lgTextAppender As IO.TextWriter

        If txtLog Is Nothing Then
        Else
            lgTextAppender = txtLog.AppendText
            ' A blank line marks where each session's entries begin.
            lgTextAppender.WriteLine("")

            lgTextAppender.Close()
        End If

    End Sub

End Class

Public Class Startup

    Public Shared Sub Main()

        Dim mainForm As FrmBackup
        Dim Logger As clsLogging

        ' The count includes this process, so a value above one means another copy with that name
        ' is already running.
        If Diagnostics.Process.GetProcessesByName("AccessDatafileBackup").Length > 1 Then
            MessageBox.Show("You already have an instance of this application running.  " & _
            "You cannot open another!", "Backup Already Running!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End If

        mainForm = New FrmBackup
        ' Building clsReg here refreshes the dated destination in the registry before the logger
        ' derives its folder from it.
        Logger = New clsLogging(New clsReg().DestPath)
        Logger.NewSession()
        Logger.NewLogEntry(Now, "Application started.")
        Logger = Nothing
        Application.Run(mainForm)

    End Sub

End Class
