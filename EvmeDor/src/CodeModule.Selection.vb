Option Strict Off
Option Explicit On


Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module CodeModule
    '****************************************************
    'Purpose: Alocation lamp pattern module. Working storage and some
    'functions and procedures
    '****************************************************
    '*****************************************************************************************
    Public Const masterUser As String = "1778264726"
    Public Const masterPwd As String = "177826821"
    '*****************************************************************************************

    ' The next arrays are used to create the Lamp pattern allocatio calendar

    Sub deselectThisLabel(ByRef ctl As System.Windows.Forms.Label, ByRef d As Short, ByRef m As Short) '28/4/2006

        ' This function handles the mouse and the keyboard arrow keys
        ' Taking them off of a selected field.....6 cases to consider
        ' mouse could be dragging a selection and (or) the
        ' the particular label was selected.
        ' the particular label was previously unselected
        ' it deselects those label depending on the value set to SELECTED

        Dim c As Short ' counter field
        Dim m1 As Short ' month number decoded from label name
        Dim pat As Integer 'local used to suppress asteriks removal unnesaccarily

        Debug.Print("deselected")
        ctl.Tag = "" 'remove tag from calendar cell, controls the selection process

        pat = patternAllocations(d, m, mainWindow.YearCbo.SelectedIndex)
        If pat > -1 Then 'copy back to the calender selection
            ctl.BackColor = mainWindow.Legend(pat).BackColor
        Else
            ctl.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000B) 'clear back
        End If
        ' figure out which month the original pattern was selected from
        Select Case UCase(ctl.Name)

            Case "_JANLBL_0"
                m1 = 1
                For c = 0 To 30
                    If mainWindow.JanLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next

            Case "_FEBLBL_0"
                m1 = 2
                For c = 0 To 27
                    If mainWindow.FebLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_MARLBL_0"
                m1 = 3
                For c = 0 To 30
                    If mainWindow.MarLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_APRLBL_0"
                m1 = 4
                For c = 0 To 29
                    If mainWindow.AprLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_MAYLBL_0"
                m1 = 5
                For c = 0 To 30
                    If mainWindow.MayLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_JUNLBL_0"
                m1 = 6
                For c = 0 To 29
                    If mainWindow.JunLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_JULLBL_0"
                m1 = 7
                For c = 0 To 30
                    If mainWindow.JulLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_AUGLBL_0"
                m1 = 8
                For c = 0 To 30
                    If mainWindow.AugLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_SEPLBL_0"
                m1 = 9
                For c = 0 To 29
                    If mainWindow.SepLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_OCTLBL_0"
                m1 = 10
                For c = 0 To 30
                    If mainWindow.OctLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_NOVLBL_0"
                m1 = 11
                For c = 0 To 29
                    If mainWindow.NovLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1
                Next
            Case "_DECLBL_0"
                m1 = 12
                For c = 0 To 30
                    If mainWindow.DecLbl(c).Tag Is "" Then selectionAllocations(c, m1, mainWindow.YearCbo.SelectedIndex) = -1

                Next
        End Select
    End Sub
    Sub clearAllSelections()
        Dim c As Short ' counter
        Dim m As Short  ' month number,target month number
        Dim ctl As System.Windows.Forms.Label
        ' clear calendar pallet labels
        For c = 0 To 30
            ctl = mainWindow.JanLbl(c) ' clear Jan labels
            m = 1
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.MarLbl(c)
            m = 3
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.MayLbl(c)
            m = 5
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.JulLbl(c)
            m = 7
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.AugLbl(c)
            m = 8
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.OctLbl(c)
            m = 10
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.DecLbl(c)
            m = 12
            deselectThisLabel(ctl, c, m)
        Next
        For c = 0 To 29
            ctl = mainWindow.AprLbl(c)
            m = 4
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.JunLbl(c)
            m = 6
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.SepLbl(c)
            m = 9
            deselectThisLabel(ctl, c, m)
            ctl = mainWindow.NovLbl(c)
            m = 11
            deselectThisLabel(ctl, c, m)
        Next
        For c = 0 To 27
            ctl = mainWindow.FebLbl(c)
            m = 2
            deselectThisLabel(ctl, c, m)

        Next
        If Val(VB6.GetItemString(mainWindow.YearCbo, mainWindow.YearCbo.SelectedIndex)) Mod 4 = 0 Then
            ctl = mainWindow.FebLbl(28)
            deselectThisLabel(ctl, 28, 2)
        End If
        initialiseSelectionArray() ' clear all selections
    End Sub
    Sub initialiseSelectionArray()
        Dim i As Short ' index for month list box
        Dim d As Short ' index for day variable
        Dim mn As Short 'index for month variable
        For i = 0 To 4
            For d = 0 To 30
                For mn = 1 To 12
                    selectionAllocations(d, mn, i) = 0 ' set all to not selected lamp pattern
                    ' no need to set label colour and tag as they were never seen by the USR
                Next
            Next
        Next
    End Sub
    Sub copySelectionArrayToAllocation(ByRef idx As Short)
        Dim yrIdx As Short ' index for siumulation year
        Dim d As Short ' index for day variable
        Dim mn As Short 'index for month variable
        For yrIdx = 0 To 4
            For d = 0 To 30
                For mn = 1 To 12 ' loop through selection array
                    If selectionAllocations(d, mn, yrIdx) = 1 Then ' is it eligble
                        patternAllocations(d, mn, yrIdx) = idx ' copy selection apttern to allocation
                    End If
                Next
            Next
        Next
    End Sub
    Sub resetSelectedCells()
        Dim yrIdx As Short ' index for siumulation year
        Dim d As Short ' index for day variable
        Dim mn As Short 'index for month variable
        For yrIdx = 0 To 4
            For d = 0 To 30
                For mn = 1 To 12 ' loop through selection array
                    If selectionAllocations(d, mn, yrIdx) = 1 Then ' is it eligble
                        patternAllocations(d, mn, yrIdx) = -1 ' clearallocation annd selection
                    End If
                Next
            Next
        Next
    End Sub

    Sub allocatePattern(ByRef lbl As System.Windows.Forms.Label, ByRef d As Short, ByRef m As Short, ByRef idx As Short) '25/12'05
        ' Rewritten 25/12/05 Allows to cope with multiple selections

        copyAllocationToBackup()
        If lbl.Tag Is "S" Then
            selectedDrop(idx)
        Else
            lbl.BackColor = mainWindow.Legend(idx).BackColor
            patternAllocations(d, m, mainWindow.YearCbo.SelectedIndex) = idx ' populate data structure

        End If
        clearAllSelections()
    End Sub
    Sub selectedDrop(ByRef idx As Short)
        copySelectionArrayToAllocation(idx)
        ApplyPatternAllocation(mainWindow.YearCbo.SelectedIndex)
    End Sub
    Sub InstallPatterns() 'Populate controls with pattern data from the haed of the pattern file
        Dim i As Short
        arrowKeyPressed = True
        For i = 0 To 4
            mainWindow.HourOn1(i).Text = hourOn(i, 0)
            mainWindow.HourOff1(i).Text = hourOff(i, 0)
            mainWindow.MinOn1(i).Text = minOn(i, 0)
            mainWindow.MinOff1(i).Text = minOff(i, 0)

            mainWindow.HourOn2(i).Text = hourOn(i, 1)
            mainWindow.HourOff2(i).Text = hourOff(i, 1)
            mainWindow.MinOn2(i).Text = minOn(i, 1)
            mainWindow.MinOff2(i).Text = minOff(i, 1)

            mainWindow.HourOn3(i).Text = hourOn(i, 2)
            mainWindow.HourOff3(i).Text = hourOff(i, 2)
            mainWindow.MinOn3(i).Text = minOn(i, 2)
            mainWindow.MinOff3(i).Text = minOff(i, 2)

            mainWindow.HourOn4(i).Text = hourOn(i, 3)
            mainWindow.HourOff4(i).Text = hourOff(i, 3)
            mainWindow.MinOn4(i).Text = minOn(i, 3)
            mainWindow.MinOff4(i).Text = minOff(i, 3)

            mainWindow.HourOn5(i).Text = hourOn(i, 4)
            mainWindow.HourOff5(i).Text = hourOff(i, 4)
            mainWindow.MinOn5(i).Text = minOn(i, 4)
            mainWindow.MinOff5(i).Text = minOff(i, 4)

            mainWindow.HourOn6(i).Text = hourOn(i, 5)
            mainWindow.HourOff6(i).Text = hourOff(i, 5)
            mainWindow.MinOn6(i).Text = minOn(i, 5)
            mainWindow.MinOff6(i).Text = minOff(i, 5)

            mainWindow.HourOn7(i).Text = hourOn(i, 6)
            mainWindow.HourOff7(i).Text = hourOff(i, 6)
            mainWindow.MinOn7(i).Text = minOn(i, 6)
            mainWindow.MinOff7(i).Text = minOff(i, 6)

            mainWindow.HourOn8(i).Text = hourOn(i, 7)
            mainWindow.HourOff8(i).Text = hourOff(i, 7)
            mainWindow.MinOn8(i).Text = minOn(i, 7)
            mainWindow.MinOff8(i).Text = minOff(i, 7)

        Next
        arrowKeyPressed = False
    End Sub
    Sub ApplyPatternAllocation(ByRef yrIndex As Short) 'This version searches for each month using arrays
        Dim i As Short
        ' each pattern field contains the index of the lamp pattern
        Try
            If yrIndex < 0 Then Exit Sub
            initialiseColours()
            For i = 0 To 30 'there is a max of 31 positions on the month calendar
                If patternAllocations(i, 1, yrIndex) <> -1 Then mainWindow.JanLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 1, yrIndex)).BackColor
                If patternAllocations(i, 3, yrIndex) <> -1 Then mainWindow.MarLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 3, yrIndex)).BackColor
                If patternAllocations(i, 5, yrIndex) <> -1 Then mainWindow.MayLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 5, yrIndex)).BackColor
                If patternAllocations(i, 7, yrIndex) <> -1 Then mainWindow.JulLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 7, yrIndex)).BackColor
                If patternAllocations(i, 8, yrIndex) <> -1 Then mainWindow.AugLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 8, yrIndex)).BackColor
                If patternAllocations(i, 10, yrIndex) <> -1 Then mainWindow.OctLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 10, yrIndex)).BackColor
                If patternAllocations(i, 12, yrIndex) <> -1 Then mainWindow.DecLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 12, yrIndex)).BackColor


            Next
            For i = 0 To 29 ' 30 for April June, September and November
                If patternAllocations(i, 4, yrIndex) <> -1 Then mainWindow.AprLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 4, yrIndex)).BackColor
                If patternAllocations(i, 6, yrIndex) <> -1 Then mainWindow.JunLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 6, yrIndex)).BackColor
                If patternAllocations(i, 9, yrIndex) <> -1 Then mainWindow.SepLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 9, yrIndex)).BackColor
                If patternAllocations(i, 11, yrIndex) <> -1 Then mainWindow.NovLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 11, yrIndex)).BackColor

            Next
            For i = 0 To 27 ' for nprmpal year the other enties for february are disabled
                If patternAllocations(i, 2, yrIndex) <> -1 Then mainWindow.FebLbl(i).BackColor = mainWindow.Legend(patternAllocations(i, 2, yrIndex)).BackColor

            Next
            If Val(VB6.GetItemString(mainWindow.YearCbo, mainWindow.YearCbo.SelectedIndex)) Mod 4 = 0 Then ' for leap year there are 29 days on February
                If patternAllocations(i, 2, yrIndex) <> -1 Then mainWindow.FebLbl(28).BackColor = mainWindow.Legend(patternAllocations(28, 2, yrIndex)).BackColor

            End If
        Catch excep As Exception
            Recordbug("Apply pattern Allocation", excep.Message)

        End Try

    End Sub

    Sub save(ByRef filename As String)
        ' Output sequences are as follows
        ' - The central year
        ' the pattern allocation calender for the four years and the current year
        ' the pattern definition array
        ' the legend texts
        Dim d, m, yr, handle As Short
        Try
            ' Save the central year first
            handle = FreeFile()
            FileOpen(handle, filename, OpenMode.Output)
            PrintLine(handle, VB6.GetItemString(mainWindow.YearCbo, 0))

            ' Output the allocation calendar
            For d = 0 To 30
                For m = 1 To 12
                    For yr = 0 To 4 'for ever other year
                        PrintLine(handle, patternAllocations(d, m, yr))
                    Next yr
                Next m
            Next d
            ' Now the pattern definition...hours and minutes
            For yr = 0 To 4
                For d = 0 To 7
                    PrintLine(handle, hourOn(yr, d))
                    PrintLine(handle, hourOff(yr, d))
                    PrintLine(handle, minOn(yr, d))
                    PrintLine(handle, minOff(yr, d))
                Next
            Next
            ' Now the legend
            For d = 0 To 7
                PrintLine(handle, mainWindow.PatternLabelTxt(d).Text)
            Next d

            FileClose(handle)
            mainWindow.Text = winTitle & " :" & getFilename(filename)
        Catch excep As Exception
            Recordbug("Save file", excep.Message)

            FileClose(handle)
            Exit Sub

        End Try
    End Sub
    Function getFilename(ByRef filename As String) As String
        Dim i As Short
        getFilename = ""
        For i = Len(filename) To 1 Step -1
            If Mid(filename, i, 1) = "\" Then Exit For
            getFilename = Mid(filename, i, 1) & getFilename
        Next
    End Function

    Function convert1(ByRef pwd As String) As String ' converts passwords
        'This si a one way coding
        ' reduneMod9
        Dim idx, i, root As Short
        convert1 = ""
        For idx = 1 To Len(pwd)
            i = Asc(Mid(pwd, idx, 1)) ' get the ASCII code for the current charater
            root = getRoot(i)
            While root > 9
                root = getRoot(root)
            End While
            convert1 = convert1 & Trim(Str(root))
        Next

    End Function
    Function compare(ByRef usr As String, ByRef pwd As String) As Boolean
        ' compares the usr name and passwords entered with the
        ' values stored in the pod connect database.
        ' if possitive selects the users priviledges

        Dim x As Short
        If usr = masterUser And pwd = masterPwd Then
            compare = True
            adminUsr = True
        Else
            For x = 1 To UBound(users)
                If users(x) = usr And pwds(x) = pwd Then
                    compare = True
                    Exit Function
                End If
            Next
            compare = False
        End If

    End Function
    Function getRoot(ByRef i As Short) As Short

        ' reduce modulo 9
        getRoot = i
        If i > 9 Then ' sum the decimal digits
            Dim str1 As String
            Dim v As Short
            Dim idx As Short
            str1 = Str(i)
            For idx = 1 To Len(str1)
                v = v + Val(Mid(str1, idx, 1))
            Next
            getRoot = v

        End If
    End Function

End Module
