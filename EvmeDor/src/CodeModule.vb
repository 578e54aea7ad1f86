Option Strict Off
Option Explicit On

Imports System
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports System.IO.Ports

Partial Module CodeModule

    ''' <summary>
    ''' Keeps the program's shared state and the month-grid logic behind mainWindow's day labels:
    ''' allocation arrays indexed by day-1, month and YearCbo index, weekday column offsets, and the
    ''' swp.dat user file. A drag selection runs in order: the caller sets startX to endY in twips,
    ''' selectElements orders them and passes each day label to testIntersectsSelection, which uses
    ''' testCoordinates and hands each hit to selectThisLabel. initialisePositions must run before
    ''' getStartingPosition reads startingPoints. SATURDAY to FRIDAY number a week starting on
    ''' Saturday, 0 to 6, and index startingPoints.
    ''' </summary>
    Public Const SATURDAY As Short = 0
    Public Const SUNDAY As Short = 1
    Public Const MONDAY As Short = 2
    Public Const TUESDAY As Short = 3
    Public Const WEDNESDAY As Short = 4
    Public Const THURSDAY As Short = 5
    Public Const FRIDAY As Short = 6
    ''' <summary>
    ''' Gap in twips between neighbouring weekday columns in startingPoints.
    ''' </summary>
    Public Const dateWidth As Short = 280

    Public Disconnetime As Boolean
    Public startTime As Date
    Public thecurrencymanager As CurrencyManager
    Public users() As String
    Public pwds() As String
    Public userscopy(0) As String
    Public pwdscopy() As String
    Public ispasswordneeded As Boolean
    Public winTitle As String
    Public creatxmlfile As Cls_BugRecorder
    Public calendates() As String
    Public ayindex As Integer
    Public iconter As Integer
    Public Const ALLOCATION_FRM As Short = 0
    Public Const DEFINITION_FRM As Short = 1
    Public Const UPLOAD_FRM As Short = 2
    Public Const MENU_FRM As Short = 3
    Public filehandle As Short
    Public Const yearsshown As Short = 4
    Public telno As String
    Public YesChanges As Boolean
    Public NoResponseFromDevice As Boolean
    Public NoResponseFromModem As Boolean
    Public testmode As Boolean
    Public PasswordRequired As Boolean
    Public adminUsr As Boolean
    Public CurrentTab As Short
    Public fileResults As String
    Public fh As Short
    Public second_tenth As Double
    Public clicktime As Date
    Public CommPortNo As String
    Public counter As Integer
    ''' <summary>
    ''' Set True by the TimeOut dialog's Stop button and False each time that dialog is shown.
    ''' </summary>
    Public TimeoutStop As Boolean
    Public foundinSearch As Boolean
    Public TelNoCom As String
    Public WhichTelno As Short
    Public foundport As Integer
    ''' <summary>
    ''' Filled by ModemSetup.Available_SerialPorts with sorted, distinct COM numbers;
    ''' NoOfAvailablePorts starts at UBound(portlist) and counts down to -1 as ports are reported.
    ''' </summary>
    Public portlist() As Integer
    Public NoOfAvailablePorts As Integer
    Public ModemNameATI3 As String
    Public ModemNameATI4 As String
    Public whatis As String
    Public hourOn(4, 7) As String
    Public hourOff(4, 7) As String
    Public minOn(4, 7) As String
    Public minOff(4, 7) As String

    ''' <summary>
    ''' Points at EvmeDorDB.mdb in the application's folder, whatever the working directory;
    ''' FrmCalcKph reads the Device table through it.
    ''' </summary>
    Public connection_String As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source =" & My.Application.Info.DirectoryPath & "\EvmeDorDB.mdb;"
    Public OpenCOmmPort As New SerialPort
    Public FoundModem As Boolean = False
    Public all_Years(3) As String
    Public selected_Year(3) As String
    Public IsModemFound As Boolean = False
    Public Stop_Modem_Search As Boolean = False



    ''' <summary>
    ''' Reads ./swp.dat in the layout savePasswords writes: a flag, a count n, then n user/password
    ''' pairs into users(1..n) and pwds(1..n), leaving index 0 Nothing. Example: Chr(2), 2, a, x, b,
    ''' y gives users {Nothing, a, b}, pwds {Nothing, x, y} and PasswordRequired False; any other
    ''' flag gives True.
    ''' </summary>
    Public Sub loadPasswords()

        On Error GoTo errhandler

        Dim i As Short
        Dim syscode, tb As String

        syscode = ""
        filehandle = FreeFile()
        FileOpen(filehandle, "./swp.dat", OpenMode.Input)
        Input(filehandle, syscode)
        Input(filehandle, i)
        ReDim users(i)
        ReDim pwds(i)
        For v As Short = 1 To i
            Input(filehandle, users(v))
            Input(filehandle, pwds(v))
        Next
        FileClose(filehandle)

        If syscode = Chr(2) Then
            PasswordRequired = False
        Else
            PasswordRequired = True
        End If

        Exit Sub

' Error 52 is passed over; any other error, such as a missing file, closes the handle and moves
' filehandle on. Either way PasswordRequired keeps its earlier value and users/pwds keep what was
' read before the failure.
errhandler:
        If Err.Number = 52 Then

        Else
            FileClose(filehandle)
            filehandle = filehandle + 1
        End If

    End Sub

    ''' <summary>
    ''' Writes Chr(1) when PasswordRequired, else Chr(2), then UBound(users) as the count, then the
    ''' pairs from index 1, so index 0 is never saved. pwds must be at least as long as users; a
    ''' shorter pwds or an undimensioned users ends in the error box below.
    ''' </summary>
    Public Sub savePasswords()

        On Error GoTo errhandler

        Dim x As Short, tb As String, ubds As Short

        ubds = UBound(users)
        filehandle = FreeFile()
        FileOpen(filehandle, "./swp.dat", OpenMode.Output)
        If PasswordRequired = True Then
            PrintLine(filehandle, Chr(1))
        Else
            PrintLine(filehandle, Chr(2))
        End If
        PrintLine(filehandle, ubds)

        For x = 1 To ubds
            PrintLine(filehandle, users(x))
            PrintLine(filehandle, pwds(x))
        Next
        FileClose(filehandle)
        Exit Sub

' The file may hold only the lines written before the failure.
errhandler:
        MsgBox("Error saving passwords file: " & Err.Number & " " & ErrorToString())
        FileClose(filehandle)
        filehandle = filehandle + 1

    End Sub

    ''Initialise the pattern allocations array
    Public patternAllocations(30, 12, 4) As Short
    ''' <summary>
    ''' Same layout as patternAllocations: day-1 (0 to 30), month 1 to 12 with index 0 unused,
    ''' YearCbo index 0 to 4; selectThisLabel sets cells to 1.
    ''' </summary>
    Public selectionAllocations(30, 12, 4) As Short
    Public SendDateTime As Boolean = False
    Public undoAllocations(30, 12, 4) As Short

    ''' <summary>
    ''' copyAllocationToBackup runs before the reset, so it still sees the old allocations; then
    ''' every cell for months 1 to 12 becomes -1, while month index 0 keeps its value.
    ''' </summary>
    Public Sub initialiseArrays()

        Dim d As Short, m As Short, y As Short

        copyAllocationToBackup()
        For d = 0 To 30
            For m = 1 To 12
                For y = 0 To 4
                    patternAllocations(d, m, y) = -1
                Next
            Next
        Next

    End Sub

    'Initialise variables used in software
    Public daycountDay(733) As Short
    Public daycountMonth(733) As Short
    ''' <summary>
    ''' Gives each day label the OLE system colour &amp;H8000000B: 31 labels for 31-day months, 30
    ''' for April, June, September and November, 28 for February, plus FebLbl(28) in leap years.
    ''' Tags are left as they are.
    ''' </summary>
    Public Sub initialiseColours()

        Dim i As Short

        For i = 0 To 30
            With mainWindow
                .JanLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .MarLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .MayLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .JulLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .AugLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .OctLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .DecLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
            End With
        Next

        For i = 0 To 29
            With mainWindow
                .AprLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .JunLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .SepLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
                .NovLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
            End With
        Next

        For i = 0 To 27
            With mainWindow
                .FebLbl(i).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
            End With
        Next

        ' Val reads the year text: 2024 Mod 4 = 0 adds the 29th, 2023 gives 3 and leaves it out.
        ' Text Val cannot read gives 0, which also counts.
        If Val(Compatibility.VB6.GetItemString(mainWindow.YearCbo, mainWindow.YearCbo.SelectedIndex)) Mod 4 = 0 Then
            mainWindow.FebLbl(28).BackColor = Drawing.ColorTranslator.FromOle(&H8000000B)
        End If

    End Sub


    Public startingPoints(6) As Short
    ''' <summary>
    ''' Saturday 720, Sunday 1000, Monday 1280 and so on in steps of 280 to Friday 2400.
    ''' </summary>
    Public Sub initialisePositions()

        Dim i As Short

        startingPoints(0) = 720
        For i = 1 To 6
            startingPoints(i) = startingPoints(i - 1) + dateWidth
        Next

    End Sub

    ''' <summary>
    ''' Parses a date such as "01 March 2024", takes its full weekday name and returns that column's
    ''' offset: 1 March 2024 is a Friday, giving 2400. The cases are English names, so under a
    ''' culture with other day names the result is 0; text CDate cannot parse is logged through
    ''' Recordbug and also gives 0.
    ''' </summary>
    Public Function getStartingPosition(ByRef mth As String, ByRef yr As String) As Short

        Dim thedate As Date
        Dim thedatestr As String

        Try

            thedate = CDate("01" & " " & mth & " " & yr)
            thedatestr = UCase(Compatibility.VB6.Format(thedate, "DDDD"))

            Select Case thedatestr
                Case "SATURDAY"
                    getStartingPosition = startingPoints(SATURDAY)
                Case "SUNDAY"
                    getStartingPosition = startingPoints(SUNDAY)
                Case "MONDAY"
                    getStartingPosition = startingPoints(MONDAY)
                Case "TUESDAY"
                    getStartingPosition = startingPoints(TUESDAY)
                Case "WEDNESDAY"
                    getStartingPosition = startingPoints(WEDNESDAY)
                Case "THURSDAY"
                    getStartingPosition = startingPoints(THURSDAY)
                Case "FRIDAY"
                    getStartingPosition = startingPoints(FRIDAY)
            End Select

        Catch ex As Exception
            Recordbug("Get starting Position", ex.Message)
        End Try

    End Function

    Public startX, startY, endX, endY As Short
    Public isDrag, arrowKeyPressed As Boolean
    ''' <summary>
    ''' Swaps the globals themselves, so startX &lt;= endX and startY &lt;= endY stay true for later
    ''' readers; then tests labels in the ranges initialiseColours uses, index 0 of every month
    ''' first.
    ''' </summary>
    Public Sub selectElements()

        Dim holder As Short
        Dim i As Short

        If endX < startX Then
            holder = endX
            endX = startX
            startX = holder
        End If

        If endY < startY Then
            holder = endY
            endY = startY
            startY = holder
        End If

        For i = 0 To 30
            With mainWindow
                testIntersectsSelection(.JanLbl(i))
                testIntersectsSelection(.MarLbl(i))
                testIntersectsSelection(.MayLbl(i))
                testIntersectsSelection(.JulLbl(i))
                testIntersectsSelection(.AugLbl(i))
                testIntersectsSelection(.OctLbl(i))
                testIntersectsSelection(.DecLbl(i))
            End With
        Next

        For i = 0 To 29
            With mainWindow
                testIntersectsSelection(.AprLbl(i))
                testIntersectsSelection(.JunLbl(i))
                testIntersectsSelection(.SepLbl(i))
                testIntersectsSelection(.NovLbl(i))
            End With
        Next

        For i = 0 To 27
            With mainWindow
                testIntersectsSelection(.FebLbl(i))
            End With
        Next

        If Val(Compatibility.VB6.GetItemString(mainWindow.YearCbo, mainWindow.YearCbo.SelectedIndex)) Mod 4 = 0 Then
            testIntersectsSelection(mainWindow.FebLbl(28))
        End If

    End Sub

    ''' <summary>
    ''' ctlLeftX/ctlLeftY are the label's left and top, ctlRigthX/ctlRightY its right and bottom,
    ''' converted to twips (15 per pixel at 96 DPI). A hit is any label corner strictly inside the
    ''' rectangle, the rectangle's top-left inside the label, its top edge crossing the label's left
    ''' edge, or its left edge crossing the label's top edge.
    ''' </summary>
    Public Sub testIntersectsSelection(ByRef ctl As Label)

        Dim ctlRigthX, ctlRightY As Short
        Dim ctlLeftX, ctlLeftY As Short
        Dim Ctltest As Boolean

        ctlLeftX = Compatibility.VB6.PixelsToTwipsX(ctl.Left)
        ctlLeftY = Compatibility.VB6.PixelsToTwipsY(ctl.Top)

        ctlRigthX = Compatibility.VB6.PixelsToTwipsX(ctl.Left) + Compatibility.VB6.PixelsToTwipsX(ctl.Width)
        ctlRightY = Compatibility.VB6.PixelsToTwipsY(ctl.Top) + Compatibility.VB6.PixelsToTwipsY(ctl.Height)

        If testCoordinates(ctlLeftX, ctlLeftY) = True Then
            Ctltest = True
        ElseIf testCoordinates(ctlRigthX, ctlLeftY) = True Then
            Ctltest = True
        ElseIf testCoordinates(ctlLeftX, ctlRightY) = True Then
            Ctltest = True
        ElseIf testCoordinates(ctlRigthX, ctlRightY) = True Then
            Ctltest = True
        ElseIf startY > ctlLeftY And startY < ctlRightY Then
            If startX > ctlLeftX And startX < ctlRigthX Then
                Ctltest = True
            ElseIf startX < ctlLeftX And endX > ctlLeftX Then
                Ctltest = True
            Else
                Ctltest = False
            End If
        ElseIf startX > ctlLeftX And startX < ctlRigthX Then
            If startY > ctlLeftY And startY < ctlRightY Then
                Ctltest = True
            ElseIf startY < ctlLeftY And endY > ctlLeftY Then
                Ctltest = True
            Else
                Ctltest = False
            End If
        Else
            Ctltest = False
        End If

        If Ctltest = True Then
            selectThisLabel(ctl)
        End If

    End Sub

    ''' <summary>
    ''' Points on an edge count as outside; expects start below end, as selectElements leaves them.
    ''' </summary>
    Public Function testCoordinates(ByRef x As Short, ByRef Y As Short) As Boolean

        If x > startX And Y > startY And x < endX And Y < endY Then
            testCoordinates = True
        Else
            testCoordinates = False
        End If

    End Function

    ''' <summary>
    ''' selectionAllocations is written only when ctl is a month's first label (_JanLbl_0 and so
    ''' on): each label of that month already tagged "S" sets its (index, month,
    ''' YearCbo.SelectedIndex) cell to 1. Since index 0 comes first in selectElements, labels tagged
    ''' later in the same pass are not recorded by it.
    ''' </summary>
    Public Sub selectThisLabel(ByRef ctl As Label)

        Dim ctlmth As Short
        Dim i As Short

        ctl.Tag = "S"
        ctl.BackColor = Drawing.ColorTranslator.FromOle(SELECTION_COLOUR)
        Debug.Print("selected")

        Select Case UCase(ctl.Name)
            Case "_JANLBL_0"
                ctlmth = 1
                For i = 0 To 30
                    ' Is compares references; it matches because Tag was set from the same
                    ' interned literal "S", so an equal string built at run time would not match.
                    If mainWindow.JanLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_FEBLBL_0"
                ctlmth = 2
                ' Index 28 is scanned in every year; selectElements tests FebLbl(28) only when the
                ' year is a multiple of 4.
                For i = 0 To 28
                    If mainWindow.FebLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_MARLBL_0"
                ctlmth = 3
                For i = 0 To 30
                    If mainWindow.MarLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_APRLBL_0"
                ctlmth = 4
                For i = 0 To 29
                    If mainWindow.AprLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_MAYLBL_0"
                ctlmth = 5
                For i = 0 To 30
                    If mainWindow.MayLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_JUNLBL_0"
                ctlmth = 6
                For i = 0 To 29
                    If mainWindow.JunLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_JULLBL_0"
                ctlmth = 7
                For i = 0 To 30
                    If mainWindow.JulLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_AUGLBL_0"
                ctlmth = 8
                For i = 0 To 30
                    If mainWindow.AugLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_SEPLBL_0"
                ctlmth = 9
                For i = 0 To 29
                    If mainWindow.SepLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_OCTLBL_0"
                ctlmth = 10
                For i = 0 To 30
                    If mainWindow.OctLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_NOVLBL_0"
                ctlmth = 11
                For i = 0 To 29
                    If mainWindow.NovLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
            Case "_DECLBL_0"
                ctlmth = 12
                For i = 0 To 30
                    If mainWindow.DecLbl(i).Tag Is "S" Then
                        selectionAllocations(i, ctlmth, mainWindow.YearCbo.SelectedIndex) = 1
                    End If
                Next
        End Select

    End Sub

End Module
