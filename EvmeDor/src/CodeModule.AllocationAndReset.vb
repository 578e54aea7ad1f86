' Keeps the calendar's day labels, allocation arrays and Pulsa serial link in step.
' fillInSelections paints saved selections for the chosen year onto the month labels, and the two
' copy routines move the pattern grid to and from its undo grid. deployData1 sends the clock, file
' slot, switching patterns and calendar as a fixed order of frames through WaitForOk, stopping at
' the first frame that gets no ACK. The reply helpers share one open serial port and one read
' loop: write, set a timeout, then read lines until the expected token appears or the read throws.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Globalization
Imports System.IO
Imports Microsoft.Win32
Imports System
Imports System.IO.Ports
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility


Partial Module CodeModule

	''' <summary>
	''' OLE colours are stored as blue-green-red, so this value has equal blue and green and no red,
	''' giving teal.
	''' </summary>
	Public Const SELECTION_COLOUR As Integer = &H808000 'OLE_COLOR


    Public Sub fillInSelections()
        Dim i As Short
        Dim yrIndex As Short
        Dim mtch As Boolean
        ' Runs before any label is coloured, so the loops below only add highlights.
        mainWindow.clearSelectionTags()
        yrIndex = mainWindow.YearCbo.SelectedIndex
        ' A combo with nothing selected reports -1; index 0 is used then so the array lookups stay
        ' in range.
        If yrIndex < 0 Then yrIndex = 0

        ' Label and array day indexes are zero-based, so 0 to 30 covers the seven 31-day months;
        ' the second dimension is the month number, 1 to 12.
        For i = 0 To 30
            mtch = selectionAllocations(i, 1, yrIndex) = 1
            If mtch Then
                mainWindow.JanLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.JanLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 3, yrIndex) = 1
            If mtch Then
                mainWindow.MarLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.MarLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 5, yrIndex) = 1
            If mtch Then
                mainWindow.MayLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.MayLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 7, yrIndex) = 1
            If mtch Then
                mainWindow.JulLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.JulLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 8, yrIndex) = 1
            If mtch Then
                mainWindow.AugLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.AugLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 10, yrIndex) = 1
            If mtch Then
                mainWindow.OctLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.OctLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 12, yrIndex) = 1
            If mtch Then
                mainWindow.DecLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.DecLbl(i).Tag = "S"
            End If
        Next

        ' The four 30-day months only go to index 29.
        For i = 0 To 29
            mtch = selectionAllocations(i, 4, yrIndex) = 1
            If mtch Then
                mainWindow.AprLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.AprLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 6, yrIndex) = 1
            If mtch Then
                mainWindow.JunLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.JunLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 9, yrIndex) = 1
            If mtch Then
                mainWindow.SepLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.SepLbl(i).Tag = "S"
            End If
            mtch = selectionAllocations(i, 11, yrIndex) = 1
            If mtch Then
                mainWindow.NovLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.NovLbl(i).Tag = "S"
            End If


        Next
        ' February is filled to day 28 here; day 29 is handled below only for leap years.
        For i = 0 To 27
            mtch = selectionAllocations(i, 2, yrIndex) = 1
            If mtch Then
                mainWindow.FebLbl(i).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                mainWindow.FebLbl(i).Tag = "S"
            End If
        Next
        ' Takes the selected year's text and treats it as a leap year when it divides by 4 with no
        ' remainder.
        mtch = (Val(Compatibility.VB6.GetItemString(mainWindow.YearCbo, yrIndex)) Mod 4) = 0
        If mtch = True Then
            If selectionAllocations(28, 2, yrIndex) = 1 Then
                mainWindow.FebLbl(28).BackColor = ColorTranslator.FromOle(SELECTION_COLOUR)
                ' After the loop above ends, i is 28, so this tags the same day-29 label that was
                ' just coloured.
                mainWindow.FebLbl(i).Tag = "S"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores every pattern cell from the undo grid over 5 years, 31 days and 12 months, copying
    ''' one element at a time.
    ''' </summary>
    Public Sub copyBackupToAllocation()
        Dim yr, mth, d As Short
        For yr = 0 To 4
            For d = 0 To 30
                For mth = 1 To 12
                    patternAllocations(d, mth, yr) = undoAllocations(d, mth, yr)
                Next
            Next
        Next
    End Sub


    ''' <summary>
    ''' Snapshots the whole pattern grid so copyBackupToAllocation can later roll it back.
    ''' </summary>
    Public Sub copyAllocationToBackup()
        Dim yr, mth, d As Short
        For yr = 0 To 4
            For d = 0 To 30
                For mth = 1 To 12
                    undoAllocations(d, mth, yr) = patternAllocations(d, mth, yr)
                Next
            Next
        Next
    End Sub
    Public Sub writetofile(ByRef txt As String)

        ' The file is opened in append mode and closed on each call, so every call adds exactly
        ' one line to Refresh.txt in the working directory.
        fh = FreeFile()
        FileOpen(fh, "Refresh.txt", OpenMode.Append)
        PrintLine(fh, txt)
        FileClose(fh)

    End Sub

    Public Sub centralise(ByRef win As System.Windows.Forms.Form)


        ' Pixels go to twips and back, so apart from rounding the window sits half the leftover
        ' space from the edge: screen 768 high, window 400 gives top 184.
        win.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(win.Height)) / 2)
        win.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(win.Width)) / 2)

    End Sub

    Public Sub deployData1(ByRef ct As String)
        'This is the Sub for sending the RevBFlash data to the Pulsa
        Dim DeployDate As System.DateTime
        DeployDate = CDate(Nothing)

        Dim myConnection As New OleDbConnection
        Dim myCommand As New OleDbCommand

        Dim i, si As Short
        Dim fName As String = ""
        Dim nextDayData As String
        Dim dataOk As Boolean
        Dim DY, M, Y As String
        Dim dayOk As Boolean
        Dim c As String
        Dim cs, p As Short
        Dim Pattern As Short
        Dim nextDayReady As Short
        Dim dayInd As Short
        Dim strDY As String, strM As String, day_of_week As String
        Dim IFileNo As Short

        Dim TotWorking As Short

        Try

            fName = mainWindow.txtfn.Text

            'Most Recent Time
            'Deployment Date
            DY = Mid(ct, 1, 2)
            ' ct is read at fixed character positions (1, 4, 10, 13, 18), two characters each; Val
            ' turns each pair into a number sent as one byte.
            M = Mid(ct, 4, 2)
            Y = Mid(ct, 10, 2)
            'Deployment Time
            strDY = Mid(ct, 13, 2)
            strM = Mid(ct, 18, 2)

            day_of_week = VB6.Format(Now, "w")
            ' Format "w" gives 1 for Sunday to 7 for Saturday; subtracting 1 and mapping 0 to 7
            ' makes Monday 1 and Sunday 7.
            day_of_week = CType(day_of_week, Double) - 1
            If day_of_week < 1 Then day_of_week = 7

            ' The leading byte counts the bytes after it: "ct" plus six value bytes makes 8.
            c = Chr(8) & "ct" & Chr(Val(M)) & Chr(Val(DY)) & Chr(Val(day_of_week)) & Chr(Val(Y)) & Chr(Val(strDY)) & Chr(Val(strM))

            'Send the Time and Date to the Pulsa
            frmMDIParent.ToolStripStatusLbl.Text = "done"
            mainWindow.ProgressGSm.Value = 5
            frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Current time to Pulsa...."
            ' Pumps the message queue so the status text and progress bar repaint before the
            ' blocking send.
            For si = 1 To 1000
                Application.DoEvents()

            Next

            dataOk = WaitForOk(c)

            ' WaitForOk has already shown the error and called LostConnect, so the sub only has to
            ' stop.
            If dataOk = False Then
                Exit Sub
            End If

            If Trim(mainWindow.FileSlotTxt.Text) = "" Then
                ' An empty slot box defaults to slot 1.
                IFileNo = 1
            Else
                IFileNo = CType(mainWindow.FileSlotTxt.Text, Short)
            End If
            ' Length byte is 3 plus the name length: two command letters, the slot byte, then the
            ' name.
            c = Chr(3 + Len(fName)) & "fn" & Chr(IFileNo) & fName

            mainWindow.ProgressGSm.Value = 10

            'Send the file number to the Pulsa
            For si = 1 To 1000
                Application.DoEvents()
            Next

            frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Filename to Pulsa...."

            dataOk = WaitForOk(c)

            If dataOk = False Then
                Exit Sub
            End If

            c = ""
            For cs = 0 To 7
                'procure the lights' 2-in-1 switching pattern
                '[lightIndex, 1 pattern, 1 h-min-sec[on]
                c = Chr(23) & "sp" & Chr(cs)
                For p = 0 To 4
                    'create entire 32-bit switching time. [2 allocations for each bit]
                    mainWindow.ProgressGSm.Value = mainWindow.ProgressGSm.Value + 1
                    For si = 1 To 1000
                        Application.DoEvents()

                    Next

                    ' A valid slot sends minute-on, hour-on, minute-off, hour-off; an invalid one
                    ' sends four 255 bytes as a blank.
                    If validateTime(p, cs) Then
                        c = c & Chr(minOn(p, cs)) & Chr(hourOn(p, cs)) & Chr(minOff(p, cs)) & Chr(hourOff(p, cs))

                    Else
                        c = c & Chr(255) & Chr(255) & Chr(255) & Chr(255)

                    End If


                Next p
                frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Switching Patterns to Pulsa...."

                dataOk = WaitForOk(c)

                If dataOk = False Then
                    Exit Sub
                End If

            Next cs

            Pattern = 0
            nextDayReady = 1
            dayInd = 0
            ' 46 blocks of 16 days, 736 entries in all; each block adds 1 to the bar, reaching 96.
            For si = 0 To 45
                mainWindow.ProgressGSm.Value = mainWindow.ProgressGSm.Value + 1
                For i = 1 To 1000
                    Application.DoEvents()

                Next

                c = "Csc" & Chr(si)
                'get the next 16 'day-on's & day-off's'
                TotWorking = 0
                For p = 1 To 16
                    dayOk = False
                    ' Pattern, nextDayReady and dayInd are handed to getNextDay on every call and
                    ' start at 0, 1 and 0 for the whole calendar.
                    nextDayData = getNextDay(Pattern, nextDayReady, dayInd)

                    If nextDayData Is "" Then
                        'End of Jan
                        TotWorking = TotWorking + 1
                        dayOk = False
                    Else
                        dayOk = True
                        c = c & nextDayData 'search for next not empty day-on,off
                    End If

                    ' Empty days are padded with four 255 bytes, so every block holds 64 data
                    ' bytes after its header.
                    If dayOk = False Then c = c & Chr(255) & Chr(255) & Chr(255) & Chr(255)
                Next p
                ' A block where all 16 days are empty is not sent at all and counts as a success.
                If TotWorking = 16 Then
                    dataOk = True
                Else
                    frmMDIParent.ToolStripStatusLbl.Text = "Please wait sending Calendar dates to Pulsa...."

                    dataOk = WaitForOk(c)

                End If

                If dataOk = False Then
                    Exit Sub
                End If
            Next si
            ' Closing frame: the length byte 2 counts the "et" letters.
            c = Chr(2) & "et"
            dataOk = WaitForOk(c)
            If dataOk = False Then
                Exit Sub
            End If

            mainWindow.GetSerialN()
            Application.DoEvents()

            mainWindow.GetEndOfCalen()

            frmMDIParent.ToolStripStatusLbl.Text = "Sent Successfully"
            If dataOk = False Then
                Exit Sub
            End If
            mainWindow.ProgressGSm.Value = 100

            mainWindow.RecordDeploydetails()
            Call Sentdata()
            mainWindow.recordlog()
            ' Drops both handshake lines once the upload and its records are finished.
            OpenCOmmPort.DtrEnable = False
            OpenCOmmPort.RtsEnable = False

            Call FoneNChecked()
        Catch ex As Exception
            ' Any exception in the whole sequence ends here, reported under the same error code
            ' that WaitForOk uses.
            MsgBox("There was an error sending the data", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "EvmeDor GSM-(Error SP10017)")
            Call Recordbug("SP10017", ex.Message)
            Exit Sub
        End Try

    End Sub
    Public Function WaitForResetResponse(ByRef send As String) As Boolean
        Dim TEXTout As String
        Try

            Call OpenCOmmPort.Write(send)
            Cursor.Current = Cursors.WaitCursor
            ' ReadLine throws once 20 seconds pass with no complete line, which sends control to
            ' the Catch and returns False.
            OpenCOmmPort.ReadTimeout = 20000 'we wait for 20 seconds
            displayPulsaResponse("")
            Do
                TEXTout = OpenCOmmPort.ReadLine
                displayPulsaResponse(TEXTout)
                ' Lines without "OK" are shown and skipped; the loop only ends on a match or on a
                ' timeout.
                Application.DoEvents()
            Loop Until InStr(TEXTout, "OK") > 0
            WaitForResetResponse = True

        Catch ex As Exception
            MsgBox("There was no response from the Modem. Please try again.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "EvmeDor GSM-(Error SP10017)")
            WaitForResetResponse = False
            Call Recordbug("SP10017", ex.Message)
            Exit Function
        End Try


    End Function


    Public Function echoOff() As Boolean
		Dim TEXTout As String = ""

		Try
			' ATE0 is the standard AT command that stops the modem echoing what it receives.
			Call OpenCOmmPort.Write("ATE0" & vbCr)
			Cursor.Current = Cursors.WaitCursor
			OpenCOmmPort.ReadTimeout = 10000 'we wait for 10 seconds

			Do
				TEXTout = OpenCOmmPort.ReadLine
			Loop Until InStr(TEXTout, "OK") > 0
            echoOff = True
		Catch ex As Exception
            Call Recordbug("Echo off", ex.Message)
            echoOff = False
            ' On failure the port is closed, so the caller must reopen it before sending anything
            ' else.
            OpenCOmmPort.Close()

            Exit Function
        Finally
            ' Runs on success and failure alike, showing only the last line read, or nothing if no
            ' line arrived.
            displayModemResponse(TEXTout)

        End Try


    End Function

    Public Function WaitForOk(ByRef send As String) As Boolean
        Dim TEXTout As String
        Try

            Call OpenCOmmPort.Write(send)
            ' Cleared before reading so the flag reflects only this exchange.
            NoResponseFromDevice = False
            Cursor.Current = Cursors.WaitCursor
            OpenCOmmPort.ReadTimeout = 30000 'we wait for 30 seconds

            displayPulsaResponse("")
            Do
                TEXTout = OpenCOmmPort.ReadLine
                displayPulsaResponse(TEXTout)
                Application.DoEvents()

            Loop Until InStr(TEXTout, "ACK") > 0
            ' The matching line is displayed a second time after the loop ends.
            displayPulsaResponse(TEXTout)
            WaitForOk = True
        Catch ex As Exception
            MsgBox("There was no response from the Pulsa. Please try again.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "EvmeDor GSM-(Error SP10017)")
            Call Recordbug("SP10017", ex.Message)
            WaitForOk = False
            ' Unlike the other two reply helpers, a failure here also calls LostConnect.
            LostConnect()
            Exit Function
        End Try


    End Function


End Module
