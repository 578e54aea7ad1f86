' Drives the interrogation buttons for telephone slots 6 to 8, checks the eight telephone boxes
' for duplicate numbers, and sends the timer command over the serial port. It also unpacks
' fixed-width switching-pattern and calendar strings into the form's controls. The interrogation
' handlers share one sequence: CheckModemAgain must set finalcheck, then WhichTelno and TelNoCom
' are filled and InterDialog is shown modally. The timer path runs DialModem, SettingTimer,
' Startingtimer, TimerSet and DisconnectPort in order, and any step that reports False stops it.
' It then waits on the TimeOut dialog and calls itself again while any slot checkbox is ticked.
' OpenCOmmPort, finalcheck, Valid and selectionAllocations are shared with the rest of the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System
Imports System.Math
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Threading
Imports System.Int32
Partial Class mainWindow
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Interrogates slot 6. The modem check comes first: when finalcheck is False, lblresp is
    ''' hidden and nothing else runs, so no slot state is touched.
    ''' </summary>
    Private Sub btnIntero6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero6.Click
        lblTimer.Text = "0:0:0"


        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If
        ' Runs only after the modem check has passed.
        CheckFoneNo6()
        GroupBDest.Cursor = System.Windows.Forms.Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
        ' Sets the shared slot number before the dialog opens. showinterstatus1 runs while
        ' TelNoCom is still empty, and the number is assigned only afterwards.
        WhichTelno = 6
        TelNoCom = ""
        showinterstatus1()

        TelNoCom = mskTel6.Text
        ' ShowDialog blocks until the dialog closes, so the colour reset below happens only after
        ' interrogation ends.
        InterDialog.ShowDialog()
        System.Windows.Forms.Application.DoEvents()
        ' Assigning Nothing to a Color gives Color.Empty, which returns the box to its default
        ' colours.
        mskTel6.BackColor = Nothing
        mskTel6.ForeColor = Nothing
    End Sub

    ''' <summary>
    ''' Same sequence as slot 6, but for slot 7 and mskTel7.
    ''' </summary>
    Private Sub btnIntero7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero7.Click

        lblTimer.Text = "0:0:0"


        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If
        CheckFoneNo7()
        GroupBDest.Cursor = System.Windows.Forms.Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
        WhichTelno = 7
        TelNoCom = ""
        showinterstatus1()

        TelNoCom = mskTel7.Text
        InterDialog.ShowDialog()
        System.Windows.Forms.Application.DoEvents()
        mskTel7.BackColor = Nothing
        mskTel7.ForeColor = Nothing
    End Sub

    ''' <summary>
    ''' Same sequence for slot 8, with no DoEvents call between the cursor change and the status
    ''' update.
    ''' </summary>
    Private Sub btnIntero8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero8.Click

        lblTimer.Text = "0:0:0"


        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If
        CheckFoneNo8()
        GroupBDest.Cursor = System.Windows.Forms.Cursors.WaitCursor
        WhichTelno = 8
        TelNoCom = ""
        showinterstatus1()
        TelNoCom = mskTel8.Text
        InterDialog.ShowDialog()
        System.Windows.Forms.Application.DoEvents()
        mskTel8.BackColor = Nothing
        mskTel8.ForeColor = Nothing
    End Sub

    ''' <summary>
    ''' Highlights slot 1 in blue on white only while lblStatus1 reads exactly "Interrogating
    ''' -----&gt;". Otherwise it resets the colours only when the form is hidden; on a visible form
    ''' with another status, the colours are left as they are.
    ''' </summary>
    Public Sub SubhighlistNumber()

        If lblStatus1.Text = "Interrogating ----->" Then
            mskTel1a.BackColor = Drawing.Color.Blue
            mskTel1a.ForeColor = Drawing.Color.White
        Else
            If Me.Visible = False Then
                mskTel1a.BackColor = Nothing
                mskTel1a.ForeColor = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ticking Select All checks only the slot boxes that are enabled. Unticking clears all eight,
    ''' enabled or not. Each change raises that box's own CheckedChanged event.
    ''' </summary>
    Private Sub ChkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSelectAll.CheckedChanged
        If ChkSelectAll.Checked Then

            If ChkFoneN1.Enabled Then
                ChkFoneN1.Checked = True

            End If
            If ChkFoneN2.Enabled Then
                ChkFoneN2.Checked = True

            End If
            If ChkFoneN3.Enabled Then
                ChkFoneN3.Checked = True

            End If
            If ChkFoneN4.Enabled Then
                ChkFoneN4.Checked = True

            End If
            If ChkFoneN5.Enabled Then
                ChkFoneN5.Checked = True

            End If
            If ChkFoneN6.Enabled Then
                ChkFoneN6.Checked = True

            End If
            If ChkFoneN7.Enabled Then
                ChkFoneN7.Checked = True

            End If
            If ChkFoneN8.Enabled Then
                ChkFoneN8.Checked = True

            End If
        Else
            ChkFoneN1.Checked = False
            ChkFoneN2.Checked = False
            ChkFoneN3.Checked = False
            ChkFoneN4.Checked = False
            ChkFoneN5.Checked = False
            ChkFoneN6.Checked = False
            ChkFoneN7.Checked = False
            ChkFoneN8.Checked = False



        End If

    End Sub

    Private Sub TxtSearchAll_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearchAll.TextChanged

    End Sub
    ''' <summary>
    ''' Compares slot 1 with slots 2 to 8 only, and skips the check when slot 1 is empty. One
    ''' message is shown however many slots match, and no flag is set.
    ''' </summary>
    Public Sub TelNoValidation()
        'Phone Num1 Program
        If mskTel1a.Text <> "" Then
            If mskTel1a.Text = mskTel2.Text Or mskTel1a.Text = mskTel3.Text Or mskTel1a.Text = mskTel4.Text Or mskTel1a.Text = mskTel5.Text Or mskTel1a.Text = mskTel6.Text Or mskTel1a.Text = mskTel7.Text Or mskTel1a.Text = mskTel8.Text Then
                MessageBox.Show("Duplicate number")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each listed control is enabled only while the port is closed. IsOpen is read at call time,
    ''' so this must be called again after the port opens or closes.
    ''' </summary>
    Public Sub DeployInProgress()
        GroupBox12.Enabled = Not OpenCOmmPort.IsOpen
        GroupBox7.Enabled = Not OpenCOmmPort.IsOpen
        Panelnav.Enabled = Not OpenCOmmPort.IsOpen
        GroupFilter.Enabled = Not OpenCOmmPort.IsOpen

        InterDialog.BtnSdatetime.Enabled = Not OpenCOmmPort.IsOpen
        InterDialog.BtnConnect.Enabled = Not OpenCOmmPort.IsOpen

        GroupBDeploy.Enabled = Not OpenCOmmPort.IsOpen

        BtnMback.Enabled = Not OpenCOmmPort.IsOpen
    End Sub

    ''' <summary>
    ''' Clears the highlights, checks slots 2 to 8 against each other, then checks slot 1 against
    ''' each of them. It stops at the first duplicate, colours both boxes yellow and shows a
    ''' warning, leaving Valid unchanged. Valid is only ever set True here, never False, and is
    ''' untouched when slots 1 and 2 are both empty.
    ''' </summary>
    Public Sub ValidateTelphoneNumbers()
        EmptyTelNoBkcolor()                 'SP10108
        Dim others() As Control = {mskTel2, mskTel3, mskTel4, mskTel5, mskTel6, mskTel7, mskTel8}
        ' With seven boxes, a runs from 0 to 5 and b from a+1 to 6, so each of the 21 pairs is
        ' checked once. For example, if mskTel3 and mskTel6 hold the same number, a=1 and b=4
        ' catch it. An empty others(a) is skipped, and a match means others(b) is non-empty too.
        For a As Integer = 0 To others.Length - 2
            For b As Integer = a + 1 To others.Length - 1
                If others(a).Text <> "" AndAlso others(a).Text = others(b).Text Then
                    others(a).BackColor = Drawing.Color.Yellow
                    others(b).BackColor = Drawing.Color.Yellow
                    MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Next
        Next
        ' An empty slot 1 is never compared, so blank boxes can't count as duplicates of each
        ' other.
        If mskTel1a.Text <> "" Then
            If mskTel1a.Text = mskTel2.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel2.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If mskTel1a.Text = mskTel3.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel3.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If mskTel1a.Text = mskTel4.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel4.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            If mskTel1a.Text = mskTel5.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel5.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            If mskTel1a.Text = mskTel6.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel6.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            If mskTel1a.Text = mskTel7.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel7.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            If mskTel1a.Text = mskTel8.Text Then
                mskTel1a.BackColor = Drawing.Color.Yellow
                mskTel8.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            ' Reaching here means slot 1 matched no other slot. The colours are cleared again and
            ' Valid is marked True.
            EmptyTelNoBkcolor()                 'SP10108
            Valid = True
        End If

        ' Sets Valid True when slot 2 has a number, which covers the case where slot 1 is empty.
        If mskTel2.Text <> "" Then
            If mskTel2.Text = mskTel1a.Text Then
                mskTel2.BackColor = Drawing.Color.Yellow
                mskTel1a.BackColor = Drawing.Color.Yellow
                MessageBox.Show("Two Plusas cannot have the same Telephone Number." + ControlChars.CrLf + " Please correct before continuing.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
            EmptyTelNoBkcolor()                 'SP10108
            Valid = True
        End If
    End Sub
    ''' <summary>
    ''' Color.Empty makes each box fall back to its default background, undoing any yellow or blue
    ''' highlight.
    ''' </summary>
    Public Sub EmptyTelNoBkcolor()              'SP10108
        mskTel1a.BackColor = Drawing.Color.Empty
        mskTel2.BackColor = Drawing.Color.Empty
        mskTel3.BackColor = Drawing.Color.Empty
        mskTel4.BackColor = Drawing.Color.Empty
        mskTel5.BackColor = Drawing.Color.Empty
        mskTel6.BackColor = Drawing.Color.Empty
        mskTel7.BackColor = Drawing.Color.Empty
        mskTel8.BackColor = Drawing.Color.Empty
    End Sub

    Private Sub lblloc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblloc.TextChanged
        If lblloc.Text = "" Then Exit Sub
    End Sub

    ''' <summary>
    ''' Switches to tab index 3 and blanks the first three tab captions. It shows lblinterr, which
    ''' intermode reads to hide the slot checkboxes.
    ''' </summary>
    Private Sub btninterr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentTab = 3
        SSTab1.SelectedIndex = CurrentTab
        _SSTab1_TabPage0.Text = ""
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage2.Text = ""
        TabModem.Text = " GSM "
        GroupBDeploy.Visible = False
        lblinterr.Visible = True
        lblon.Visible = False
    End Sub

    '################ Subs to run the Intero & Programming Tabs #####################
    Public Sub intermode()
        ' Checkbox visibility is the inverse of lblinterr: interrogation mode hides the selection
        ' boxes, and any other mode shows them.
        If lblinterr.Visible = True Then
            ChkFoneN1.Visible = False
            ChkFoneN2.Visible = False
            ChkFoneN3.Visible = False
            ChkFoneN4.Visible = False
            ChkFoneN5.Visible = False
            ChkFoneN6.Visible = False
            ChkFoneN7.Visible = False
            ChkFoneN8.Visible = False
            ChkSelectAll.Visible = False
        Else
            ChkFoneN1.Visible = True
            ChkFoneN2.Visible = True
            ChkFoneN3.Visible = True
            ChkFoneN4.Visible = True
            ChkFoneN5.Visible = True
            ChkFoneN6.Visible = True
            ChkFoneN7.Visible = True
            ChkFoneN8.Visible = True
            ChkSelectAll.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Scans TimeLbl(0) to TimeLbl(15) for the first "Empty" and writes its one-based position. For
    ''' example, if labels 0 to 2 are used and label 3 is "Empty", the result is 4. When none is
    ''' empty, the Else branch leaves 1.
    ''' </summary>
    Public Sub NextSlot()
        Dim loopcntr As Short
        loopcntr = 0
        For loopcntr = 0 To 15
            If TimeLbl(loopcntr).Text = "Empty" Then
                ' Option Strict Off lets the Short sum be assigned straight to Text.
                FileSlotTxt.Text = loopcntr + 1
                Exit For
            Else
                FileSlotTxt.Text = 1
            End If
        Next loopcntr
    End Sub
    ''' <summary>
    ''' No minutes selected means no port activity at all. Otherwise each step that returns False
    ''' ends the handler. After a run, if any slot checkbox is ticked, it waits on TimeOut and calls
    ''' itself again. This repeats until TimeoutStop is set or no slot is ticked, and each repeat
    ''' adds a stack frame.
    ''' </summary>
    Private Sub BtnTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTimer.Click
        If CboTime.Text = "" Then
            MessageBox.Show("Please select number of minutes", "EvmeDor GSM-(Error SP10020)", MessageBoxButtons.OK)
        Else
            Dim loopcntr As Short
            CheckModemAgain()
            If finalcheck = True Then
                lblresp.Visible = True
            Else
                lblresp.Visible = False
                Exit Sub
            End If
            Dim RestNo As Boolean
            RestNo = DialModem()
            If RestNo = False Then
                Exit Sub
            End If
            SettingTimer()
            Dim result As Boolean
            result = Startingtimer()
            If result = False Then
                Exit Sub
            End If
            TimerSet()
            Application.DoEvents()
            DisconnectPort()
            TimeOut.Close()
            If ChkFoneN1.Checked = True Or ChkFoneN2.Checked = True Or ChkFoneN3.Checked = True Or ChkFoneN4.Checked = True Or ChkFoneN5.Checked = True Or ChkFoneN6.Checked = True Or ChkFoneN7.Checked = True Or ChkFoneN8.Checked = True Then
                ' A fixed 1000 passes of DoEvents lets pending window messages run; it is not a
                ' timed delay.
                For loopcntr = 1 To 1000
                    Application.DoEvents()
                Next

                TimeOut.ShowDialog()
                ' TimeoutStop is the only exit from the repeat loop while slots remain ticked.
                If TimeoutStop Then Exit Sub

                For loopcntr = 1 To 1000
                    Application.DoEvents()
                Next

                BtnTimer_Click(BtnTimer, New System.EventArgs())

            Else
                ' With no slot ticked, there is no repeat and the port is closed.
                OpenCOmmPort.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends CrLf, "ON", the minutes and CrLf, so a choice of 30 writes "ON30" between line breaks.
    ''' It then echoes each reply line to displayPulsaResponse until a line contains "ACK" and
    ''' returns True. Any exception, including a read timeout, shows the error, disconnects, calls
    ''' TimerSetError and returns False.
    ''' </summary>
    Public Function Startingtimer() As Boolean
        Dim strRet As String
        Try

            displayPulsaResponse("")
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            OpenCOmmPort.Write(ControlChars.CrLf & "ON" & CboTime.Text & ControlChars.CrLf)
            Thread.Sleep(200)

            Application.DoEvents()
            ' The 5-second limit applies to each ReadLine on its own. A stream of non-ACK lines
            ' keeps the loop reading with no overall limit.
            OpenCOmmPort.ReadTimeout = 5000
            Do
                Application.DoEvents()
                strRet = OpenCOmmPort.ReadLine
                displayPulsaResponse(strRet)
                Application.DoEvents()
            Loop Until InStr(strRet, "ACK") > 0
            Return True
        Catch ex As Exception

            MsgBox("There was no response from the Pulsa." & ControlChars.CrLf & "Please check if you have entered the correct data number and try again.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10019)")
            DisconnectPort()
            TimerSetError()
            Return False
        Finally
        End Try
    End Function
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentTab = 4
        SSTab1.SelectedIndex = CurrentTab

    End Sub
    ''' <summary>
    ''' Passes an empty string. Mid on an empty string returns "", so the pattern digit matches no
    ''' case and no controls change.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim A As String = ""
        A = Trim(A)
        ConvertSwitchP(A)
    End Sub
    ''' <summary>
    ''' Layout: character 1 is the pattern digit "0" to "7", followed by five 8-character groups of
    ''' minute-on, hour-on, minute-off and hour-off. Minutes come before hours. Missing characters
    ''' give empty parts, because Mid returns "" past the end. The function sets no return value, so
    ''' callers get False.
    ''' </summary>
    Public Function ConvertSwitchP(ByRef n As String) As Boolean
        Dim minOnPart(4) As String
        Dim i As Short
        Dim pos As Integer
        Dim hourOnPart(4) As String
        Dim minOffPart(4) As String
        Dim hourOffPart(4) As String
        Dim switchData(7) As String
        Dim patternData(7) As String
        pos = 2

        Try
            switchData(0) = Trim$(n)
            patternData(0) = Mid(switchData(0), 1, 1)
            ' Group i starts at character 2+8i. For example, "3" followed by "30081517" gives
            ' group 0 minute-on "30", hour-on "08", minute-off "15" and hour-off "17". The last
            ' group ends at character 41.
            For i = 0 To 4
                minOnPart(i) = Mid(switchData(0), pos, 2)
                pos = pos + 2
                hourOnPart(i) = Mid(switchData(0), pos, 2)
                pos = pos + 2
                minOffPart(i) = Mid(switchData(0), pos, 2)
                pos = pos + 2
                hourOffPart(i) = Mid(switchData(0), pos, 2)
                pos = pos + 2
            Next

            ' Digit k selects PatternLabelTxt(k) and the control sets numbered k+1, so "3" fills
            ' HourOn4, MinOn4 and so on. A digit outside 0 to 7 writes nothing.
            If patternData(0) = "0" Then
                EnableMaskbox()
                PatternLabelTxt(0).Text = patternData(0)
                For i = 0 To 4
                    HourOn1(i).Text = hourOnPart(i)
                    MinOn1(i).Text = minOnPart(i)
                    HourOff1(i).Text = hourOffPart(i)
                    MinOff1(i).Text = minOffPart(i)
                Next i
            ElseIf patternData(0) = "1" Then

                EnableMaskbox()
                PatternLabelTxt(1).Text = patternData(0)
                For i = 0 To 4
                    HourOn2(i).Text = hourOnPart(i)
                    MinOn2(i).Text = minOnPart(i)
                    HourOff2(i).Text = hourOffPart(i)
                    MinOff2(i).Text = minOffPart(i)
                Next i

            ElseIf patternData(0) = "2" Then

                EnableMaskbox()
                PatternLabelTxt(2).Text = patternData(0)
                For i = 0 To 4
                    HourOn3(i).Text = hourOnPart(i)
                    MinOn3(i).Text = minOnPart(i)
                    HourOff3(i).Text = hourOffPart(i)
                    MinOff3(i).Text = minOffPart(i)
                Next i

            ElseIf patternData(0) = "3" Then

                EnableMaskbox()
                PatternLabelTxt(3).Text = patternData(0)
                For i = 0 To 4
                    HourOn4(i).Text = hourOnPart(i)
                    MinOn4(i).Text = minOnPart(i)
                    HourOff4(i).Text = hourOffPart(i)
                    MinOff4(i).Text = minOffPart(i)
                Next i

            ElseIf patternData(0) = "4" Then

                EnableMaskbox()
                PatternLabelTxt(4).Text = patternData(0)
                For i = 0 To 4
                    HourOn5(i).Text = hourOnPart(i)
                    MinOn5(i).Text = minOnPart(i)
                    HourOff5(i).Text = hourOffPart(i)
                    MinOff5(i).Text = minOffPart(i)
                Next i
            ElseIf patternData(0) = "5" Then

                EnableMaskbox()
                PatternLabelTxt(5).Text = patternData(0)
                For i = 0 To 4
                    HourOn6(i).Text = hourOnPart(i)
                    MinOn6(i).Text = minOnPart(i)
                    HourOff6(i).Text = hourOffPart(i)
                    MinOff6(i).Text = minOffPart(i)
                Next i

            ElseIf patternData(0) = "6" Then

                EnableMaskbox()
                PatternLabelTxt(6).Text = patternData(0)
                For i = 0 To 4
                    HourOn7(i).Text = hourOnPart(i)
                    MinOn7(i).Text = minOnPart(i)
                    HourOff7(i).Text = hourOffPart(i)
                    MinOff7(i).Text = minOffPart(i)
                Next i
            ElseIf patternData(0) = "7" Then
                EnableMaskbox()
                PatternLabelTxt(7).Text = patternData(0)
                For i = 0 To 4
                    HourOn8(i).Text = hourOnPart(i)
                    MinOn8(i).Text = minOnPart(i)
                    HourOff8(i).Text = hourOffPart(i)
                    MinOff8(i).Text = minOffPart(i)
                Next i
            End If
        Catch e1 As Exception
            ' Errors are logged through Recordbug rather than raised, so callers can't detect a
            ' failed parse.
            Recordbug("Converting Switching P", e1.Message)
        End Try
    End Function
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentTab = 0
        SSTab1.SelectedIndex = CurrentTab
    End Sub
    ''' <summary>
    ''' Marks every entry of the 31 by 12 by 4 selection grid (1488 cells) as 1, then redraws it
    ''' through fillInSelections.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim loopcntr, dayloop, TimeLoop As Short
        For loopcntr = 0 To 30
            For dayloop = 0 To 11
                For TimeLoop = 0 To 3
                    selectionAllocations(loopcntr, dayloop, TimeLoop) = 1
                Next TimeLoop
            Next dayloop
        Next loopcntr
        fillInSelections()
    End Sub
    ''' <summary>
    ''' Reads an 8-character string as cycle, day, year and session, two digits each. The year is
    ''' turned into an index 0 to 3 by matching selected_Year, and YearCbo is set to match. The
    ''' cycle becomes zero-based, and a session from "00" to "07" calls selectedDrop with that
    ''' number.
    ''' </summary>
    Public Sub convCalendar(ByRef asn As String)
        If asn = "" Then Exit Sub
        Dim parts(3) As String
        Dim session As String
        Dim cycle As Short
        Dim day As Short
        Dim year As Short
        parts(0) = Mid(asn, 1, 2)
        parts(1) = Mid(asn, 3, 2)
        parts(2) = Mid(asn, 5, 2)
        parts(3) = Mid(asn, 7, 2)

        Try
            ' Option Strict Off converts the two-character text to Short implicitly. Non-numeric
            ' text throws and is logged through Recordbug.
            cycle = parts(0)
            day = parts(1)
            year = parts(2)
            'Programmed Year selection
            Select Case year
                Case selected_Year(0)
                    year = 0
                    YearCbo.SelectedIndex = 0
                Case selected_Year(1)
                    year = 1
                    YearCbo.SelectedIndex = 1
                Case selected_Year(2)
                    year = 2
                    YearCbo.SelectedIndex = 2
                Case selected_Year(3)
                    year = 3
                    YearCbo.SelectedIndex = 3
                Case Else
                    year = -1
            End Select
            ' Input cycles are 1-based. For example, "05" becomes row 4.
            cycle = cycle - 1
            session = parts(3)
            ' Sessions other than "00" to "07" mark nothing and call nothing.
            Select Case session
                Case "00"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(0)
                Case "01"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(1)
                Case "02"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(2)
                Case "03"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(3)
                Case "04"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(4)
                Case "05"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(5)
                Case "06"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(6)
                Case "07"
                    selectionAllocations(cycle, day, year) = 1
                    selectedDrop(7)
            End Select
        Catch e1 As Exception
            Recordbug("Convert Calendar", e1.Message)
        Finally
            ' Finally always clears the cell when the year index is valid, so the 1 set above
            ' lasts only while selectedDrop runs. For example, "05100301" with selected_Year(2)=3
            ' sets cell (4,10,2) during selectedDrop(1) and then resets it to 0.
            If year >= 0 Then selectionAllocations(cycle, day, year) = 0
        End Try
    End Sub
End Class
