' Configures the serial link and pushes a complete schedule to the device: the current time, a
' filename and slot, eight switch patterns, then up to 46 packets of calendar entries, and finally
' an end marker. Every packet starts with a byte giving the number of bytes that follow, and
' WaitForAck blocks until the device's reply contains "ACK". All the wait loops share the
' mainWindow timers and the NoResponseFromDevice flag: each clears the flag, starts a timer and
' polls MSComm1.Input until a reply arrives or the flag turns True. CommPortSetup must have opened
' the port, and initialisePatterns must have set the "__" markers, before deployData runs.
Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.Forms
Imports System.Math
Partial Module CodeModule

    ''' <summary>
    ''' Returns True for every date when days is set. Weekdays is tested before weekends, so with
    ''' both flags set and days clear, a Saturday or Sunday returns False.
    ''' </summary>
    Public Function dateSelected(ByRef tmpDate As Date, ByRef days As Boolean, ByRef weekdays As Boolean, ByRef weekends As Boolean) As Boolean
        Dim NewDate As String

        If days = True Then
            Return True
        End If

        NewDate = VB6.Format(tmpDate, "ddd")
        If weekdays = True Then
            If NewDate = "Mon" Or NewDate = "Tue" Or NewDate = "Wed" Or NewDate = "Thu" Or NewDate = "Fri" Then
                Return True
            End If
        ElseIf weekends = True Then
            If NewDate = "Sat" Or NewDate = "Sun" Then
                Return True
            End If
        End If
        Return False

    End Function


    ''' <summary>
    ''' Fills the 5 x 8 on/off hour and minute grids with "__", the marker validateTime treats as
    ''' unset, before InstallPatterns runs.
    ''' </summary>
    Public Sub initialisePatterns()
        Dim count1, count2 As Short
        For count1 = 0 To 4
            For count2 = 0 To 7
                hourOn(count1, count2) = "__"
                hourOff(count1, count2) = "__"
                minOn(count1, count2) = "__"
                minOff(count1, count2) = "__"
            Next
        Next

        InstallPatterns()
    End Sub

    ''' <summary>
    ''' Returns True only when the port opened at 38400 baud, no parity, 8 data bits and 1 stop bit.
    ''' </summary>
    Public Function CommPortSetup(ByRef prt As Short) As Boolean
        CommPortSetup = False
        Try
            ' The port is closed first so the new port number and settings apply when it is
            ' reopened below.
            If mainWindow.MSComm1.PortOpen Then
                mainWindow.MSComm1.PortOpen = False
            End If
            Application.DoEvents()
            mainWindow.MSComm1.CommPort = prt
            mainWindow.MSComm1.InputLen = 0
            mainWindow.MSComm1.Settings = "38400,N,8,1" ' setting for currentpods.

            mainWindow.MSComm1.PortOpen = True
            CommPortSetup = True
        Catch ex As Exception
            CommPortSetup = False
            ' An invalid port fails quietly, without a bug record or cursor reset.
            If Err.Number = 8002 Then  '8002 invalid port. can be a virtual port
                Exit Function
            End If

            Recordbug("ComportSetup", ex.Message)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Function

    ''' <summary>
    ''' Every step stops silently when WaitForAck fails, but the Finally block still calls NextSlot
    ''' on every exit path.
    ''' </summary>
    Public Sub deployData(ByRef ct As String)
        Dim count_pattern, count_switch, count_time, count_day, count_string_day As Short
        Dim filename As String = ""

        Try
            Dim count_month, hour_str, min_str, sec_str, month_str, folder_string As String
            Dim packet As String
            Dim FileSlotToSave As Short

            filename = mainWindow.FilenameTxt.Text
            If Trim(mainWindow.FilenameTxt.Text) = "" Then
                MsgBox("A filename is needed", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10015)")
                Exit Sub
            End If
            'set up date/time string for the time
            'establish sec_str min_str and hour_str from ct (currenttime)
            hour_str = Mid(ct, 1, 2)
            min_str = Mid(ct, 4, 2)
            sec_str = Mid(ct, 10, 2)
            month_str = Mid(ct, 13, 2)
            count_month = Mid(ct, 18, 2)

            ' Format "w" gives 1 for Sunday through 7 for Saturday, and the shift below maps this
            ' to Monday = 1 through Sunday = 7 (Sunday 1 becomes 0, which wraps to 7).
            folder_string = VB6.Format(Now, "w")

            folder_string = folder_string - 1
            If folder_string < 1 Then
                folder_string = 7
            End If

            ' The leading Chr(8) counts "ct" plus the six value bytes.
            packet = Chr(8) & "ct" & Chr(Val(min_str)) & Chr(Val(hour_str)) & Chr(Val(folder_string)) & Chr(Val(sec_str)) & Chr(Val(month_str)) & Chr(Val(count_month))

            frmMDIParent.ToolStripStatusLbl.Text = "done"
            ' Progress rises to 5 here, 10 after the filename, and by 1 for each of the 40 pattern
            ' slots (50) and each of the 46 calendar packets (96), then is set to 100.
            mainWindow.progress.Value = 5

            frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Current time to AlmeZo...."

            ' Each empty 1000-pass loop only lets the form repaint and handle events between
            ' packets.
            For count_time = 1 To 1000
                Application.DoEvents()
            Next


            If WaitForAck(packet) = False Then Exit Sub

            'FileSlotToSave is the NEXT Slot to save. it's value is determined in the function mainWindow.NextSlot

            FileSlotToSave = mainWindow.FileSlotTxt.Text
            If Trim(FileSlotToSave) = "" Then
                FileSlotToSave = 1
            End If

            'now send the filename to the AlmeZo
            '*** appending one extra charecter to the length of the filename string as will a null charecter is added 
            packet = Chr(3 + Len(filename)) & "fn" & Chr(FileSlotToSave) & filename
            mainWindow.progress.Value = 10

            For count_time = 1 To 1000
                Application.DoEvents()
            Next

            frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Filename to AlmeZo...."

            If WaitForAck(packet) = False Then Exit Sub

            'now send the switch Patterns
            'the switch number will be as as CHR()
            packet = ""
            ' Each switch packet holds 3 header bytes plus 5 patterns of 4 bytes, 23 in all,
            ' matching its length byte. An unset pattern is sent as four 255 bytes.
            For count_switch = 0 To 7
                packet = Chr(23) & "sp" & Chr(count_switch)

                For count_pattern = 0 To 4
                    mainWindow.progress.Value = mainWindow.progress.Value + 1

                    For count_time = 1 To 1000
                        Application.DoEvents()
                    Next

                    If validateTime(count_pattern, count_switch) = True Then
                        packet = packet & Chr(minOn(count_pattern, count_switch)) & Chr(hourOn(count_pattern, count_switch)) & Chr(minOff(count_pattern, count_switch)) & Chr(hourOff(count_pattern, count_switch))
                    Else
                        packet = packet & Chr(255) & Chr(255) & Chr(255) & Chr(255)
                    End If

                Next
                frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Switching Patterns to AlmeZo...."
                If WaitForAck(packet) = False Then Exit Sub

            Next

            'now send the Days
            Dim monthcount, yearCount As Short

            Dim daycount As Short = 0
            monthcount = 1
            yearCount = 0
            For count_day = 0 To 45
                mainWindow.progress.Value = mainWindow.progress.Value + 1
                For count_time = 1 To 1000
                    Application.DoEvents()
                Next

                ' The leading "C" also works as the length byte: its code 67 equals "sc", the
                ' packet number and 16 entries of 4 bytes each.
                packet = "Csc" & Chr(count_day)
                For count_string_day = 0 To 15 'each String
                    Dim sendDay As Boolean
                    sendDay = False
                    Dim tmpDay As String
                    ' getNextDay moves its cursor through daycount, monthcount and yearCount, so
                    ' the 46 x 16 = 736 entries follow on in calendar order. Once the allocations
                    ' run out, the rest are filled with 255s.
                    tmpDay = getNextDay(daycount, monthcount, yearCount)
                    If tmpDay = "" Then
                        sendDay = False
                    Else
                        packet = packet & tmpDay
                        sendDay = True
                    End If

                    If sendDay = False Then
                        packet = packet & Chr(255) & Chr(255) & Chr(255) & Chr(255)
                    End If
                Next
                frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Calendar dates to Pulsa...."
                If WaitForAck(packet) = False Then Exit Sub
            Next

            packet = Chr(2) & "et"
            If WaitForAck(packet) = False Then
                Exit Sub
            End If
            mainWindow.progress.Value = 100
            frmMDIParent.ToolStripStatusLbl.Text = "Ready"
            mainWindow.NextSlot()
            Call MsgBox("Data transfer completed successfully", MsgBoxStyle.OkOnly)

            'fill the array of filenames & timeslot of files
            FileSlotToSave = FileSlotToSave - 1
            mainWindow.TimeLbl(FileSlotToSave).Text = ct
            mainWindow.FileLbl(FileSlotToSave).Text = mainWindow.FilenameTxt.Text
        Catch ex As Exception
            MsgBox("There was an error sending the data. " & vbNewLine & "Make sure device is switch on and connected to serial port/usb port " & vbNewLine & "before trying again.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10017)")
            Recordbug("sending data", ex.Message)
        Finally
            mainWindow.NextSlot()
        End Try
    End Sub

    ''' <summary>
    ''' Scans patternAllocations (day 0-30, month 1-12, year index) from the saved cursor for the
    ''' next entry that isn't -1. It returns four bytes: day+1, month, the number from the year
    ''' item's last two characters, and the pattern value. It returns "" when nothing is left.
    ''' </summary>
    Public Function getNextDay(ByRef daycount As Short, ByRef monthcount As Short, ByRef yearcount As Short) As String
        Dim year_start, year_end, month_count, day_count, count As Short
        Dim lastDay As Boolean = True
        Dim yearStr As String
        Dim objectString As Object

        count = 0
        'determine the last day in the DueDateSelectedArray
        If year_end = mainWindow.YearCbo.Items.Count - 1 And month_count = 12 And day_count = 30 Then
            getNextDay = ""
            Exit Function
        End If

        For year_end = yearcount To mainWindow.YearCbo.Items.Count - 1
            For month_count = 1 To 12

                ' Only on the first pass do the loops jump straight to the saved month and day.
                ' Later months and years start from their beginning.
                If lastDay = True Then
                    month_count = monthcount
                End If

                For day_count = 0 To 30
                    If lastDay = True Then
                        day_count = daycount
                    End If
                    lastDay = False
                    If patternAllocations(day_count, month_count, year_end) <> -1 Then
                        objectString = VB6.GetItemString(mainWindow.YearCbo, year_end)
                        yearStr = Right(objectString, 2)
                        getNextDay = Chr(day_count + 1) & Chr(month_count) & Chr(yearStr) & Chr(Val(patternAllocations(day_count, month_count, year_end)))

                        daycount = day_count + 1
                        monthcount = month_count
                        yearcount = year_end
                        ' The cursor moves one past the hit and rolls over. A hit at day index 30
                        ' of month 12 in year 0 leaves the cursor at day 0, month 1, year 1.
                        If daycount = 31 Then
                            daycount = 0
                            monthcount += 1
                        End If
                        If monthcount = 13 Then
                            monthcount = 1
                            yearcount += 1
                        End If
                        Exit Function
                    End If
                Next
            Next
        Next
        getNextDay = ""
    End Function

    ''' <summary>
    ''' Builds a lookup from day-of-year (starting at index 1) to day and month: 365 entries, or 366
    ''' when the year number divides by 4. In a leap year, index 60 is 29 February and 1 March moves
    ''' to 61.
    ''' </summary>
    Public Sub setArray(ByRef yearStr As String)
        Dim dayCount, day As Short
        dayCount = 0

        'january
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 1
        Next
        'february
        For day = 1 To 28
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 2
        Next
        'leap year
        If Val(yearStr) Mod 4 = 0 Then
            dayCount += 1
            daycountDay(dayCount) = 29
            daycountMonth(dayCount) = 2
        End If
        'march
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 3
        Next
        'apr
        For day = 1 To 30
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 4
        Next
        'may
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 5
        Next
        'june
        For day = 1 To 30
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 6
        Next
        'july
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 7
        Next
        'august
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 8
        Next

        'september
        For day = 1 To 30
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 9
        Next
        'oct
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 10
        Next
        'nov
        For day = 1 To 30
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 11
        Next
        'dec
        For day = 1 To 31
            dayCount += 1
            daycountDay(dayCount) = day
            daycountMonth(dayCount) = 12
        Next

    End Sub

    ''' <summary>
    ''' Val turns n into a number and toHexFromInt formats it, so "10" gives "0A".
    ''' </summary>
    Public Function toHex(ByRef n As String) As String
        Dim temp As Short
        temp = Val(n)
        toHex = toHexFromInt(temp)
    End Function

    Public Function toHexFromInt(ByRef n As Short) As String
        toHexFromInt = Hex(n)
        ' Pads to two digits only: 5 gives "05", 255 gives "FF", and 256 stays "100".
        If Len(toHexFromInt) < 2 Then toHexFromInt = "0" & toHexFromInt

    End Function

    ''' <summary>
    ''' True only when all four fields of the slot are set. A single "__" makes deployData send the
    ''' slot as unused. The first index is the pattern (0-4) and the second the switch (0-7),
    ''' matching how deployData calls it.
    ''' </summary>
    Public Function validateTime(ByRef switch_Renamed As Short, ByRef pattern As Short) As Boolean
        If hourOn(switch_Renamed, pattern) <> "__" And hourOff(switch_Renamed, pattern) <> "__" And minOn(switch_Renamed, pattern) <> "__" And minOff(switch_Renamed, pattern) <> "__" Then
            validateTime = True
        Else
            validateTime = False
        End If

    End Function


    Public Function WaitForAck(ByRef send As String) As Boolean
        Dim ack As String
        ack = ""


        Try
            mainWindow.MSComm1.Output = send
            NoResponseFromDevice = False
            mainWindow.Timer1.Enabled = True
            ' The timeout box is multiplied by 150 ms here, so a value of 10 waits 1.5 seconds.
            ' Values above 218 overflow the Short and end up in the Catch block.
            mainWindow.Timer1.Interval = CShort(mainWindow.TimeoutTxt.Text) * 150
            Do
                System.Windows.Forms.Application.DoEvents()
                ' Input is appended on each pass because "ACK" may arrive split across several
                ' reads. A match anywhere in the reply counts.
                ack = ack & mainWindow.MSComm1.Input
                System.Windows.Forms.Application.DoEvents()
                If NoResponseFromDevice = True Then
                    Return False
                End If
            Loop Until InStr(ack, "ACK") > 0

            WaitForAck = True
            mainWindow.Timer1.Enabled = False
        Catch ex As Exception
            MsgBox("There was no reponse from the AlmeZo. Please make sure it is switch on", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10016)")
            mainWindow.Timer1.Enabled = False
            WaitForAck = False
            Recordbug("No Response", ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Because send is passed ByRef, the caller's string also gets the length prefix. A 5-character
    ''' send goes out as Chr(5) followed by the text.
    ''' </summary>
    Public Function WaitForChecksum(ByRef send As String) As String
        Dim n As Short
        Try
            'check how many characters there are , and put at beginning
            n = Len(send)
            send = Chr(n) & send
            mainWindow.MSComm1.Output = send
            NoResponseFromDevice = False
            mainWindow.Timer1.Enabled = True
            ' Unlike WaitForAck, this wait is the timeout value times 1000 ms, that is, whole
            ' seconds.
            mainWindow.Timer1.Interval = CShort(mainWindow.TimeoutTxt.Text) * 1000

            Do
                System.Windows.Forms.Application.DoEvents()
                ' Returns the first non-empty read, which may be only part of the reply, or "" if
                ' the flag ends the wait. A failure returns vbNullChar instead.
                WaitForChecksum = mainWindow.MSComm1.Input
            Loop Until WaitForChecksum <> "" Or NoResponseFromDevice
            mainWindow.Timer1.Enabled = False
        Catch ex As Exception
            Recordbug("WaitForCheckSum", ex.Message)
            mainWindow.Timer1.Enabled = False
            WaitForChecksum = vbNullChar
        End Try

    End Function

    ''' <summary>
    ''' Gathers everything the device sends into the shared fileResults until Timer2.Enabled turns
    ''' False, so the result is whatever arrived during that window. It returns False when
    ''' NoResponseFromDevice ends the wait first.
    ''' </summary>
    Public Function GetFileDetails(ByRef send As String) As Boolean
        Try
            mainWindow.MSComm1.Output = send
            NoResponseFromDevice = False
            mainWindow.Timer2.Enabled = True
            'set it to the user's timeout
            mainWindow.Timer2.Interval = CShort(mainWindow.TimeoutTxt.Text) * 1000

            ' fileResults is cleared first so replies from an earlier call don't mix into this
            ' one.
            fileResults = ""
            Do
                Application.DoEvents()
                fileResults = fileResults & mainWindow.MSComm1.Input
                Application.DoEvents()
                If NoResponseFromDevice = True Then
                    Return False
                End If
            Loop Until mainWindow.Timer2.Enabled = False
            Return True
        Catch ex As Exception
            MsgBox("There was and error reading files from AlmeZo.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1009)")
            mainWindow.Timer2.Enabled = False
            Recordbug("SP1009", ex.Message)
            Return False
        End Try
    End Function


End Module
