Imports EvmeDor.My

' The AlmeZo jobs over a direct serial link (MSComm), against the stand-in's AlmeZo on ./COM3 (GsmModem.exe COM3 direct).
Public Class AlmeZoTests
    Implements IDisposable

    ''' <summary>
    ''' The GsmModem.exe process for this test, started with the arguments "COM3 direct"; Dispose
    ''' kills it unless a test has already stopped it through Stopped.
    ''' </summary>
    Private ReadOnly unit As Process
    ''' <summary>
    ''' Everything the process prints. The read starts at launch so the pipe is drained while it
    ''' runs, and it completes only when the output ends, so Stopped reads Result only after the
    ''' kill.
    ''' </summary>
    Private ReadOnly said As Task(Of String)

    Public Sub New()
        ' Removes any COM3 file left in the working folder by an earlier run, so the wait below
        ' can only be satisfied by the file this process creates.
        File.Delete("COM3")
        ' The test output folder's exe is run under mono. UseShellExecute must be False for
        ' RedirectStandardOutput to be allowed, and the quotes keep a path with spaces as one
        ' argument.
        unit = Process.Start(New ProcessStartInfo("mono", $"""{Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GsmModem.exe")}"" COM3 direct") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        said = unit.StandardOutput.ReadToEndAsync()
        PumpUntil(Function() File.Exists("COM3"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' WaitForExit ensures the process is gone before COM3 is deleted.
        If Not unit.HasExited Then unit.Kill()
        unit.WaitForExit()
        File.Delete("COM3")
    End Sub

    ''' <summary>Stops the stand-in; what it printed.</summary>
    Private Function Stopped() As String
        ' Killing the process ends its output, which lets said finish. After this the device no
        ' longer answers, so a test calls this only once, as its last use of the link.
        unit.Kill()
        unit.WaitForExit()
        Return said.Result
    End Function

    ''' <summary>Calendar, pattern 1 from 08:00 to 17:30 on 1 January, Done, then the AlmeZo tab.</summary>
    Private Shared Function AlmeZoTab(menu As FrmMenu) As mainWindow
        Click(menu, "btnCalendar")
        Dim main = MyProject.Forms.mainWindow
        main.PatternLabelTxt(0).Text = "Lights"
        main.HourOn1(0).Text = "08" : main.MinOn1(0).Text = "00" : main.HourOff1(0).Text = "17" : main.MinOff1(0).Text = "30"
        main.Done.PerformClick()
        patternAllocations(0, 1, 0) = 0
        main.GotoDeployCBT.PerformClick()
        main.TimeoutTxt.Text = "2"
        Return main
    End Function

    ''' <summary>Answers the next start time asked (TimeDialog) with at, and OK.</summary>
    Private Shared Sub StartAt(at As Date)
        Dim dialog = MyProject.Forms.TimeDialog
        ' Declared first, as Nothing, so the lambda can name itself in RemoveHandler.
        Dim answer As EventHandler = Nothing
        answer = Sub()
                     ' VisibleChanged also fires when the dialog hides, so only a showing is
                     ' answered. The handler removes itself, so each StartAt answers exactly one
                     ' request.
                     If Not dialog.Visible Then Return
                     RemoveHandler dialog.VisibleChanged, answer
                     ' The date picker takes only the date and the time picker the full value;
                     ' together they give the requested start.
                     dialog.dtpDate.Value = at.Date
                     dialog.dtpTime.Value = at
                     dialog.OK_Button.PerformClick()
                 End Sub
        AddHandler dialog.VisibleChanged, answer
    End Sub

    <Fact>
    Public Sub ScanFindsTheUnitOnTheFirstPortThatAnswersOrOnlyOnTheTypedPort()
        WithMainMenu(Sub(menu)
                         Dim main = AlmeZoTab(menu)
                         Assert.Equal({"wait2"}, ClickAnswering(Sub() main.ScanCBT.PerformClick()))
                         Assert.Equal("3", main.Label12.Text)
                         ' The first scan finds the unit on port 3 with no typed port; Label12
                         ' shows that port.
                         Assert.True(main.TestConn.Checked And main.FilenameTxt.Enabled)
                         Assert.All(Enumerable.Range(0, 16), Sub(i) Assert.Equal("Empty", main.TimeLbl(i).Text))
                         Assert.Equal("1", main.FileSlotTxt.Text)
                         ' Check1 with Text1 "2" limits the next scan to port 2, where nothing
                         ' answers, so that scan fails and unchecks TestConn. Only the first scan
                         ' reaches the unit, hence one "AlmeZo: RF" in its output.
                         main.Check1.Checked = True
                         main.Text1.Text = "2"
                         Assert.Equal({"Could not connect to the AlmeZo device." & vbNewLine & "Make sure device is switch on and connected to serial port/usb port " & vbNewLine & "before trying again."},
                                      ClickAnswering(Sub() main.ScanCBT.PerformClick()).Except({"wait2"}))
                         Assert.False(main.TestConn.Checked)
                         Assert.Equal(1, Text.RegularExpressions.Regex.Matches(Stopped(), "AlmeZo: RF").Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub DeployedCalendarsStandInTheSlotsGivenAndRefreshReadsThemFromTheUnit()
        WithMainMenu(Sub(menu)
                         Dim main = AlmeZoTab(menu)
                         Assert.Equal({"wait2"}, ClickAnswering(Sub() main.ScanCBT.PerformClick()))
                         ' The first file keeps slot 1 from the scan, and the second is sent to
                         ' slot 5. After the refresh, slot 1 shows in TimeLbl(0), slot 5 in
                         ' TimeLbl(4), and slot 2 is "Empty". FileSlotTxt, which was 1 when all 16
                         ' slots were empty, becomes 2.
                         For Each file In {("CalendarA", "", #12/25/2026 07:05#), ("CalB", "5", #01/01/2027 18:30#)}
                             main.FilenameTxt.Text = file.Item1
                             If file.Item2 <> "" Then main.FileSlotTxt.Text = file.Item2
                             StartAt(file.Item3)
                             Assert.Contains("Data transfer completed successfully", ClickAnswering(Sub() main.DeployCbt.PerformClick()))
                         Next
                         Assert.Equal({"wait2"}, ClickAnswering(Sub() main.Command3.PerformClick()))
                         Assert.Equal({" 2 5/ 1 2/ 2 6  0 7: 0 5", "Empty", " 0 1/ 0 1/ 2 7  1 8: 3 0"}, {main.TimeLbl(0).Text, main.TimeLbl(1).Text, main.TimeLbl(4).Text})
                         Assert.Equal({"CalendarA", "CalB"}, {main.FileLbl(0).Text.Trim(), main.FileLbl(4).Text.Trim()})
                         Assert.Equal("2", main.FileSlotTxt.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheTabsButtonsGoBackToTheCalendarToTheMainMenuAndToHelp()
        WithMainMenu(Sub(menu)
                         Dim main = AlmeZoTab(menu)
                         Assert.Equal({"Instruction"}, ClickAnswering(Sub() main.Help3.PerformClick()))
                         main.DeployBackCbt.PerformClick()
                         ' Back from the AlmeZo tab returns to tab index 1, the calendar.
                         Assert.Equal(1, main.SSTab1.SelectedIndex)
                         main.GotoDeployCBT.PerformClick()
                         main.BtnMainSim.PerformClick()
                         Assert.True(menu.Visible And Not main.Visible)
                     End Sub)
    End Sub

    ' A record is sent again until its checksum comes back, so a wrong one would go on for ever: hence the timeout.
    <Fact(Timeout:=120000)>
    Public Async Function FirmwareUpgradeSendsEveryS1AndS9RecordUntilTheUnitReturnsItsChecksum() As Task
        ' The four records the unit is expected to report, in file order.
        Dim records = {"S1131000101112131415161718191A1B1C1D1E1F64", "S10C10100A0DFF003F4154424C5B", "S10810198099FE131193", "S9031000EC"}
        Dim s19 = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".S19")
        ' The file also holds a header line before the records and a count line between them. The
        ' unit's log names only the four entries in records.
        File.WriteAllLines(s19, {"S008000066772D68394C", records(0), records(1), records(2), "S5030003F9", records(3)})
        ' An xUnit Timeout takes effect only on async tests, hence the Async Function with the
        ' form work run inside Task.Run.
        Await Task.Run(Sub() WithMainMenu(Sub(menu)
                         MyProject.Forms.frmMDIParent.UpgradeFirmwareToolStripMenuItem.PerformClick()
                         Dim fw = MyProject.Forms.Firmware
                         fw.dlgOpen.FileName = s19
                         ClickAnswering(Sub() fw.BrowseBtn.PerformClick())
                         Assert.Equal(s19, fw.FilenameLbl.Text)
                         ' Deploying before Command1 has connected only prompts for a connection.
                         ' Command1 shows no message, and the second deploy succeeds.
                         Assert.Equal({"Please connect to the AlmeZo device before deploying firmware data"}, ClickAnswering(Sub() fw.DeployBtn.PerformClick()))
                         Assert.Empty(ClickAnswering(Sub() fw.Command1.PerformClick()))
                         Assert.Equal({"Firmware deployment successful"}, ClickAnswering(Sub() fw.DeployBtn.PerformClick()))
                         Assert.Contains("AlmeZo: firmware of 4 records: " & String.Join(" ", records), Stopped())
                         ' The firmware log is written to the working folder, and its last line
                         ' reports success.
                         Assert.EndsWith("Firmware deploy completed successfully", File.ReadAllText("firmware.log").Trim())
                     End Sub))
    End Function
End Class
