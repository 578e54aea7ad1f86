Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView as a plain table of text, column headers first, in a print preview.
''' </summary>
Public Class PrintDGV
    Private Shared dgvToPrint As DataGridView
    Private Shared nextRow As Integer

    Public Shared Sub Print_DataGridView(ByVal dgv As DataGridView)
        dgvToPrint = dgv
        Dim doc As New PrintDocument
        AddHandler doc.BeginPrint, AddressOf BeginPrint
        AddHandler doc.PrintPage, AddressOf PrintPage
        Dim preview As New PrintPreviewDialog
        preview.Document = doc
        preview.ShowDialog()
        preview.Dispose()
        doc.Dispose()
    End Sub

    ''' <summary>
    ''' The preview and a print started from it each lay the pages out again from the first row.
    ''' </summary>
    Private Shared Sub BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        nextRow = 0
    End Sub

    ''' <summary>
    ''' The headers open every page; rows follow until the page is full.
    ''' </summary>
    Private Shared Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim height As Single = dgvToPrint.Font.GetHeight(e.Graphics) + 4
        Dim y As Single = e.MarginBounds.Top
        DrawRow(e, y, height, -1)
        y += height
        While nextRow < dgvToPrint.Rows.Count
            If y + height > e.MarginBounds.Bottom Then
                e.HasMorePages = True
                Exit Sub
            End If
            If Not dgvToPrint.Rows(nextRow).IsNewRow Then
                DrawRow(e, y, height, nextRow)
                y += height
            End If
            nextRow += 1
        End While
    End Sub

    ''' <summary>
    ''' Draws one line of equal-width cells, one per column; row -1 is the header line.
    ''' </summary>
    Private Shared Sub DrawRow(ByVal e As PrintPageEventArgs, ByVal y As Single, ByVal height As Single, ByVal row As Integer)
        Dim width As Single = e.MarginBounds.Width / dgvToPrint.Columns.Count
        Dim x As Single = e.MarginBounds.Left
        Dim text As String
        For Each col As DataGridViewColumn In dgvToPrint.Columns
            If row < 0 Then
                text = col.HeaderText
            Else
                text = CStr(dgvToPrint.Rows(row).Cells(col.Index).FormattedValue)
            End If
            e.Graphics.DrawRectangle(Pens.Black, x, y, width, height)
            e.Graphics.DrawString(text, dgvToPrint.Font, Brushes.Black, New RectangleF(x + 2, y + 2, width - 4, height - 4))
            x += width
        Next
    End Sub

End Class
