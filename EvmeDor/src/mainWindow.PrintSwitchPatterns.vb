' Prints a single page listing eight switching patterns as they currently stand in the form's text
' boxes. When the PDSwitchPattern1 print document raises its page event, the handler draws a bold
' title and then one line per pattern. Each pattern line is built from a label box and five on/off
' time pairs, read from the matching HourOnN, MinOnN, HourOffN and MinOffN control arrays. A
' timestamp is drawn last, near the page bottom. Layout uses a running y coordinate that starts at
' the top margin and grows by a fixed gap after each line. Each print reads the controls afresh
' and stops after one page.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.data
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per printed page. Because HasMorePages is set to False at the end, a print job on
    ''' this document produces exactly one page.
    ''' </summary>
    Private Sub PDSwitchPattern1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDSwitchPattern1.PrintPage
        ' Vertical position for the timestamp only. It is kept separate from topMargin, which
        ' serves as the running cursor for the title and pattern lines.
        Dim yPos As Single
        ' Title font. It is disposed and replaced by a smaller body font once the heading is
        ' drawn, so this variable holds two fonts in turn.
        Dim printFont As New System.Drawing.Font("Arial Narrow", 18, FontStyle.Bold)
        Dim leftMargin As Single
        Dim topMargin As Single

        Dim Line_gap As Single

        ' Fixed vertical step between printed lines, in the page graphics' default unit of
        ' hundredths of an inch, so each line sits 0.55 inch below the previous one.
        Line_gap = 55

        ' Layout starts from the margin rectangle supplied by the print system, so changing the
        ' document's page margins moves everything drawn here.
        leftMargin = e.MarginBounds.Left
        topMargin = e.MarginBounds.Top
        ' yPos begins at the bottom edge of the margin rectangle rather than the top, and the
        ' timestamp is later drawn one gap below it, inside the bottom margin.
        yPos = e.MarginBounds.Bottom

        ' Currentdate is a class member, so the stamp taken here outlives this handler and is
        ' overwritten each time a page is printed.
        Currentdate = Now

        ' The heading is drawn at the top-left corner of the margin area with the 18-point bold
        ' font.
        e.Graphics.DrawString("Switching Pattern Definitions", _
              printFont, Brushes.Black, leftMargin, topMargin)

        ' The title font is released before the variable is reassigned; otherwise its handle would
        ' be freed only by the garbage collector.
        printFont.Dispose()
        ' An 11-point regular body font is used for every pattern line and for the timestamp, and
        ' it is released at the end of the handler.
        printFont = New System.Drawing.Font("Arial Narrow", 11, FontStyle.Regular)
        ' Each pattern line below is one string: the pattern number, the label text, ten spaces,
        ' then five "On (h:m) / Off (h:m)" pairs separated by five spaces. Text is copied as typed
        ' with no checks, so HourOn1(0) holding "7" and MinOn1(0) holding "30" prints "On (7:30)",
        ' while empty boxes print "On (:)". DrawString from a point does not wrap, so a longer
        ' label pushes the pairs further right.
        topMargin = topMargin + Line_gap


        '''''''''''''''''' Switching Pattern No 1 '''''''''''''''''''''''''''
        e.Graphics.DrawString("1:  " & PatternLabelTxt(0).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn1(0).Text & ":" & MinOn1(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
                 & HourOff1(0).Text & ":" & MinOff1(0).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn1(1).Text & ":" & MinOn1(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff1(1).Text & ":" & MinOff1(1).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn1(2).Text & ":" & MinOn1(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff1(2).Text & ":" & MinOff1(2).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn1(3).Text & ":" & MinOn1(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff1(3).Text & ":" & MinOff1(3).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn1(4).Text & ":" & MinOn1(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff1(4).Text & ":" & MinOff1(4).Text & ")", _
                 printFont, Brushes.Black, leftMargin, topMargin)


        ' Pattern 1 was drawn at topMargin + 55, and each step adds another 55, so pattern N lands
        ' at topMargin + 55 × N. Pattern 2 uses index 1 of PatternLabelTxt and the HourOn2 family
        ' of arrays.
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 2 '''''''''''''''''''''''''''

        e.Graphics.DrawString("2:  " & PatternLabelTxt(1).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn2(0).Text & ":" & MinOn2(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
                 & HourOff2(0).Text & ":" & MinOff2(0).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn2(1).Text & ":" & MinOn2(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff2(1).Text & ":" & MinOff2(1).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn2(2).Text & ":" & MinOn2(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff2(2).Text & ":" & MinOff2(2).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn2(3).Text & ":" & MinOn2(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff2(3).Text & ":" & MinOff2(3).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn2(4).Text & ":" & MinOn2(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff2(4).Text & ":" & MinOff2(4).Text & ")", _
                 printFont, Brushes.Black, leftMargin, topMargin)

        ' Indexes differ between the label array and the numbered arrays: pattern 3 reads
        ' PatternLabelTxt(2) but HourOn3(0) through HourOn3(4).
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 3 '''''''''''''''''''''''''''

        e.Graphics.DrawString("3:  " & PatternLabelTxt(2).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn3(0).Text & ":" & MinOn3(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
                 & HourOff3(0).Text & ":" & MinOff3(0).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn3(1).Text & ":" & MinOn3(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff3(1).Text & ":" & MinOff3(1).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn3(2).Text & ":" & MinOn3(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff3(2).Text & ":" & MinOff3(2).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn3(3).Text & ":" & MinOn3(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff3(3).Text & ":" & MinOff3(3).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn3(4).Text & ":" & MinOn3(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff3(4).Text & ":" & MinOff3(4).Text & ")", _
                 printFont, Brushes.Black, leftMargin, topMargin)

        ' Pattern 4 sits at topMargin + 220, which is 320 when the top margin is 100.
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 4 '''''''''''''''''''''''''''

        e.Graphics.DrawString("4:  " & PatternLabelTxt(3).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn4(0).Text & ":" & MinOn4(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
                 & HourOff4(0).Text & ":" & MinOff4(0).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn4(1).Text & ":" & MinOn4(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff4(1).Text & ":" & MinOff4(1).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn4(2).Text & ":" & MinOn4(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff4(2).Text & ":" & MinOff4(2).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn4(3).Text & ":" & MinOn4(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff4(3).Text & ":" & MinOff4(3).Text & ")" & VB.Space(5) _
                 & "On" & VB.Space(1) & "(" & HourOn4(4).Text & ":" & MinOn4(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff4(4).Text & ":" & MinOff4(4).Text & ")", _
                 printFont, Brushes.Black, leftMargin, topMargin)

        ' Each pattern reads exactly five time pairs, indexes 0 to 4. A further element in any of
        ' these arrays would not appear unless another segment is added to the string.
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 5 '''''''''''''''''''''''''''

        e.Graphics.DrawString("5:  " & PatternLabelTxt(4).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn5(0).Text & ":" & MinOn5(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
               & HourOff5(0).Text & ":" & MinOff5(0).Text & ")" & VB.Space(5) _
               & "On" & VB.Space(1) & "(" & HourOn5(1).Text & ":" & MinOn5(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff5(1).Text & ":" & MinOff5(1).Text & ")" & VB.Space(5) _
               & "On" & VB.Space(1) & "(" & HourOn5(2).Text & ":" & MinOn5(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff5(2).Text & ":" & MinOff5(2).Text & ")" & VB.Space(5) _
               & "On" & VB.Space(1) & "(" & HourOn5(3).Text & ":" & MinOn5(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff5(3).Text & ":" & MinOff5(3).Text & ")" & VB.Space(5) _
               & "On" & VB.Space(1) & "(" & HourOn5(4).Text & ":" & MinOn5(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff5(4).Text & ":" & MinOff5(4).Text & ")", _
               printFont, Brushes.Black, leftMargin, topMargin)

        ' The eight blocks differ only in the number prefix, the PatternLabelTxt index and the
        ' array family. A change to the line format must therefore be repeated in all eight.
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 6 '''''''''''''''''''''''''''
        e.Graphics.DrawString("6:  " & PatternLabelTxt(5).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn6(0).Text & ":" & MinOn6(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
             & HourOff6(0).Text & ":" & MinOff6(0).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn6(1).Text & ":" & MinOn6(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff6(1).Text & ":" & MinOff6(1).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn6(2).Text & ":" & MinOn6(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff6(2).Text & ":" & MinOff6(2).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn6(3).Text & ":" & MinOn6(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff6(3).Text & ":" & MinOff6(3).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn6(4).Text & ":" & MinOn6(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff6(4).Text & ":" & MinOff6(4).Text & ")", _
             printFont, Brushes.Black, leftMargin, topMargin)

        ' Pattern 7 sits at topMargin + 385, which is 485 with a top margin of 100.
        topMargin = topMargin + Line_gap


        '''''''''''''''''' Switching Pattern No 7 '''''''''''''''''''''''''''
        e.Graphics.DrawString("7:  " & PatternLabelTxt(6).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn7(0).Text & ":" & MinOn7(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
             & HourOff7(0).Text & ":" & MinOff7(0).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn7(1).Text & ":" & MinOn7(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff7(1).Text & ":" & MinOff7(1).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn7(2).Text & ":" & MinOn7(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff7(2).Text & ":" & MinOff7(2).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn7(3).Text & ":" & MinOn7(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff7(3).Text & ":" & MinOff7(3).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn7(4).Text & ":" & MinOn7(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff7(4).Text & ":" & MinOff7(4).Text & ")", _
             printFont, Brushes.Black, leftMargin, topMargin)

        ' Pattern 8 is the last line, at topMargin + 440 (540 with a top margin of 100). The
        ' cursor is not advanced or read after this line.
        topMargin = topMargin + Line_gap

        '''''''''''''''''' Switching Pattern No 8 '''''''''''''''''''''''''''
        e.Graphics.DrawString("8:  " & PatternLabelTxt(7).Text & VB.Space(10) & "On" & VB.Space(1) & "(" & HourOn8(0).Text & ":" & MinOn8(0).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" _
             & HourOff8(0).Text & ":" & MinOff8(0).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn8(1).Text & ":" & MinOn8(1).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff8(1).Text & ":" & MinOff8(1).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn8(2).Text & ":" & MinOn8(2).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff8(2).Text & ":" & MinOff8(2).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn8(3).Text & ":" & MinOn8(3).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff8(3).Text & ":" & MinOff8(3).Text & ")" & VB.Space(5) _
             & "On" & VB.Space(1) & "(" & HourOn8(4).Text & ":" & MinOn8(4).Text & ")" & VB.Space(1) & "/" & VB.Space(1) & "Off" & VB.Space(1) & "(" & HourOff8(4).Text & ":" & MinOff8(4).Text & ")", _
             printFont, Brushes.Black, leftMargin, topMargin)


        ' The timestamp position is the bottom margin edge plus one gap, 55 units below
        ' MarginBounds.Bottom. It is therefore placed by the page size and margins, not by where
        ' the last pattern line ended.
        yPos = yPos + Line_gap

        ' Any conversion of Currentdate to text here happens implicitly, which Option Strict Off
        ' at the top of the file allows.
        e.Graphics.DrawString(Currentdate, printFont, Brushes.Black, leftMargin, yPos)
        ' Releases the body font. Brushes.Black is a shared system brush, so it is not disposed
        ' here.
        printFont.Dispose()

        ' Tells the print system that the job ends after this page.
        e.HasMorePages = False

    End Sub

End Class
