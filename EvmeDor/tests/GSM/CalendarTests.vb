Imports EvmeDor.My

''' <summary>
''' Each test drives the calendar screen of mainWindow through the main menu and then checks both
''' the controls and the shared arrays the screen writes. Those arrays are patternAllocations,
''' selectionAllocations, hourOn, minOn, hourOff and minOff.
''' </summary>
Public Class CalendarTests
    <Fact>
    Public Sub ASavedCalendarFileOpensAgainAsItWasSaved()
        WithMainMenu(Sub(menu)
                         Click(menu, "btnCalendar")
                         Dim main = MyProject.Forms.mainWindow
                         ' A GUID-named .SPD file in the temp folder gives every run its own file,
                         ' so runs never read each other's save.
                         Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".SPD")
                         main.PatternLabelTxt(2).Text = "Lights"
                         ' patternAllocations is indexed as (day - 1, month, years after the
                         ' current one), as Calendar in GsmTests fills it. The value is a pattern
                         ' index, and -1 means no pattern. So this gives pattern 2 to the fourth
                         ' of May in the following year.
                         patternAllocations(3, 5, 1) = 2
                         Dim firstYear = main.YearCbo.Items(0)
                         save(file)
                         ' Label, allocation and first year are all changed after the save, so
                         ' each assertion below can only pass if LoadFile puts the saved value
                         ' back.
                         main.PatternLabelTxt(2).Text = ""
                         patternAllocations(3, 5, 1) = 0
                         main.YearCbo.Items(0) = "1999"
                         ' An empty list means loading the file opened nothing for ClickAnswering
                         ' to answer.
                         Assert.Empty(ClickAnswering(Sub() main.LoadFile(file)))
                         Assert.Equal("Lights", main.PatternLabelTxt(2).Text)
                         Assert.Equal(2S, patternAllocations(3, 5, 1))
                         Assert.Equal(firstYear, main.YearCbo.Items(0))
                     End Sub)
    End Sub

    <Fact>
    Public Sub DoneRefusesAHalfFilledIntervalAndTakesTheMendedPatterns()
        WithMainMenu(Sub(menu)
                         Dim main = DefineLights(menu)
                         ' Row 1 gets an on time but no off time, which is the half-filled
                         ' interval Done must refuse.
                         SetTimes(main, 1, "09", "00", "", "")
                         ' The refusal shows the gaps message, makes PicError1 visible and keeps
                         ' the definition tab (index 0) selected.
                         Assert.StartsWith("There are empty gaps", ClickAnswering(Sub() main.Done.PerformClick()).Single())
                         Assert.True(main.PicError1.Visible)
                         Assert.Equal(0, main.SSTab1.SelectedIndex)
                         ' Emptying the row as well makes the definitions valid, so Done moves on
                         ' to the calendar tab (index 1).
                         SetTimes(main, 1, "", "", "", "")
                         Assert.Empty(ClickAnswering(Sub() main.Done.PerformClick()))
                         Assert.Equal(1, main.SSTab1.SelectedIndex)
                         ' Done copies row 0's times, as DefineLights typed them, into the shared
                         ' hourOn/minOn/hourOff/minOff arrays as two-digit text.
                         Assert.Equal({"08", "00", "10", "00"}, {hourOn(0, 0), minOn(0, 0), hourOff(0, 0), minOff(0, 0)})
                         ' Once valid patterns exist, Save is enabled in the MDI parent.
                         Assert.True(MyProject.Forms.frmMDIParent.SaveToolStripMenuItem.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub AClickedDayTakesThePatternAndClearCalendarIsUndone()
        WithMainMenu(Sub(menu)
                         Dim main = DefineLights(menu)
                         main.Done.PerformClick()
                         ' January's label 11 is the day stored at first index 11, month 1, year
                         ' offset 0 in the allocation arrays.
                         Dim day = main.JanLbl(11)
                         ' A click marks the day in selectionAllocations, and Clear Selection puts
                         ' its entry back to 0.
                         Raise(day, "OnClick")
                         main.ClearSelectionCbt.PerformClick()
                         Assert.Equal(0S, selectionAllocations(11, 1, 0))
                         Raise(day, "OnClick")
                         ' Double-clicking pattern 0 gives it to the selected day, and the day
                         ' takes the colour of legend 0.
                         Raise(main.pattern(0), "OnDoubleClick")
                         Assert.Equal(0S, patternAllocations(11, 1, 0))
                         Assert.Equal(main.Legend(0).BackColor, day.BackColor)
                         main.ClearAllocationCbt.PerformClick()
                         ' Clear Allocation resets the day to -1 and disables itself until there
                         ' is something to clear again.
                         Assert.Equal(-1S, patternAllocations(11, 1, 0))
                         Assert.False(main.ClearAllocationCbt.Enabled)
                         ' Undo in the MDI parent restores the allocation from before the clear
                         ' and enables Clear Allocation again.
                         MyProject.Forms.frmMDIParent.UndoToolStripMenuItem.PerformClick()
                         Assert.Equal(0S, patternAllocations(11, 1, 0))
                         Assert.True(main.ClearAllocationCbt.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub PowerConsumptionCountsTheDaysAndHoursFromTheFirstYearOn()
        WithMainMenu(Sub(menu)
                         Dim main = DefineLights(menu)
                         main.Done.PerformClick()
                         ' January 1st (index 0, month 1) of this year and of the next both get
                         ' pattern 0, which is the 08:00–10:00 Lights pattern.
                         patternAllocations(0, 1, 0) = 0
                         patternAllocations(0, 1, 1) = 0
                         ' btnpower opens FrmCalcKph, and that form is the only window
                         ' ClickAnswering meets.
                         Assert.Equal({"FrmCalcKph"}, ClickAnswering(Sub() main.btnpower.PerformClick()))
                         Dim calc = MyProject.Forms.FrmCalcKph
                         ' The span counts from January 1st of this year to January 1st of the
                         ' next, both ends included. For a year of 365 days that gives 366.
                         Dim days = DateDiff(DateInterval.Day, New Date(Now.Year, 1, 1), New Date(Now.Year + 1, 1, 1)) + 1
                         Assert.Equal("Calendar Calculation for " & days & " days", calc.GrpBoxkph.Text)
                         ' Two allocated days times two hours gives 4 hours, which is 240 minutes.
                         ' Standby is every remaining hour, so 366 days give 366 × 24 − 4 = 8780.
                         Assert.Equal({"2", "240", "4", CStr(days * 24 - 4)}, {calc.lblnOfdays.Text, calc.lblmins.Text, calc.lblcalhr.Text, calc.lblcalsby.Text})
                     End Sub)
    End Sub

    ' The main window is over 8000 bytes, a large object to Mono, whose minor collection skips the last
    ' 512 bytes of one that starts off a card boundary; a new object stored in a field there was lost.
    <Fact>
    Public Sub TheMainWindowKeepsTheNewObjectsItsLastFieldsHoldAcrossACollection()
        ' Thirty windows make it likely that at least one lands where its last fields sit in the
        ' part the collection skipped. The separate panels list keeps every panel alive
        ' independently of the window fields.
        Dim windows As New List(Of mainWindow), panels As New List(Of Panel)
        For i = 1 To 30
            ' GetUninitializedObject builds the window without running its constructor, so no
            ' handle or controls are created. SuppressFinalize then stops a finalizer from running
            ' on that half-built form.
            Dim main = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(mainWindow)), mainWindow)
            GC.SuppressFinalize(main)
            main.pInventory = New Panel()
            windows.Add(main)
            panels.Add(main.pInventory)
        Next
        ' Only a minor (generation 0) collection is forced, because that is the collection the
        ' comment above is about.
        GC.Collect(0)
        ' Each field must still point to the same panel as the list does. If the collector moved a
        ' panel without updating a window's field, the Is comparison fails for that window.
        Assert.Equal(30, Enumerable.Range(0, 30).Count(Function(i) windows(i).pInventory Is panels(i)))
    End Sub

    ' Opens the calendar from the main menu and types pattern 1, Lights, on from 08:00 to 10:00.
    Private Shared Function DefineLights(menu As FrmMenu) As mainWindow
        Click(menu, "btnCalendar")
        Dim main = MyProject.Forms.mainWindow
        main.PatternLabelTxt(0).Text = "Lights"
        SetTimes(main, 0, "08", "00", "10", "00")
        Return main
    End Function

    ''' <summary>
    ''' The times run in order: on hour, on minute, off hour, off minute. They go into the first
    ''' interval of the given row, and empty strings clear it.
    ''' </summary>
    Private Shared Sub SetTimes(main As mainWindow, row As Short, ParamArray times() As String)
        main.HourOn1(row).Text = times(0)
        main.MinOn1(row).Text = times(1)
        main.HourOff1(row).Text = times(2)
        main.MinOff1(row).Text = times(3)
    End Sub

    ' Raises a control's event as the mouse does (OnClick, OnDoubleClick).
    Private Shared Sub Raise(control As Control, method As String)
        ' OnClick and OnDoubleClick are protected members of Control. Reflection calls them with
        ' empty event args, which fires the handlers the form hooked to Click or DoubleClick.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Class
