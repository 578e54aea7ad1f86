' Totals how many minutes the allocated switch patterns are on across the selected calendar days,
' then shows the minutes, hours and standby hours on FrmCalcKph. ConvAndCountDates drives the
' work: it scans patternAllocations for days whose value is not -1 and records the first and last
' such date. It then runs, in order, the inclusive day span, the building of each pattern's on/off
' time strings, the per-pattern minute sums, a second walk that adds each allocated day's pattern
' minutes, and a reset. The class-level totals carry results from one step to the next, so that
' call order is required. Two small functions convert a tariff and compute a running cost.
Imports Microsoft.VisualBasic.Compatibility.VB6

Public Class CalculateKwph

#Region "Variable Declarations"

    Private yrs(3) As String
    ''' <summary>
    ''' Indexed as (time slot, pattern): only slots 0 to 4 and patterns 0 to 7 are filled, each
    ''' holding an "hour:minute" string; hourOffMinOff has the same layout.
    ''' </summary>
    Private hourOnMinOn(16, 8) As String
    Private hourOffMinOff(16, 8) As String
    Private TotalMinsSp1 As Integer
    Private TotalMinsSp2 As Integer
    Private TotalMinsSp3 As Integer
    Private TotalMinsSp4 As Integer
    Private TotalMinsSp5 As Integer
    Private TotalMinsSp6 As Integer
    Private TotalMinsSp7 As Integer
    Private TotalMinsSp8 As Integer
    Private holdpat(732) As String
    ''' <summary>
    ''' Running sum of the pattern minutes over every allocated day; CountNoOfDates reads it and
    ''' resets it to zero.
    ''' </summary>
    Private TotalCalendarMins As Integer
    Private firstdate As Date
    ''' <summary>
    ''' Inclusive number of days from firstdate to lastdate, set by calculateNoOfDays.
    ''' </summary>
    Private DiffInDates As Integer
    Private lastdate As Date
    Private totalhrs As Decimal
    Private datecountkwph As Integer = 0

#End Region

    ''' <summary>
    ''' Divides by 100, e.g. 15 becomes 0.15.
    ''' </summary>
    Public Function DoConvTariff(ByVal Tariff As Decimal) As Decimal
        DoConvTariff = Tariff / 100
    End Function

    Public Sub ConvAndCountDates()

        Dim I, J, K As Short
        Dim X As Short = 0
        combyear()
        ' ConvFirst_And_Lastdate sets firstdate only when ayindex is 0, so the index must restart
        ' before the scan.
        ayindex = 0
        datecountkwph = 0

        For K = 0 To 3
            For J = 1 To 12
                For I = 0 To 30
                    ' The loops run year, then month, then day, so lastdate ends as the last
                    ' allocated day in that order.
                    If patternAllocations(I, J, K) <> -1 Then
                        datecountkwph = datecountkwph + 1
                        ConvFirst_And_Lastdate(I, J, K)
                    End If
                Next I
            Next J
        Next K

        ' Both checks run after the scan, so firstdate and lastdate are already set when a message
        ' appears and the method returns without opening the form.
        If datecountkwph > 732 Then
            MsgBox("There is a maximum of 732 dates which can be stored in a file." & vbNewLine & "This number has been exceeded, please remove some dates.")
            Exit Sub
        End If

        If datecountkwph = 0 Then
            MsgBox("There are no dates selected.")
            Exit Sub
        End If

        calculateNoOfDays(firstdate, lastdate)

        ' The time strings must exist before ConvMinsToHours parses them.
        GetTimesFromSp()

        ConvMinsToHours()

        CountNoOfDates()

        ' The per-pattern totals are cleared only after CountNoOfDates has used them, so the next
        ' run starts from zero.
        initialiseMinsStorage()

        FrmCalcKph.ShowDialog()
    End Sub

    Public Sub GetTimesFromSp()
        Try

            Dim I As Short
            For I = 0 To 4
                ' Joins the slot's hour and minute for each of the eight patterns, e.g. 8 and 30
                ' give "8:30".
                hourOnMinOn(I, 0) = hourOn(I, 0) & ":" & minOn(I, 0)
                hourOffMinOff(I, 0) = hourOff(I, 0) & ":" & minOff(I, 0)

                hourOnMinOn(I, 1) = hourOn(I, 1) & ":" & minOn(I, 1)
                hourOffMinOff(I, 1) = hourOff(I, 1) & ":" & minOff(I, 1)

                hourOnMinOn(I, 2) = hourOn(I, 2) & ":" & minOn(I, 2)
                hourOffMinOff(I, 2) = hourOff(I, 2) & ":" & minOff(I, 2)

                hourOnMinOn(I, 3) = hourOn(I, 3) & ":" & minOn(I, 3)
                hourOffMinOff(I, 3) = hourOff(I, 3) & ":" & minOff(I, 3)

                hourOnMinOn(I, 4) = hourOn(I, 4) & ":" & minOn(I, 4)
                hourOffMinOff(I, 4) = hourOff(I, 4) & ":" & minOff(I, 4)

                hourOnMinOn(I, 5) = hourOn(I, 5) & ":" & minOn(I, 5)
                hourOffMinOff(I, 5) = hourOff(I, 5) & ":" & minOff(I, 5)

                hourOnMinOn(I, 6) = hourOn(I, 6) & ":" & minOn(I, 6)
                hourOffMinOff(I, 6) = hourOff(I, 6) & ":" & minOff(I, 6)

                hourOnMinOn(I, 7) = hourOn(I, 7) & ":" & minOn(I, 7)
                hourOffMinOff(I, 7) = hourOff(I, 7) & ":" & minOff(I, 7)

            Next
        Catch
        End Try
    End Sub

    Public Sub ConvMinsToHours()
        Try
            Dim I As Short
            Dim startDate1, endDate1, startDate2, endDate2, startDate3, endDate3, startDate4, endDate4, startDate5, _
            endDate5, startDate6, endDate6, startDate7, endDate7, startdate8, enddate8 As Date
            Dim TS1, TS2, TS3, TS4, TS5, TS6, TS7, TS8 As TimeSpan

            For I = 0 To 4
                ' A slot whose on-time string contains "_" ends the scan for this pattern, so
                ' later slots are ignored.
                If InStr(hourOnMinOn(I, 0), "_", CompareMethod.Binary) > 0 Then Exit For
                startdate1 = DateTime.Parse(hourOnMinOn(I, 0))
                endDate1 = DateTime.Parse(hourOffMinOff(I, 0))
                Dim diff As System.TimeSpan = endDate1.Subtract(startdate1)
                ' Duration takes the absolute value, so the sign does not depend on which time
                ' comes first; e.g. 08:00 on and 10:30 off gives 150 minutes.
                TS1 = diff.Duration
                CalculateMin4Sp1(TS1)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 1), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate2 = DateTime.Parse(hourOnMinOn(I, 1))
                endDate2 = DateTime.Parse(hourOffMinOff(I, 1))
                Dim diff As System.TimeSpan = endDate2.Subtract(startDate2)
                TS2 = diff.Duration
                CalculateMin4Sp2(TS2)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 2), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate3 = DateTime.Parse(hourOnMinOn(I, 2))
                endDate3 = DateTime.Parse(hourOffMinOff(I, 2))
                Dim diff As System.TimeSpan = endDate3.Subtract(startDate3)
                TS3 = diff.Duration
                CalculateMin4Sp3(TS3)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 3), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate4 = DateTime.Parse(hourOnMinOn(I, 3))
                endDate4 = DateTime.Parse(hourOffMinOff(I, 3))
                Dim diff As System.TimeSpan = endDate4.Subtract(startDate4)
                TS4 = diff.Duration
                CalculateMin4Sp4(TS4)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 4), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate5 = DateTime.Parse(hourOnMinOn(I, 4))
                endDate5 = DateTime.Parse(hourOffMinOff(I, 4))
                Dim diff As System.TimeSpan = endDate5.Subtract(startDate5)
                TS5 = diff.Duration
                CalculateMin4Sp5(TS5)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 5), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate6 = DateTime.Parse(hourOnMinOn(I, 5))
                endDate6 = DateTime.Parse(hourOffMinOff(I, 5))
                Dim diff As System.TimeSpan = endDate6.Subtract(startDate6)
                TS6 = diff.Duration
                CalculateMin4Sp6(TS6)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 6), "_", CompareMethod.Binary) > 0 Then Exit For
                startDate7 = DateTime.Parse(hourOnMinOn(I, 6))
                endDate7 = DateTime.Parse(hourOffMinOff(I, 6))
                Dim diff As System.TimeSpan = endDate7.Subtract(startDate7)
                TS7 = diff.Duration
                CalculateMin4Sp7(TS7)
            Next

            For I = 0 To 4
                If InStr(hourOnMinOn(I, 7), "_", CompareMethod.Binary) > 0 Then Exit For
                startdate8 = DateTime.Parse(hourOnMinOn(I, 7))
                enddate8 = DateTime.Parse(hourOffMinOff(I, 7))
                Dim diff As System.TimeSpan = enddate8.Subtract(startdate8)
                TS8 = diff.Duration
                CalculateMin4Sp8(TS8)
            Next
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' sp holds a pattern number 0 to 7 as text and is compared numerically; any other value adds
    ''' nothing.
    ''' </summary>
    Public Sub CalculateSwitchPatternMins(ByRef sp As String)
        If sp = 0 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp1
        ElseIf sp = 1 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp2
        ElseIf sp = 2 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp3
        ElseIf sp = 3 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp4
        ElseIf sp = 4 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp5
        ElseIf sp = 5 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp6
        ElseIf sp = 6 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp7
        ElseIf sp = 7 Then
            TotalCalendarMins = TotalCalendarMins + TotalMinsSp8
        End If

    End Sub

    Sub ConvFirst_And_Lastdate(ByVal Iday As String, ByVal Imonth As String, ByVal Iyear As String)

        ' ReDim without Preserve rebuilds calendates at ayindex + 1 elements each call.
        ReDim calendates(ayindex)
        ' Iday arrives as the zero-based day index, so "0" becomes 1 and then "01" after padding.
        Iday = Iday + 1

        If Len(Iday) = 1 Then Iday = "0" & Iday
        If Len(Imonth) = 1 Then Imonth = "0" & Imonth

        ' The year index 0 to 3 is replaced by the matching selected_Year entry, padded to two
        ' characters if needed.
        If Iyear = "0" Then
            If Len(selected_Year(0)) = 1 Then
                Iyear = "0" & selected_Year(0)
            Else
                Iyear = selected_Year(0)
            End If
        ElseIf Iyear = "1" Then
            If Len(selected_Year(1)) = 1 Then
                Iyear = "0" & selected_Year(1)
            Else
                Iyear = selected_Year(1)
            End If
        ElseIf Iyear = "2" Then
            If Len(selected_Year(2)) = 1 Then
                Iyear = "0" & selected_Year(2)
            Else
                Iyear = selected_Year(2)
            End If
        ElseIf Iyear = "3" Then
            If Len(selected_Year(3)) = 1 Then
                Iyear = "0" & selected_Year(3)
            Else
                Iyear = selected_Year(3)
            End If
        End If

        If ayindex = 0 Then
            ' The text is day/month/year and CDate reads it under the current culture.
            firstdate = CDate(Iday & "/" & Imonth & "/" & Iyear)
        End If

        calendates(ayindex) = Iday & "/" & Imonth & "/" & Iyear
        lastdate = CDate(calendates(ayindex))
        ayindex = ayindex + 1
    End Sub

    ''' <summary>
    ''' The span counts both ends, e.g. 01/03 to 03/03 gives DateDiff 2 plus 1, or 3 days.
    ''' </summary>
    Public Sub calculateNoOfDays(ByVal fdate As Date, ByVal ldate As Date)
        Try
            DiffInDates = DateDiff(DateInterval.Day, fdate, ldate)
            DiffInDates = DiffInDates + 1
            FrmCalcKph.lblnOfdays.Text = datecountkwph
            FrmCalcKph.GrpBoxkph.Text = "Calendar Calculation for" & Space(1) & DiffInDates & Space(1) & "days"
        Catch
        End Try
    End Sub

#Region "Calculate SwitchPods start min AND end min."
    Private Sub CalculateMin4Sp1(ByVal ts As TimeSpan)
        Try
            ' CInt rounds the fractional minutes to the nearest whole number before adding.
            TotalMinsSp1 = TotalMinsSp1 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp2(ByVal ts As TimeSpan)
        Try
            TotalMinsSp2 = TotalMinsSp2 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp3(ByVal ts As TimeSpan)
        Try
            TotalMinsSp3 = TotalMinsSp3 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp4(ByVal ts As TimeSpan)
        Try
            TotalMinsSp4 = TotalMinsSp4 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp5(ByVal ts As TimeSpan)
        Try
            TotalMinsSp5 = TotalMinsSp5 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp6(ByVal ts As TimeSpan)
        Try
            TotalMinsSp6 = TotalMinsSp6 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp7(ByVal ts As TimeSpan)
        Try
            TotalMinsSp7 = TotalMinsSp7 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub

    Private Sub CalculateMin4Sp8(ByVal ts As TimeSpan)
        Try
            TotalMinsSp8 = TotalMinsSp8 + CInt(ts.TotalMinutes.ToString)

        Catch
        End Try
    End Sub
#End Region

    Public Sub CountNoOfDates()
        Dim I As Short
        Dim dt as dAte = Nothing
        Dim c As String = ""
        Dim BoolLooperHold As Boolean
        Dim Z As Short
        Dim HoldISomePats As String
        Dim x As Short
        Dim YearStartVal As Short = 1
        Dim monthStartVal As Short = 0
        Dim yearStartCoumt As Short = 0
        Dim TotSwitchBySby As Integer
        

        ' 46 × 16 gives 736 calls, enough to cover the 732-date maximum; the DoEvents loop lets
        ' the form handle messages between batches.
        For I = 0 To 45
            For X = 1 To 1000
                Application.DoEvents()
            Next X

            For Z = 0 To 15
                BoolLooperHold = False
                ' The three ByRef arguments act as a cursor, starting at day index 0, month 1 and
                ' year index 0, which each call advances past the day it finds.
                HoldISomePats = getNextDayForCalc(yearStartCoumt, YearStartVal, monthStartVal)

            Next Z

        Next I

        FrmCalcKph.lblmins.Text = TotalCalendarMins


        ' Decimal division keeps fractions, e.g. 900 minutes gives 15 hours.
        totalhrs = (TotalCalendarMins / 60)
        FrmCalcKph.lblcalhr.Text = totalhrs
        ' Standby hours are the span's full hours minus on hours, e.g. 3 days and 15 hours give 72
        ' − 15 = 57.
        TotSwitchBySby = ((DiffInDates * 24) - totalhrs)
        FrmCalcKph.lblcalsby.Text = TotSwitchBySby
        ' Clearing the shared totals here keeps a later run from adding to these results.
        datecountkwph = 0
        TotSwitchBySby = 0
        totalhrs = 0
        TotalCalendarMins = 0
    End Sub

    ''' <summary>
    ''' Finds the next allocated day at or after the cursor, adds that day's pattern minutes to
    ''' TotalCalendarMins and moves the cursor on; it returns an empty string once no allocated day
    ''' remains.
    ''' </summary>
    Public Function getNextDayForCalc(ByRef daycount As Short, ByRef monthcount As Short, ByRef yearcount As Short) As String
        Dim d As Short
        Dim m As Short
        Dim y As Short
        Dim YearStartVal As Short
        Dim SwitchPodsCopied As Short = 0
        Dim HoldISomePats(731) As Integer
        Dim continueloop As Boolean = True
        Dim HoldAcrossYrs1 As Object
        Dim HoldAcrossYrs As String
        Dim HoldISomePats2 As String
        If y = mainWindow.YearCbo.Items.Count - 1 And m = 12 And d = 30 Then

            getNextDayForCalc = ""


            Exit Function
        End If

        YearStartVal = yearcount

        For y = YearStartVal To mainWindow.YearCbo.Items.Count - 1
            For m = 1 To 12
                ' continueloop is true only on the first pass, so the month and day loops start at
                ' the cursor and then run normally.
                If continueloop = True Then
                    m = monthcount
                End If
                For d = 0 To 30
                    If continueloop = True Then
                        d = daycount
                    End If

                    continueloop = False
                    If patternAllocations(d, m, y) <> -1 Then
                        HoldAcrossYrs1 = GetItemString(mainWindow.YearCbo, y)
                        HoldAcrossYrs = Microsoft.VisualBasic.Right(HoldAcrossYrs1, 2)
                        ' Packs day, month, two-digit year and pattern number into a
                        ' four-character string of character codes.
                        getNextDayForCalc = Chr(d + 1) & Chr(m) & Chr(CInt(HoldAcrossYrs)) & Chr(Val(patternAllocations(d, m, y)))
                        HoldISomePats(SwitchPodsCopied) = patternAllocations(d, m, y)
                        HoldISomePats2 = HoldISomePats(SwitchPodsCopied)
                        CalculateSwitchPatternMins(HoldISomePats2)
                        SwitchPodsCopied = SwitchPodsCopied + 1

                        ' The cursor points to the next day: day index 31 rolls to 0 with the next
                        ' month, and month 13 rolls to 1 with the next year; e.g. day 30, month
                        ' 12, year 0 becomes day 0, month 1, year 1.
                        daycount = d + 1
                        monthcount = m
                        yearcount = y

                        If daycount = 31 Then
                            daycount = 0
                            monthcount = monthcount + 1
                        End If
                        If monthcount = 13 Then
                            monthcount = 1
                            yearcount = yearcount + 1
                        End If

                        Exit Function
                    End If
                Next d
            Next m
        Next y
        getNextDayForCalc = ""
    End Function

    ''' <summary>
    ''' Watts times hours divided by 1000 gives kilowatt hours, then times rate; e.g. 100 W for 10 h
    ''' at 0.15 gives 0.15.
    ''' </summary>
    Public Function DoRunning_And_StandbyCost(ByVal watts As Decimal, ByVal hours As Decimal, ByVal rate As Decimal) As Decimal
        DoRunning_And_StandbyCost = ((watts * (hours / 1000)) * rate)
    End Function

    Public Sub initialiseMinsStorage()
        TotalCalendarMins = 0
        TotalMinsSp1 = 0
        TotalMinsSp2 = 0
        TotalMinsSp3 = 0
        TotalMinsSp4 = 0
        TotalMinsSp5 = 0
        TotalMinsSp6 = 0
        TotalMinsSp7 = 0
        TotalMinsSp8 = 0
    End Sub

End Class
