' Prints a snapshot of the SSTab1 tab control on one landscape page, and makes the schedule time
' boxes select their text when they get focus. PrintPreviewToolStripButton_Click and PrintPage
' both refresh m_PrintBitmap through GetFormImage before handing AllocDoc1 to a dialog.
' AllocDoc1_PrintPage then draws that bitmap between a title and a footer, so the bitmap must be
' captured before the document is previewed or printed. The GotFocus handlers cover the HourOff,
' HourOn, MinOff and MinOn boxes numbered 1 to 8 with suffixes 0 to 4, and each one selects its
' own text. The three PatternLabelTxt Leave handlers do nothing while downloading or fileopened is
' set. Otherwise they offer to clear and disable a group's times when its description is left
' empty, using the pattern arrays, the time-box arrays and DayVisible.
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports EvmeDor.Utils


Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a fresh snapshot of SSTab1 and opens it in the preview dialog. The preview raises
    ''' AllocDoc1.PrintPage, which draws m_PrintBitmap, so the snapshot must exist before ShowDialog
    ''' is called. Any exception from assigning or showing the dialog is reported in a message box
    ''' titled with the form's caption and is not passed on, for example when no printer can be
    ''' reached.
    ''' </summary>
    Public Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Landscape is set on the document's default settings before the preview opens, so each
        ' page the preview renders is laid out wide.
        AllocDoc1.DefaultPageSettings.Landscape = True

        ' The previous snapshot is disposed before it is replaced, so only one bitmap is alive per
        ' preview or print. The new one stays in m_PrintBitmap after the dialog closes and is
        ' freed on the next call.
        If m_PrintBitmap IsNot Nothing Then m_PrintBitmap.Dispose()
        m_PrintBitmap = GetFormImage()

        Try

            PDPreviewDialog1.Document = AllocDoc1
            ' ShowDialog blocks until the preview window closes. Every time the preview renders,
            ' it draws the bitmap already held in memory rather than capturing the control again.
            PDPreviewDialog1.ShowDialog()


        Catch ex As Exception
            MessageBox.Show("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Follows the same capture-then-print order as the preview button, but uses PrintDialog1. The
    ''' snapshot is taken before the dialog opens, so it shows the tab control as it looked when
    ''' this was called. An exception from the dialog or from printing is caught and ends the
    ''' attempt without a message.
    ''' </summary>
    Sub PrintPage()

        AllocDoc1.DefaultPageSettings.Landscape = True


        ' Both the print path and the preview path write the same m_PrintBitmap field that
        ' AllocDoc1_PrintPage reads, and both dispose the old bitmap first.
        If m_PrintBitmap IsNot Nothing Then m_PrintBitmap.Dispose()
        m_PrintBitmap = GetFormImage()

        Try

            ' Assigning the document ties the dialog to AllocDoc1's PrinterSettings, so the
            ' printer chosen in the dialog is the one Print uses.
            PrintDialog1.Document = AllocDoc1
            ' Cancelling or closing the dialog skips Print entirely, but the new snapshot is still
            ' kept in m_PrintBitmap.
            If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then AllocDoc1.Print()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies the pixels shown in SSTab1's client area into a new bitmap with a GDI BitBlt and
    ''' returns it. The caller owns the result and must dispose it, which the print paths do through
    ''' m_PrintBitmap. Only the client area is copied, so borders are left out. The bitmap is
    ''' created from the control's Graphics and takes its screen resolution, which later decides its
    ''' printed size.
    ''' </summary>
    Private Function GetFormImage() As Bitmap

        ' This function will paint the tab control to the device context specified.
        ' In our case, it will be a bitmap (in memory device context).
        ' It returns the bmp image of the tab control to the calling function.

        ' Used for converting the tab control image to a bitmap
        Dim FormGraphics As System.Drawing.Graphics
        Dim MemoryGraphics As Graphics
        Dim FormBitmap As Bitmap
        Dim PrintDC As IntPtr
        Dim FormDC As IntPtr

        ' Get the tab control's Graphics object
        FormGraphics = Me.SSTab1.CreateGraphics

        ' Create a bitmap whose physical dimensions are equal to the
        ' dimensions of the tab control.
        FormBitmap = New Bitmap(SSTab1.ClientSize.Width, SSTab1.ClientSize.Height, FormGraphics)

        ' Get the device context for the memory bitmap
        MemoryGraphics = Graphics.FromImage(FormBitmap)

        ' GetHdc locks a Graphics object: it cannot be drawn on until ReleaseHdc is called. This
        ' is why both handles are released before either Graphics is disposed.
        PrintDC = MemoryGraphics.GetHdc

        ' Get the DC for the screen bitmap
        FormDC = FormGraphics.GetHdc

        ' Copy the screen image into the memory bitmap
        BitBlt(PrintDC, _
               0, _
               0, _
               Me.SSTab1.ClientSize.Width, _
               Me.SSTab1.ClientSize.Height, _
               FormDC, _
               0, 0, SRCCOPY)


        ' Release the Graphics device context that we've created
        FormGraphics.ReleaseHdc(FormDC)
        ' Each GetHdc is paired with a ReleaseHdc on the same Graphics, so both device contexts
        ' obtained above are handed back.
        MemoryGraphics.ReleaseHdc(PrintDC)
        ' Disposing the two Graphics objects frees their contexts but leaves FormBitmap intact.
        ' MemoryGraphics only drew into the bitmap; it did not own it.
        FormGraphics.Dispose()
        MemoryGraphics.Dispose()

        ' Return the drawn bitmap
        Return FormBitmap

    End Function
    ''' <summary>
    ''' Lays out the single printed page: a bold title at the top-left margin corner, the SSTab1
    ''' snapshot below it, and a footer line below the bottom margin. Coordinates are in hundredths
    ''' of an inch, the default unit of the print Graphics. With one-inch margins on landscape
    ''' Letter (1100 by 850), MarginBounds runs from (100,100) to (1000,750).
    ''' </summary>
    Private Sub AllocDoc1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles AllocDoc1.PrintPage

        AllocDoc1.DefaultPageSettings.Landscape = True

        Dim YPos As Single
        Dim PrintFont As Font
        Dim vSpacing As Single
        Dim DtlSpacing As Single
        Dim LeftMgn As Single = Nothing
        Dim TopMgn As Single = Nothing

        ' vSpacing is the gap before the footer, and DtlSpacing is the step applied twice below
        ' the title. Both use the same hundredths-of-an-inch units as MarginBounds.
        vSpacing = CSng(50)
        DtlSpacing = CSng(20)
        ' YPos starts on the bottom margin line and moves down by vSpacing before the footer is
        ' drawn, so the footer sits inside the bottom margin. With MarginBounds.Bottom at 750, the
        ' footer is drawn at 800, half an inch lower.
        YPos = e.MarginBounds.Bottom
        ' The title and image both start from the MarginBounds corner, so changing the document's
        ' margins moves them together.
        LeftMgn = e.MarginBounds.Left
        TopMgn = e.MarginBounds.Top
        ' Currentdate is refreshed on every page event, so the footer shows when the page was
        ' rendered. A preview and a later print of the same snapshot can therefore show different
        ' times.
        Currentdate = VB.Now()

        ' Each Font is created just before its DrawString and disposed right after. A Font holds
        ' an unmanaged GDI handle, and this handler runs again for every preview render or print.
        PrintFont = New Font("Arial Narrow", 13, FontStyle.Bold)
        e.Graphics.DrawString("EvmeDor GSM", PrintFont, System.Drawing.Brushes.Black, LeftMgn, TopMgn)
        PrintFont.Dispose()


        ' Two DtlSpacing steps move the image 40 units below the title's top edge. With TopMgn at
        ' 100, the snapshot's top-left corner lands at (100,140), which leaves room for the
        ' 13-point title.
        TopMgn = TopMgn + DtlSpacing
        TopMgn = TopMgn + DtlSpacing
        ' Drawing at a point uses the bitmap's physical size, taken from its own resolution; it is
        ' not scaled to MarginBounds. A wide snapshot can therefore run past the right margin: 960
        ' pixels at 96 DPI is 10 inches, or 1000 units, against a margin width of 900.
        e.Graphics.DrawImage(m_PrintBitmap, LeftMgn, TopMgn)
        YPos = YPos + vSpacing
        PrintFont = New Font("Arial Narrow", 11, FontStyle.Regular)
        ' The footer joins the value in Currentdate, a fixed label and Printfilename, with ten
        ' spaces between each part. It is drawn in 11-point regular type at the left margin.
        e.Graphics.DrawString(Currentdate + Space(10) + "Lormenex" + Space(10) + Printfilename, PrintFont, System.Drawing.Brushes.Black, LeftMgn, YPos)
        PrintFont.Dispose()


        YPos = YPos + vSpacing
        ' Setting HasMorePages to False ends the document after this page, so every preview or
        ' print yields exactly one page whatever the snapshot's size.
        e.HasMorePages = False


    End Sub
    ''' <summary>
    ''' Selecting the whole text when a time box gets focus lets the user overwrite the old value
    ''' with a single entry instead of editing around it. The same one-line handler repeats for
    ''' every HourOff, HourOn, MinOff and MinOn box below.
    ''' </summary>
    Private Sub _HourOff1_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff1_0.GotFocus
        _HourOff1_0.SelectAll()
    End Sub
    Private Sub _HourOff1_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff1_1.GotFocus
        _HourOff1_1.SelectAll()
    End Sub
    Private Sub _HourOff1_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff1_2.GotFocus
        _HourOff1_2.SelectAll()
    End Sub
    Private Sub _HourOff1_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff1_3.GotFocus
        _HourOff1_3.SelectAll()
    End Sub
    Private Sub _HourOff1_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff1_4.GotFocus
        _HourOff1_4.SelectAll()
    End Sub
    ''' <summary>
    ''' Each handler names its own control in both the Handles clause and the SelectAll call rather
    ''' than using sender. Renaming a box therefore means changing both places in its handler.
    ''' </summary>
    Private Sub _HourOff2_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff2_0.GotFocus
        _HourOff2_0.SelectAll()
    End Sub
    Private Sub _HourOff2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff2_1.GotFocus
        _HourOff2_1.SelectAll()
    End Sub
    Private Sub _HourOff2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff2_2.GotFocus
        _HourOff2_2.SelectAll()
    End Sub
    Private Sub _HourOff2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff2_3.GotFocus
        _HourOff2_3.SelectAll()
    End Sub
    Private Sub _HourOff2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff2_4.GotFocus
        _HourOff2_4.SelectAll()
    End Sub
    Private Sub _HourOff3_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff3_0.GotFocus
        _HourOff3_0.SelectAll()
    End Sub
    Private Sub _HourOff3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff3_1.GotFocus
        _HourOff3_1.SelectAll()
    End Sub
    Private Sub _HourOff3_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff3_2.GotFocus
        _HourOff3_2.SelectAll()
    End Sub
    Private Sub _HourOff3_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff3_3.GotFocus
        _HourOff3_3.SelectAll()
    End Sub
    Private Sub _HourOff3_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff3_4.GotFocus
        _HourOff3_4.SelectAll()
    End Sub
    Private Sub _HourOff4_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff4_0.GotFocus
        _HourOff4_0.SelectAll()
    End Sub
    Private Sub _HourOff4_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff4_1.GotFocus
        _HourOff4_1.SelectAll()
    End Sub
    Private Sub _HourOff4_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff4_2.GotFocus
        _HourOff4_2.SelectAll()
    End Sub
    Private Sub _HourOff4_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff4_3.GotFocus
        _HourOff4_3.SelectAll()
    End Sub
    Private Sub _HourOff4_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff4_4.GotFocus
        _HourOff4_4.SelectAll()
    End Sub
    Private Sub _HourOff5_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff5_0.GotFocus
        _HourOff5_0.SelectAll()
    End Sub
    Private Sub _HourOff5_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff5_1.GotFocus
        _HourOff5_1.SelectAll()
    End Sub
    Private Sub _HourOff5_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff5_2.GotFocus
        _HourOff5_2.SelectAll()
    End Sub
    Private Sub _HourOff5_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff5_3.GotFocus
        _HourOff5_3.SelectAll()
    End Sub
    Private Sub _HourOff5_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff5_4.GotFocus
        _HourOff5_4.SelectAll()
    End Sub
    Private Sub _HourOff6_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff6_0.GotFocus
        _HourOff6_0.SelectAll()
    End Sub
    Private Sub _HourOff6_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff6_1.GotFocus
        _HourOff6_1.SelectAll()
    End Sub
    Private Sub _HourOff6_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff6_2.GotFocus
        _HourOff6_2.SelectAll()
    End Sub
    Private Sub _HourOff6_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff6_3.GotFocus
        _HourOff6_3.SelectAll()
    End Sub
    Private Sub _HourOff6_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff6_4.GotFocus
        _HourOff6_4.SelectAll()
    End Sub
    ''' <summary>
    ''' The numbers in the names run 1 to 8 and the suffixes 0 to 4, giving forty boxes of each kind
    ''' and 160 handlers across the four kinds.
    ''' </summary>
    Private Sub _HourOff7_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff7_0.GotFocus
        _HourOff7_0.SelectAll()
    End Sub
    Private Sub _HourOff7_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff7_1.GotFocus
        _HourOff7_1.SelectAll()
    End Sub
    Private Sub _HourOff7_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff7_2.GotFocus
        _HourOff7_2.SelectAll()
    End Sub
    Private Sub _HourOff7_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff7_3.GotFocus
        _HourOff7_3.SelectAll()
    End Sub
    Private Sub _HourOff7_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff7_4.GotFocus
        _HourOff7_4.SelectAll()
    End Sub
    Private Sub _HourOff8_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff8_0.GotFocus
        _HourOff8_0.SelectAll()
    End Sub
    Private Sub _HourOff8_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff8_1.GotFocus
        _HourOff8_1.SelectAll()
    End Sub
    Private Sub _HourOff8_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff8_2.GotFocus
        _HourOff8_2.SelectAll()
    End Sub
    Private Sub _HourOff8_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff8_3.GotFocus
        _HourOff8_3.SelectAll()
    End Sub
    Private Sub _HourOff8_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOff8_4.GotFocus
        _HourOff8_4.SelectAll()
    End Sub
    ''' <summary>
    ''' The HourOn handlers match the HourOff ones box for box. A box added to the form without its
    ''' own GotFocus handler would not select its text on focus.
    ''' </summary>
    Private Sub _HourOn1_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn1_0.GotFocus
        _HourOn1_0.SelectAll()
    End Sub
    Private Sub _HourOn1_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn1_1.GotFocus
        _HourOn1_1.SelectAll()
    End Sub
    Private Sub _HourOn1_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn1_2.GotFocus
        _HourOn1_2.SelectAll()
    End Sub
    Private Sub _HourOn1_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn1_3.GotFocus
        _HourOn1_3.SelectAll()
    End Sub
    Private Sub _HourOn1_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn1_4.GotFocus
        _HourOn1_4.SelectAll()
    End Sub
    Private Sub _HourOn2_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn2_0.GotFocus
        _HourOn2_0.SelectAll()
    End Sub
    Private Sub _HourOn2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn2_1.GotFocus
        _HourOn2_1.SelectAll()
    End Sub
    Private Sub _HourOn2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn2_2.GotFocus
        _HourOn2_2.SelectAll()
    End Sub
    Private Sub _HourOn2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn2_3.GotFocus
        _HourOn2_3.SelectAll()
    End Sub
    Private Sub _HourOn2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn2_4.GotFocus
        _HourOn2_4.SelectAll()
    End Sub
    Private Sub _HourOn3_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn3_0.GotFocus
        _HourOn3_0.SelectAll()
    End Sub
    Private Sub _HourOn3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn3_1.GotFocus
        _HourOn3_1.SelectAll()
    End Sub
    Private Sub _HourOn3_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn3_2.GotFocus
        _HourOn3_2.SelectAll()
    End Sub
    Private Sub _HourOn3_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn3_3.GotFocus
        _HourOn3_3.SelectAll()
    End Sub
    Private Sub _HourOn3_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn3_4.GotFocus
        _HourOn3_4.SelectAll()
    End Sub
    Private Sub _HourOn4_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn4_0.GotFocus
        _HourOn4_0.SelectAll()
    End Sub
    Private Sub _HourOn4_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn4_1.GotFocus
        _HourOn4_1.SelectAll()
    End Sub
    Private Sub _HourOn4_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn4_2.GotFocus
        _HourOn4_2.SelectAll()
    End Sub
    Private Sub _HourOn4_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn4_3.GotFocus
        _HourOn4_3.SelectAll()
    End Sub
    Private Sub _HourOn4_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn4_4.GotFocus
        _HourOn4_4.SelectAll()
    End Sub
    Private Sub _HourOn5_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn5_0.GotFocus
        _HourOn5_0.SelectAll()
    End Sub
    Private Sub _HourOn5_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn5_1.GotFocus
        _HourOn5_1.SelectAll()
    End Sub
    Private Sub _HourOn5_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn5_2.GotFocus
        _HourOn5_2.SelectAll()
    End Sub
    Private Sub _HourOn5_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn5_3.GotFocus
        _HourOn5_3.SelectAll()
    End Sub
    Private Sub _HourOn5_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn5_4.GotFocus
        _HourOn5_4.SelectAll()
    End Sub
    Private Sub _HourOn6_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn6_0.GotFocus
        _HourOn6_0.SelectAll()
    End Sub
    Private Sub _HourOn6_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn6_1.GotFocus
        _HourOn6_1.SelectAll()
    End Sub
    Private Sub _HourOn6_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn6_2.GotFocus
        _HourOn6_2.SelectAll()
    End Sub
    Private Sub _HourOn6_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn6_3.GotFocus
        _HourOn6_3.SelectAll()
    End Sub
    Private Sub _HourOn6_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn6_4.GotFocus
        _HourOn6_4.SelectAll()
    End Sub
    Private Sub _HourOn7_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn7_0.GotFocus
        _HourOn7_0.SelectAll()
    End Sub
    Private Sub _HourOn7_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn7_1.GotFocus
        _HourOn7_1.SelectAll()
    End Sub
    Private Sub _HourOn7_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn7_2.GotFocus
        _HourOn7_2.SelectAll()
    End Sub
    Private Sub _HourOn7_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn7_3.GotFocus
        _HourOn7_3.SelectAll()
    End Sub
    Private Sub _HourOn7_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn7_4.GotFocus
        _HourOn7_4.SelectAll()
    End Sub
    Private Sub _HourOn8_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn8_0.GotFocus
        _HourOn8_0.SelectAll()
    End Sub
    Private Sub _HourOn8_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn8_1.GotFocus
        _HourOn8_1.SelectAll()
    End Sub
    Private Sub _HourOn8_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn8_2.GotFocus
        _HourOn8_2.SelectAll()
    End Sub
    Private Sub _HourOn8_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn8_3.GotFocus
        _HourOn8_3.SelectAll()
    End Sub
    Private Sub _HourOn8_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _HourOn8_4.GotFocus
        _HourOn8_4.SelectAll()
    End Sub
    ''' <summary>
    ''' MinOff boxes follow the same rule. GotFocus also fires when code calls Focus on a box, so
    ''' focus set by code selects the text too.
    ''' </summary>
    Private Sub _MinOff1_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff1_0.GotFocus
        _MinOff1_0.SelectAll()
    End Sub
    Private Sub _MinOff1_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff1_1.GotFocus
        _MinOff1_1.SelectAll()
    End Sub
    Private Sub _MinOff1_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff1_2.GotFocus
        _MinOff1_2.SelectAll()
    End Sub
    Private Sub _MinOff1_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff1_3.GotFocus
        _MinOff1_3.SelectAll()
    End Sub
    Private Sub _MinOff1_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff1_4.GotFocus
        _MinOff1_4.SelectAll()
    End Sub
    Private Sub _MinOff2_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff2_0.GotFocus
        _MinOff2_0.SelectAll()
    End Sub
    Private Sub _MinOff2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff2_1.GotFocus
        _MinOff2_1.SelectAll()
    End Sub
    Private Sub _MinOff2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff2_2.GotFocus
        _MinOff2_2.SelectAll()
    End Sub
    Private Sub _MinOff2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff2_3.GotFocus
        _MinOff2_3.SelectAll()
    End Sub
    Private Sub _MinOff2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff2_4.GotFocus
        _MinOff2_4.SelectAll()
    End Sub
    Private Sub _MinOff3_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff3_0.GotFocus
        _MinOff3_0.SelectAll()
    End Sub
    Private Sub _MinOff3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff3_1.GotFocus
        _MinOff3_1.SelectAll()
    End Sub
    Private Sub _MinOff3_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff3_2.GotFocus
        _MinOff3_2.SelectAll()
    End Sub
    Private Sub _MinOff3_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff3_3.GotFocus
        _MinOff3_3.SelectAll()
    End Sub
    Private Sub _MinOff3_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff3_4.GotFocus
        _MinOff3_4.SelectAll()
    End Sub
    Private Sub _MinOff4_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff4_0.GotFocus
        _MinOff4_0.SelectAll()
    End Sub
    Private Sub _MinOff4_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff4_1.GotFocus
        _MinOff4_1.SelectAll()
    End Sub
    Private Sub _MinOff4_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff4_2.GotFocus
        _MinOff4_2.SelectAll()
    End Sub
    Private Sub _MinOff4_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff4_3.GotFocus
        _MinOff4_3.SelectAll()
    End Sub
    Private Sub _MinOff4_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff4_4.GotFocus
        _MinOff4_4.SelectAll()
    End Sub
    Private Sub _MinOff5_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff5_0.GotFocus
        _MinOff5_0.SelectAll()
    End Sub
    Private Sub _MinOff5_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff5_1.GotFocus
        _MinOff5_1.SelectAll()
    End Sub
    Private Sub _MinOff5_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff5_2.GotFocus
        _MinOff5_2.SelectAll()
    End Sub
    Private Sub _MinOff5_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff5_3.GotFocus
        _MinOff5_3.SelectAll()
    End Sub
    Private Sub _MinOff5_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff5_4.GotFocus
        _MinOff5_4.SelectAll()
    End Sub
    Private Sub _MinOff6_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff6_0.GotFocus
        _MinOff6_0.SelectAll()
    End Sub
    Private Sub _MinOff6_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff6_1.GotFocus
        _MinOff6_1.SelectAll()
    End Sub
    Private Sub _MinOff6_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff6_2.GotFocus
        _MinOff6_2.SelectAll()
    End Sub
    Private Sub _MinOff6_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff6_3.GotFocus
        _MinOff6_3.SelectAll()
    End Sub
    Private Sub _MinOff6_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff6_4.GotFocus
        _MinOff6_4.SelectAll()
    End Sub
    Private Sub _MinOff7_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff7_0.GotFocus
        _MinOff7_0.SelectAll()
    End Sub
    Private Sub _MinOff7_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff7_1.GotFocus
        _MinOff7_1.SelectAll()
    End Sub
    Private Sub _MinOff7_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff7_2.GotFocus
        _MinOff7_2.SelectAll()
    End Sub
    Private Sub _MinOff7_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff7_3.GotFocus
        _MinOff7_3.SelectAll()
    End Sub
    Private Sub _MinOff7_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff7_4.GotFocus
        _MinOff7_4.SelectAll()
    End Sub
    Private Sub _MinOff8_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff8_0.GotFocus
        _MinOff8_0.SelectAll()
    End Sub
    Private Sub _MinOff8_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff8_1.GotFocus
        _MinOff8_1.SelectAll()
    End Sub
    Private Sub _MinOff8_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff8_2.GotFocus
        _MinOff8_2.SelectAll()
    End Sub
    Private Sub _MinOff8_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff8_3.GotFocus
        _MinOff8_3.SelectAll()
    End Sub
    Private Sub _MinOff8_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOff8_4.GotFocus
        _MinOff8_4.SelectAll()
    End Sub
    ''' <summary>
    ''' MinOn boxes complete the four kinds handled this way. These handlers change only the
    ''' selection, never the text, so they cannot alter any entered time.
    ''' </summary>
    Private Sub _MinOn1_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn1_0.GotFocus
        _MinOn1_0.SelectAll()
    End Sub
    Private Sub _MinOn1_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn1_1.GotFocus
        _MinOn1_1.SelectAll()
    End Sub
    Private Sub _MinOn1_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn1_2.GotFocus
        _MinOn1_2.SelectAll()
    End Sub
    Private Sub _MinOn1_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn1_3.GotFocus
        _MinOn1_3.SelectAll()
    End Sub
    Private Sub _MinOn1_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn1_4.GotFocus
        _MinOn1_4.SelectAll()
    End Sub
    Private Sub _MinOn2_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn2_0.GotFocus
        _MinOn2_0.SelectAll()
    End Sub
    Private Sub _MinOn2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn2_1.GotFocus
        _MinOn2_1.SelectAll()
    End Sub
    Private Sub _MinOn2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn2_2.GotFocus
        _MinOn2_2.SelectAll()
    End Sub
    Private Sub _MinOn2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn2_3.GotFocus
        _MinOn2_3.SelectAll()
    End Sub
    Private Sub _MinOn2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn2_4.GotFocus
        _MinOn2_4.SelectAll()
    End Sub
    Private Sub _MinOn3_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn3_0.GotFocus
        _MinOn3_0.SelectAll()
    End Sub
    Private Sub _MinOn3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn3_1.GotFocus
        _MinOn3_1.SelectAll()
    End Sub
    Private Sub _MinOn3_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn3_2.GotFocus
        _MinOn3_2.SelectAll()
    End Sub
    Private Sub _MinOn3_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn3_3.GotFocus
        _MinOn3_3.SelectAll()
    End Sub
    Private Sub _MinOn3_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn3_4.GotFocus
        _MinOn3_4.SelectAll()
    End Sub
    Private Sub _MinOn4_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn4_0.GotFocus
        _MinOn4_0.SelectAll()
    End Sub
    Private Sub _MinOn4_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn4_1.GotFocus
        _MinOn4_1.SelectAll()
    End Sub
    Private Sub _MinOn4_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn4_2.GotFocus
        _MinOn4_2.SelectAll()
    End Sub
    Private Sub _MinOn4_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn4_3.GotFocus
        _MinOn4_3.SelectAll()
    End Sub
    Private Sub _MinOn4_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn4_4.GotFocus
        _MinOn4_4.SelectAll()
    End Sub
    Private Sub _MinOn5_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn5_0.GotFocus
        _MinOn5_0.SelectAll()
    End Sub
    Private Sub _MinOn5_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn5_1.GotFocus
        _MinOn5_1.SelectAll()
    End Sub
    Private Sub _MinOn5_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn5_2.GotFocus
        _MinOn5_2.SelectAll()
    End Sub
    Private Sub _MinOn5_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn5_3.GotFocus
        _MinOn5_3.SelectAll()
    End Sub
    Private Sub _MinOn5_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn5_4.GotFocus
        _MinOn5_4.SelectAll()
    End Sub
    Private Sub _MinOn6_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn6_0.GotFocus
        _MinOn6_0.SelectAll()
    End Sub
    Private Sub _MinOn6_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn6_1.GotFocus
        _MinOn6_1.SelectAll()
    End Sub
    Private Sub _MinOn6_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn6_2.GotFocus
        _MinOn6_2.SelectAll()
    End Sub
    Private Sub _MinOn6_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn6_3.GotFocus
        _MinOn6_3.SelectAll()
    End Sub
    Private Sub _MinOn6_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn6_4.GotFocus
        _MinOn6_4.SelectAll()
    End Sub
    Private Sub _MinOn7_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn7_0.GotFocus
        _MinOn7_0.SelectAll()
    End Sub
    Private Sub _MinOn7_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn7_1.GotFocus
        _MinOn7_1.SelectAll()
    End Sub
    Private Sub _MinOn7_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn7_2.GotFocus
        _MinOn7_2.SelectAll()
    End Sub
    Private Sub _MinOn7_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn7_3.GotFocus
        _MinOn7_3.SelectAll()
    End Sub
    Private Sub _MinOn7_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn7_4.GotFocus
        _MinOn7_4.SelectAll()
    End Sub
    Private Sub _MinOn8_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn8_0.GotFocus
        _MinOn8_0.SelectAll()
    End Sub
    Private Sub _MinOn8_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn8_1.GotFocus
        _MinOn8_1.SelectAll()
    End Sub
    Private Sub _MinOn8_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn8_2.GotFocus
        _MinOn8_2.SelectAll()
    End Sub
    Private Sub _MinOn8_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn8_3.GotFocus
        _MinOn8_3.SelectAll()
    End Sub
    Private Sub _MinOn8_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MinOn8_4.GotFocus
        _MinOn8_4.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs when the first description box is left empty while _HourOn1_0 is still enabled, and
    ''' asks whether to discard that group's times. No sends focus back to the description. Yes
    ''' hides pattern(0), calls DayVisible, and clears, uncolors and disables positions 0 to 4 of
    ''' HourOn1, HourOff1, MinOn1 and MinOff1, twenty boxes in all.
    ''' </summary>
    Private Sub _PatternLabelTxt_0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_0.Leave
        Dim ctr As Short
        ' While either flag is True the handler returns at once, so no prompt appears and no box
        ' changes in those states.
        If downloading Then Exit Sub
        If fileopened Then Exit Sub
        ' And does not short-circuit, so both conditions are always evaluated. The prompt appears
        ' only when the text is exactly empty, so a description made only of spaces keeps the
        ' times.
        If _PatternLabelTxt_0.Text = "" And _HourOn1_0.Enabled = True Then
            ' The bracketed number is one more than the box index: this handler for description
            ' box 0 shows [1], matching the HourOn1 group it clears.
            If MessageBox.Show("Times will be cleared in [" & 1 & "], if description is not entered." & vbCrLf & _
                               " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Warning) = DialogResult.No Then
                ' Calling Focus from inside Leave returns the caret to the description so the user
                ' can type one. On this path the times are left untouched.
                _PatternLabelTxt_0.Focus()
            Else
                If True = True Then


                    ' pattern(0) is hidden before DayVisible is called, so DayVisible runs with
                    ' that group already hidden.
                    pattern(0).Visible = False

                    Call DayVisible()
                    ' ctr runs over indexes 0 to 4, so each of the four arrays needs at least five
                    ' elements.
                    For ctr = 0 To 4

                        HourOn1(ctr).Enabled = False
                        HourOff1(ctr).Enabled = False
                        MinOn1(ctr).Enabled = False
                        MinOff1(ctr).Enabled = False
                        ' Color.Empty resets BackColor to the inherited default, undoing any color
                        ' set elsewhere.
                        HourOn1(ctr).BackColor = System.Drawing.Color.Empty
                        HourOff1(ctr).BackColor = System.Drawing.Color.Empty
                        MinOn1(ctr).BackColor = System.Drawing.Color.Empty
                        MinOff1(ctr).BackColor = System.Drawing.Color.Empty
                        HourOn1(ctr).Text = ""
                        HourOff1(ctr).Text = ""
                        MinOn1(ctr).Text = ""
                        MinOff1(ctr).Text = ""

                    Next ctr

                    ' The next description box, PatternLabelTxt(1), is disabled and uncolored only
                    ' if it is empty, so a following group that already has a description stays
                    ' editable. The 0 assigned to Enabled converts to False.
                    If PatternLabelTxt(1).Text = "" Then
                        PatternLabelTxt(1).Enabled = 0
                        PatternLabelTxt(1).BackColor = System.Drawing.Color.Empty
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the handler above, for the second description box. It is guarded by _HourOn2_0
    ''' being enabled, shows [2], hides pattern(1), and resets the HourOn2, HourOff2, MinOn2 and
    ''' MinOff2 entries at indexes 0 to 4.
    ''' </summary>
    Private Sub _PatternLabelTxt_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_1.Leave
        Dim ctr As Short
        If downloading Then Exit Sub
        If fileopened Then Exit Sub
        If _PatternLabelTxt_1.Text = "" And _HourOn2_0.Enabled = True Then
            If MessageBox.Show("Times will be cleared in [" & 2 & "], if description is not entered. " & vbCrLf & _
                               " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Warning) = DialogResult.No Then
                ' Answering No keeps every group 2 time and returns focus to this description box.
                _PatternLabelTxt_1.Focus()
            Else
                If True = True Then

                    pattern(1).Visible = False
                    Call DayVisible()
                    ' Here the text is cleared before the colors and enabled flags, the reverse of
                    ' the first handler's order. The twenty boxes end in the same state either
                    ' way.
                    For ctr = 0 To 4
                        HourOn2(ctr).Text = ""
                        HourOff2(ctr).Text = ""
                        MinOn2(ctr).Text = ""
                        MinOff2(ctr).Text = ""
                        HourOn2(ctr).BackColor = System.Drawing.Color.Empty
                        HourOff2(ctr).BackColor = System.Drawing.Color.Empty
                        MinOn2(ctr).BackColor = System.Drawing.Color.Empty
                        MinOff2(ctr).BackColor = System.Drawing.Color.Empty
                        HourOn2(ctr).Enabled = False
                        HourOff2(ctr).Enabled = False
                        MinOn2(ctr).Enabled = False
                        MinOff2(ctr).Enabled = False
                    Next ctr
                    ' PatternLabelTxt(2) is disabled and uncolored only when it is empty; the 0
                    ' converts to False.
                    If PatternLabelTxt(2).Text = "" Then
                        PatternLabelTxt(2).Enabled = 0
                        PatternLabelTxt(2).BackColor = System.Drawing.Color.Empty
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Third description box, with the same rules. When the text is empty and _HourOn3_0 is
    ''' enabled, it prompts with [3], then hides pattern(2), calls DayVisible and resets the
    ''' HourOn3, HourOff3, MinOn3 and MinOff3 entries 0 to 4.
    ''' </summary>
    Private Sub _PatternLabelTxt_2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_2.Leave
        Dim ctr As Short
        If downloading Then Exit Sub
        If fileopened Then Exit Sub
        If _PatternLabelTxt_2.Text = "" And _HourOn3_0.Enabled = True Then
            If MessageBox.Show("Times will be cleared in [" & 3 & "], if description is not entered. " & vbCrLf & _
                               " Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Warning) = DialogResult.No Then
                ' Answering No leaves every group 3 time in place and focuses the description
                ' again.
                _PatternLabelTxt_2.Focus()
            Else
                If True = True Then

                    pattern(2).Visible = False
                    Call DayVisible()
                    For ctr = 0 To 4
                        HourOn3(ctr).Enabled = False
                        HourOff3(ctr).Enabled = False
                        MinOn3(ctr).Enabled = False
                        MinOff3(ctr).Enabled = False
                        HourOn3(ctr).BackColor = System.Drawing.Color.Empty
                        HourOff3(ctr).BackColor = System.Drawing.Color.Empty
                        MinOn3(ctr).BackColor = System.Drawing.Color.Empty
                        MinOff3(ctr).BackColor = System.Drawing.Color.Empty
                        HourOn3(ctr).Text = ""
                        HourOff3(ctr).Text = ""
                        MinOn3(ctr).Text = ""
                        MinOff3(ctr).Text = ""
                    Next ctr
                    ' PatternLabelTxt(3) is disabled and uncolored only if it has no text, so a
                    ' later group that already has a description stays editable.
                    If PatternLabelTxt(3).Text = "" Then
                        PatternLabelTxt(3).Enabled = 0
                        PatternLabelTxt(3).BackColor = System.Drawing.Color.Empty
                    End If
                End If

            End If
        End If
    End Sub

End Class
