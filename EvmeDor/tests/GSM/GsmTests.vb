Imports EvmeDor.My

' The GSM jobs against the modem and unit stand-in (stubs/GsmModem), which each test starts on ./COM7 with units
' at two numbers.
Public Class GsmTests
    Implements IDisposable

    ''' <summary>
    ''' These two numbers are passed to the GsmModem program on its command line and typed into the
    ''' test location, so deploys to units 1 and 2 reach them.
    ''' </summary>
    Private Const Unit1 = "0711000001", Unit2 = "0711000002"
    Private ReadOnly standIn As Process
    ''' <summary>
    ''' Collects the GsmModem process's standard output line by line. The handler runs on another
    ''' thread, so every access takes a lock on this builder.
    ''' </summary>
    Private ReadOnly output As New Text.StringBuilder

    Public Sub New()
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GsmModem.exe")
        ' Starts GsmModem.exe under mono with the program path quoted, then port COM7 and both
        ' numbers. The shell is off because standard output cannot be redirected with it on.
        standIn = Process.Start(New ProcessStartInfo("mono", $"""{program}"" COM7 {Unit1} {Unit2}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler standIn.OutputDataReceived, Sub(s, e)
                                                 SyncLock output
                                                     output.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        standIn.BeginOutputReadLine()
        ' No test touches the port until the process has printed that its modem is listening on
        ' COM7.
        PumpUntil(Function() Said.Contains("modem on COM7"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is killed if it is still running, then waited for. This makes sure it has
        ' ended before the next test's instance starts another one on the same port.
        If Not standIn.HasExited Then standIn.Kill()
        standIn.WaitForExit()
    End Sub

    ''' <summary>What the stand-in has printed so far.</summary>
    Private Function Said() As String
        SyncLock output
            Return output.ToString()
        End SyncLock
    End Function

    ''' <summary>Ui.WithMainMenu, failing when the job has not ended within three minutes (some waits on the line have no limit).</summary>
    Private Shared Sub Bounded(test As Action(Of FrmMenu))
        Dim failure As Exception = Nothing
        ' A background thread cannot keep the test process alive if the job hangs. Any exception
        ' is kept and thrown again on the test thread.
        Dim runner As New Threading.Thread(Sub()
                                               Try
                                                   WithMainMenu(test)
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub) With {.IsBackground = True}
        runner.Start()
        ' 180000 ms is the three-minute limit.
        If Not runner.Join(180000) Then Throw New TimeoutException("the job did not end within three minutes")
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>A modem on COM7, saved in Modem Setup.</summary>
    Private Shared Sub SetUpModem()
        Dim setup = MyProject.Forms.frmModemSetup
        setup.Show()
        setup.txtmodName.Text = "Stand-in"
        setup.mskCom.Text = "7"
        ' Saving asks or reports through a message box, which ClickAnswering dismisses.
        ClickAnswering(Sub() setup.BtnSaveModem.PerformClick())
        setup.Close()
    End Sub

    ''' <summary>A location with units at the stand-in's two numbers and a third number, saved in GSM Locations.</summary>
    Private Shared Sub Location(menu As FrmMenu, Optional thirdNumber As String = "")
        Click(menu, "BtnGsmloc")
        Dim main = MyProject.Forms.mainWindow
        main.btnNew.PerformClick()
        main.txtLocName.Text = "Northgate"
        ' Pulsa ids P1–P3 go with Unit1, Unit2 and thirdNumber. With the default empty
        ' thirdNumber, the third number box stays empty.
        Dim ids = {main.txtid1, main.txtid2, main.txtid3}, tels = {main.mskTel1a, main.mskTel2, main.mskTel3}, numbers = {Unit1, Unit2, thirdNumber}
        For i = 0 To 2
            ids(i).Text = "P" & (i + 1)
            tels(i).Text = numbers(i)
        Next
        main.btnSave.PerformClick()
        ' The menu is shown again so that later Click(menu, ...) calls find its buttons.
        menu.Show()
    End Sub

    ''' <summary>Two patterns, given to the ten days from tomorrow: Calendar, Definition, Done.</summary>
    Private Shared Function Calendar(menu As FrmMenu) As mainWindow
        Click(menu, "btnCalendar")
        Dim main = MyProject.Forms.mainWindow
        ' Row 0 gets two intervals, 18:30–23:15 and 05:45–07:00, in the order on hour, on minute,
        ' off hour, off minute for each.
        Dim times = {main.HourOn1(0), main.MinOn1(0), main.HourOff1(0), main.MinOff1(0), main.HourOn2(0), main.MinOn2(0), main.HourOff2(0), main.MinOff2(0)}
        For i = 0 To 7
            times(i).Text = {"18", "30", "23", "15", "05", "45", "07", "00"}(i)
        Next
        main.PatternLabelTxt(0).Text = "Evening"
        main.PatternLabelTxt(1).Text = "Morning"
        Assert.Empty(ClickAnswering(Sub() main.Done.PerformClick()))
        For d = 1 To 10
            Dim day = Today.AddDays(d)
            ' Day d gets pattern d Mod 2, so odd days take pattern 1 and even days take pattern 0.
            ' The index is (day − 1, month, year − this year), so if tomorrow falls in the next
            ' year the year index becomes 1. The last day, ten days ahead, is the calendar end the
            ' tests expect.
            patternAllocations(day.Day - 1, day.Month, day.Year - Today.Year) = d Mod 2
        Next
        Return main
    End Function

    ''' <summary>Ticks the numbers on the GSM deployment page (Calendar's "GSM" button).</summary>
    Private Shared Sub Tick(main As mainWindow, ParamArray boxes() As CheckBox)
        main.BtnModem.PerformClick()
        ' The text in txtfn is the file name that deploys report back and the log records.
        main.txtfn.Text = "WINTER"
        For Each box In boxes
            box.Checked = True
        Next
    End Sub

    ''' <summary>Type and number of each row the GSM Log shows.</summary>
    Private Shared Function LogRows() As List(Of String)
        Dim log = MyProject.Forms.FrmLog
        log.Show()
        ' The grid's blank new row is skipped. Cell 1 holds the log type and cell 5 the number.
        Return log.DataGridLog.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value & " " & r.Cells(5).Value)).ToList()
    End Function

    ''' <summary>The modem, the location and the calendar, deployed to the ticked units; returns the main window.</summary>
    Private Shared Function Deployed(menu As FrmMenu, ParamArray units() As Integer) As mainWindow
        SetUpModem()
        Location(menu)
        Dim main = Calendar(menu)
        ' Unit numbers are 1-based and pick ChkFoneN1 or ChkFoneN2.
        Tick(main, units.Select(Function(u) {main.ChkFoneN1, main.ChkFoneN2}(u - 1)).ToArray())
        ' With more than one unit ticked, the TimeOut dialog opens between units. A single unit
        ' opens nothing.
        Assert.Equal(If(units.Length > 1, {"TimeOut"}, {}), ClickAnswering(Sub() main.BtnMdeploy.PerformClick()))
        Return main
    End Function

    ''' <summary>
    ''' Runs click while a timer gives each modal window that is open to answer until answer returns True (it has
    ''' dealt with the window); returns what opened: a form's type name, or a message box's text.
    ''' </summary>
    Private Shared Function Answering(click As Action, answer As Func(Of Form, String, Boolean)) As List(Of String)
        Dim seen As New List(Of String), done As New List(Of Form)
        ' A forms timer ticks on this thread while the modal loops that click starts keep pumping
        ' messages. That lets the handler reach dialogs which block click until they close.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Modal AndAlso Not done.Contains(x)).ToList()
                                       ' A form with a private msgbox_text field is taken as a
                                       ' message box and named by its text. Any other form is
                                       ' named by its type.
                                       Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       Dim name = If(text Is Nothing, f.GetType().Name, CStr(text.GetValue(f)))
                                       ' seen keeps each name once, in the order first met.
                                       If Not seen.Contains(name) Then seen.Add(name)
                                       done.Add(f)
                                       ' done stops a form from being answered on every tick. If
                                       ' answer returns False, the form is removed from done so it
                                       ' is offered again on the next tick.
                                       If Not answer(f, name) Then done.Remove(f)
                                   Next
                               End Sub
        timer.Start()
        click()
        ' The timer is disposed only after click returns, which is when every modal window it
        ' opened has closed.
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Clicks the message box's button with this caption.</summary>
    Private Shared Function Press(box As Form, caption As String) As Boolean
        ' Captions are compared with the & accelerator marks removed. First throws if the box has
        ' no such button.
        box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
        Return True
    End Function

    <Fact>
    Public Sub FindModemListsTheStandInAndSaveMakesItThePort()
        Bounded(Sub(menu)
                    Dim setup = MyProject.Forms.frmModemSetup
                    setup.Show()
                    ' The search's worker reports back through the thread's context; Mono's posts to the first
                    ' thread that made one, here an earlier test's, so this one posts to the form's own thread.
                    Threading.SynchronizationContext.SetSynchronizationContext(New FormsContext(setup))
                    Assert.Equal({"Modem search completed successfully"}, ClickAnswering(Sub()
                                                                                              setup.BtnFindModem.PerformClick()
                                                                                              ' Pumps until the search reports -1 available ports
                                                                                              ' and the status label reads Ready, with 30 passed
                                                                                              ' as PumpUntil's limit.
                                                                                              PumpUntil(Function() NoOfAvailablePorts = -1 AndAlso setup.lbstatus.Text = "Ready", 30)
                                                                                          End Sub))
                    ' Each list line is the port number, padded, followed by the modem's identity
                    ' as the GsmModem process reports it.
                    Assert.Equal("  7    GSM Modem Stand-in ; Rev 1.0", setup.LstboxCom.Items(0))
                    setup.LstboxCom.SelectedIndex = 0
                    Assert.Equal({"GSM Modem Stand-in ; Rev 1.0 has been Added"}, ClickAnswering(Sub() setup.BtnSaveModem.PerformClick()))
                    ' Saving with the found modem selected sets the global CommPortNo, and the MDI
                    ' parent shows it.
                    Assert.Equal("COM7", CommPortNo)
                    Assert.Equal("COM7", MyProject.Forms.frmMDIParent.lblcom.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DeployGoesToEachTickedUnitInTurnAndIsLogged()
        Bounded(Sub(menu)
                    Dim main = Deployed(menu, 1, 2)
                    ' Expiry is the last calendar day, ten days ahead, in dd/MM/yy.
                    Dim last = Today.AddDays(10).ToString("dd/MM/yy")
                    Assert.Equal({"PS000001", last, "WINTER", "PS000002", last, "WINTER"}, {main.lblser1.Text, main.lblexp1.Text, main.lblfn1.Text, main.lblser2.Text, main.lblexp2.Text, main.lblfn2.Text})
                    Assert.Equal(Drawing.Color.Red, main.lblexp1.ForeColor) ' fewer than 15 days left
                    Assert.Equal({"Deployment " & Unit1, "Deployment " & Unit2}, LogRows())
                    ' Each unit's upload is printed once, so two units give two matches. The date
                    ' uses dd/MM/yyyy there.
                    Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Said(), "upload ended, 2 patterns, 10 calendar days up to " & Today.AddDays(10).ToString("dd/MM/yyyy")).Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub StopInTheTimeOutEndsTheDeployBeforeTheSecondUnit()
        Bounded(Sub(menu)
                    SetUpModem()
                    Location(menu)
                    Dim main = Calendar(menu)
                    Tick(main, main.ChkFoneN1, main.ChkFoneN2)
                    ' Stop is pressed in the TimeOut that follows the first unit. The second unit
                    ' is then never dialled: the log has only Unit1, and no ATDT to Unit2 appears
                    ' in the output.
                    Assert.Equal({"TimeOut"}, Answering(Sub() main.BtnMdeploy.PerformClick(), Function(f, name) Press(f, "Stop")))
                    Assert.Equal({"Deployment " & Unit1}, LogRows())
                    Assert.DoesNotContain("ATDT" & Unit2, Said())
                End Sub)
    End Sub

    <Fact>
    Public Sub TimerOnSendsTheMinutesToTheUnit()
        Bounded(Sub(menu)
                    SetUpModem()
                    Location(menu)
                    Click(menu, "BtngsmInt")
                    Dim main = MyProject.Forms.mainWindow
                    main.ChkFoneN1.Checked = True
                    main.CboTime.SelectedItem = "30"
                    Assert.Empty(ClickAnswering(Sub() main.BtnTimer.PerformClick()))
                    ' The minutes picked in CboTime go to the unit as ON followed by the number.
                    Assert.Contains("unit PS000001: ON30", Said())
                    Assert.Equal("Complete", main.lblStatus1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub InterrogateShowsTheUnitsStateAndUpdateSetsItsClock()
        Bounded(Sub(menu)
                    Dim deployStarted = Now.ToString("HH:mm dd/MM/yy")
                    Dim main = Deployed(menu, 1)
                    Dim deployedAt = Now.ToString("HH:mm dd/MM/yy")
                    menu.Show()
                    Click(menu, "BtngsmInt")
                    Dim shown As String() = Nothing
                    Dim opened = Answering(Sub() main.btnIntero1.PerformClick(),
                                           Function(f, name)
                                               Dim inter = TryCast(f, InterDialog), time = TryCast(f, TimeDialog)
                                               If inter IsNot Nothing Then
                                                   ' Returning False leaves the dialog to be offered
                                                   ' again on the next tick, until its fields are
                                                   ' filled and no update is running.
                                                   If inter.lblexpiry.Text = "" Or inter.Tag = "updating" Then Return False ' still talking to the unit
                                                   If inter.Tag Is Nothing Then
                                                       shown = {inter.lblFV.Text.Trim(), inter.lblSN.Text.Trim(), inter.lblAF.Text, inter.lblAFtime.Text & " " & inter.lblAFdate.Text,
                                                                inter.lblGCtime.Text & " " & inter.lblGCdate.Text, inter.lblNStime.Text & " " & inter.lblNSdate.Text, inter.lblendcal.Text}
                                                       ' The update is queued with BeginInvoke so it runs
                                                       ' after this tick handler returns. Its TimeDialog
                                                       ' can then be answered by later ticks. The Tag moves
                                                       ' through Nothing, then updating, then updated, so
                                                       ' the fields are read only once and the dialog is
                                                       ' closed once the update is done.
                                                       inter.Tag = "updating" ' Update, after this tick: its dialogs need the timer
                                                       inter.BeginInvoke(Sub()
                                                                             inter.BtnSdatetime.PerformClick()
                                                                             inter.Tag = "updated"
                                                                         End Sub)
                                                            Return False
                                                        End If
                                                    ElseIf time IsNot Nothing Then
                                                        ' The first tick that sees the time dialog only tags
                                                        ' it, which gives it a tick to finish opening before
                                                        ' its pickers are set.
                                                        If time.Tag Is Nothing Then time.Tag = "shown" : Return False ' let it finish opening
                                                        ' VB date literals put the month first. The unit
                                                        ' output checked below therefore shows the day
                                                        ' first, in dd/MM/yyyy.
                                                        time.dtpDate.Value = #1/2/2027#
                                                        time.dtpTime.Value = #1/2/2027 9:15:00 AM#
                                                        time.OK_Button.PerformClick()
                                                        Return True
                                                    End If
                                                    f.Close()
                                                    Return True
                                                End Function)
                         Assert.Equal({"InterDialog", "TimeDialog"}, opened)
                         If shown(3) = deployStarted Then deployedAt = deployStarted ' the minute turned during the deploy
                         ' The values are, in order: firmware, serial, file name, the two deploy
                         ' times (the same minute), the next switch at 05:45 tomorrow, and the
                         ' calendar end.
                         Assert.Equal({"PULSA 2.10", "PS000001", "WINTER", deployedAt, deployedAt, "05:45 " & Today.AddDays(1).ToString("dd/MM/yy"), Today.AddDays(10).ToString("dd/MM/yy")}, shown)
                         Assert.Contains("unit PS000001: clock set to 02/01/2027 09:15", Said())
                         ' Distinct is used because the log can hold the same type and number more
                         ' than once.
                         Assert.Equal({"Deployment " & Unit1, "Interrogation " & Unit1, "Time Update " & Unit1}, LogRows().Distinct())
                End Sub)
    End Sub

    <Fact>
    Public Sub DownloadBringsBackThePatternsAndCalendarDeployed()
        Bounded(Sub(menu)
                    Dim main = Deployed(menu, 1)
                    ' Reads rows 0–4 of the first interval's on time and the second interval's off
                    ' time as one string, so it can be compared before and after the download.
                    Dim times = Function() String.Join(" ", Enumerable.Range(0, 5).Select(Function(i) main.HourOn1(i).Text & main.MinOn1(i).Text & main.HourOff2(i).Text & main.MinOff2(i).Text))
                    Dim patterns = times()
                    ' The clone keeps the deploy-time allocations, so the download's rewrite of
                    ' patternAllocations is compared against them and not against itself.
                    Dim calendar = CType(patternAllocations.Clone(), Short(,,))
                    menu.Show()
                    Click(menu, "BtngsmInt")
                    Dim opened = Answering(Sub() main.btnDwload1.PerformClick(),
                                           Function(f, name) Press(f, If(name.StartsWith("This action"), "No", If(name.StartsWith("Download complete"), "Yes", "OK"))))
                    Assert.Equal(3, opened.Count)
                    Assert.Equal("Switching Pattern and Calendar populated", opened(2))
                    Assert.Equal(patterns, times())
                    Assert.Equal(calendar, patternAllocations)
                    Assert.Equal({"Deployment " & Unit1, "Download " & Unit1}, LogRows())
                End Sub)
    End Sub

    <Fact>
    Public Sub MistakesGiveTheCodesMessageAndTheProgramCarriesOn()
        Bounded(Sub(menu)
                    Location(menu, "0799999999")
                    ' Before any modem is set up, the GSM interrogation button is refused with the
                    ' Modem Setup message.
                    Assert.Equal({"A Modem has not been selected. Please click Modem Setup to select one."}, ClickAnswering(Sub() Click(menu, "BtngsmInt")))
                    SetUpModem()
                    Dim main = Calendar(menu)
                    Tick(main, main.ChkFoneN1)
                    main.ChkFoneN1.Checked = False
                    ' Unticking the only ticked number disables Deploy.
                    Assert.False(main.BtnMdeploy.Enabled) ' no number ticked: no deploy
                    main.ChkFoneN3.Checked = True
                    ' The third number, 0799999999, is not one the GsmModem process answers.
                    ' Deploy reports no response and marks unit 3's status as failed.
                    Assert.Equal({"There was no response from the Pulsa. " & vbCrLf & "Please check if you have entered the correct data number and try again."},
                                 ClickAnswering(Sub() main.BtnMdeploy.PerformClick()))
                    Assert.Equal("Connection Failed !", main.lblStatus3.Text)
                    main.ChkFoneN1.Checked = True
                    Assert.Empty(ClickAnswering(Sub() main.BtnMdeploy.PerformClick()))
                    ' The failed call leaves no log row. Only the successful deployment to Unit1
                    ' is recorded.
                    Assert.Equal({"Deployment " & Unit1}, LogRows())
                End Sub)
    End Sub

    ''' <summary>
    ''' Post hands each callback to the form's thread with BeginInvoke, so the search's progress
    ''' reports run on the thread that owns the form's controls. Send is left to the base class.
    ''' </summary>
    Private Class FormsContext
        Inherits Threading.SynchronizationContext
        Private ReadOnly form As Form

        Public Sub New(form As Form)
            Me.form = form
        End Sub

        Public Overrides Sub Post(d As Threading.SendOrPostCallback, state As Object)
            form.BeginInvoke(d, state)
        End Sub
    End Class
End Class
