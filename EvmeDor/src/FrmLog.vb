' Shows the Log table in a grid and in detail text boxes, and lets the user page through it,
' filter it by Type, telephone number or date prefix, delete one row or all rows, and print the
' grid. Each load or filter clears and refills the one shared table ologDT, binds the grid to it,
' takes a fresh CurrencyManager from the form's BindingContext, and resets the position labels and
' CMCalculate. The navigation buttons and getFromGrid then work through that currency manager's
' Position. Each load, filter or delete ends by calling CalcTotalMinSec to sum the Duration column
' into the total label.
Imports System.Data.OleDb

Public Class FrmLog

    Dim dsLogs As DataSet
    ''' <summary>
    ''' Replaced after every fill. The navigation buttons and getFromGrid read it, so they depend on
    ''' one of the load or filter handlers having run first.
    ''' </summary>
    Dim thecurrencymanager As CurrencyManager
    ''' <summary>
    ''' Each delete method replaces this with a new connection, opens it, and closes it in its
    ''' Finally block.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim sqlstr As String = " SELECT * FROM Log"
    ''' <summary>
    ''' Used to fill the view-all list. The delete methods also store their commands in its
    ''' DeleteCommand slot before running them.
    ''' </summary>
    Dim oledblogAdapter As New OleDbDataAdapter(sqlstr, connection_String)
    Dim PrintGrid As DataGridViewBand
    Private SearchOrViewall As Boolean
    Private CMCalculate As Int16
    ''' <summary>
    ''' The single table that every query fills. The grid and the currency manager are both bound to
    ''' it, so each new query replaces what the others show.
    ''' </summary>
    Private ologDT As DataTable = New DataTable
    Dim da As System.Data.SqlClient.SqlDataAdapter
    Dim ds As System.Data.DataSet
    Dim dv As System.Data.DataView
    Private filterS As Boolean
    Dim namex As Integer


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The full log is loaded on open only while the position box is blank.
    ''' </summary>
    Private Sub DiagLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DataGridLog.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

        If txtposition.Text = "" Then
            btnViewall_Click(Nothing, New EventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Loads every Log row. The order of steps is the same in each search handler: clear the detail
    ''' boxes and the counter, refill ologDT, rebind, update the labels, then total the durations in
    ''' Finally.
    ''' </summary>
    Private Sub btnViewall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewall.Click
        lblnorecord.Visible = False

        CMCalculate = 0
        Clearlogdisplay()

        Try
            Me.ologDT.Clear()
            Me.SearchOrViewall = True
            oledblogAdapter.Fill(Me.ologDT)

            thecurrencymanager = Me.BindingContext(Me.ologDT)

            ' With Option Strict off, a String plus an Integer is added as numbers, so position 0
            ' becomes "0" + 1 = 1, giving a 1-based display.
            txtposition.Text = thecurrencymanager.Position.ToString + 1

            lblposition.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
            ' Holds the row count for CalcTotalMinSec. An Int16 holds at most 32767, so the count
            ' is capped there.
            CMCalculate = Math.Min(thecurrencymanager.Count, Int16.MaxValue)

            DataGridLog.DataSource = ologDT
            lbllogstatus.Text = "Viewing all records"

            If thecurrencymanager.Count = 0 Then
                lblnorecord.Visible = True
            End If

        Catch ex As Exception
            ' A failed load is logged through Recordbug and also shown to the user. The Finally
            ' block still runs CalcTotalMinSec over whatever the grid holds.
            Recordbug("viewall", ex.Message)
            MessageBox.Show(ex.Message, "EvmeDor GSM")
        Finally

            CalcTotalMinSec()
        End Try

    End Sub

    Private Sub btnlogS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogS.Click
        lblnorecord.Visible = False

        CMCalculate = 0
        Clearlogdisplay()

        ' An empty Type is rejected before any query runs, so the current table stays as it was.
        If CboType.Text = "" Then
            MessageBox.Show("Please select the Type you want to filter.", "AlmeZo GSM")
            Exit Sub
        Else

            Try

                Dim selectStringLog As String = "SELECT * FROM log WHERE (((log.Type)=?))"
                Dim oleDALogAdapter As New OleDbDataAdapter(selectStringLog, connection_String)
                ' OleDb matches "?" placeholders by position, not by name, so the order in which
                ' parameters are added must follow their order in the SQL.
                oleDALogAdapter.SelectCommand.Parameters.AddWithValue("?", CboType.Text)

                Me.ologDT.Clear()
                oleDALogAdapter.Fill(Me.ologDT)

                thecurrencymanager = Me.BindingContext(Me.ologDT)

                txtposition.Text = thecurrencymanager.Position.ToString + 1

                lblposition.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
                CMCalculate = Math.Min(thecurrencymanager.Count, Int16.MaxValue)

                DataGridLog.DataSource = ologDT
                lbllogstatus.Text = "Viewing Filter by: Type = " & Space(1) & CboType.Text

            Catch ex As Exception

                MessageBox.Show(ex.ToString)
            Finally
                If thecurrencymanager.Count = 0 Then
                    lblnorecord.Visible = True
                End If

                CalcTotalMinSec()
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Moves one row forward and updates the 1-based box. At the last row it only shows a message.
    ''' Any exception, including one from an unset currency manager, is swallowed by the empty
    ''' Catch.
    ''' </summary>
    Private Sub btnMoveFwd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveFwd.Click

        Try

            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            If thecurrencymanager.Position = thecurrencymanager.Count - 1 Then
                MessageBox.Show("You're at end of the records")
            Else
                thecurrencymanager.Position += 1
                txtposition.Text = thecurrencymanager.Position.ToString + 1
            End If

        Catch

        End Try

    End Sub

    Private Sub btnfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfirst.Click

        Try

            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            ' Setting Position moves the grid's current row too, which raises CurrentCellChanged
            ' and refreshes the detail boxes through getFromGrid.
            thecurrencymanager.Position = 0

            txtposition.Text = thecurrencymanager.Position.ToString + 1

        Catch

        End Try

    End Sub

    Private Sub btnlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlast.Click

        Try

            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            thecurrencymanager.Position = thecurrencymanager.Count - 1

            txtposition.Text = thecurrencymanager.Position.ToString + 1

        Catch

        End Try

    End Sub

    Private Sub btnMoveBck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveBck.Click
        Try

            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            If thecurrencymanager.Position = 0 Then
                MessageBox.Show("You're at the beginning of the records.")
            Else
                thecurrencymanager.Position -= 1
                txtposition.Text = thecurrencymanager.Position.ToString + 1
            End If


        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row whose ID is in txtId from the database first, then removes the grid's
    ''' current row from ologDT. If no row has that ID, ExecuteNonQuery affects zero rows and raises
    ''' no error.
    ''' </summary>
    Private Sub btnlogDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogDel.Click

        If txtId.Text = "" Then
            MessageBox.Show("Please select the record you want to delete.", "AlmeZo GSM", MessageBoxButtons.OK)
            Exit Sub
        Else
            If MessageBox.Show("You are Deleting Log ID:" & Space(1) & txtId.Text & Space(1) & ". Do you want continue?", "AlmeZo GSM", MessageBoxButtons.YesNo) = DialogResult.No Then
                Exit Sub
            End If
            Try

                cn = New OleDbConnection(connection_String)
                cn.Open()

                Dim cmddel As New OleDbCommand

                cmddel.CommandText = "delete from log where ID= ?"
                ' The ID is passed as the text box string, and the provider converts it to the
                ' column's type.
                cmddel.Parameters.AddWithValue("?", txtId.Text)

                cmddel.Connection = cn

                oledblogAdapter.DeleteCommand = cmddel
                oledblogAdapter.DeleteCommand.ExecuteNonQuery()

                Dim drow As DataRow

                ' The row is taken from the item bound to the grid's current row. AcceptChanges
                ' then removes it outright instead of leaving a row marked Deleted. The database
                ' row is already gone by this point.
                drow = CType(DataGridLog.CurrentRow.DataBoundItem, DataRowView).Row
                drow.Delete()

                Me.ologDT.AcceptChanges()


            Catch ex As Exception
                ' Every failure here, including one from the database command, shows this same
                ' message.
                MessageBox.Show("Please select a log to delete.")

            Finally

                cn.Close()
                Clearlogdisplay()
                CalcTotalMinSec()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Removes every row from the Log table and then clears ologDT, which empties the grid bound to
    ''' it. Clearing the detail boxes and recomputing the total run even if the delete fails.
    ''' </summary>
    Public Sub DeleteAllRecords()

        Try
            cn = New OleDbConnection(connection_String)
            cn.Open()

            Dim cmddel As New OleDbCommand

            cmddel.CommandText = "delete from log"

            cmddel.Connection = cn

            oledblogAdapter.DeleteCommand = cmddel
            oledblogAdapter.DeleteCommand.ExecuteNonQuery()
            ologDT.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AlmeZo GSM")

        Finally

            cn.Close()
            Clearlogdisplay()
            CalcTotalMinSec()
        End Try

    End Sub
    ''' <summary>
    ''' Blanks only the six detail boxes. The grid and ologDT are left as they are.
    ''' </summary>
    Public Sub Clearlogdisplay()

        txtId.Clear()
        txttype.Clear()
        txtTD.Clear()
        txtfileN.Clear()
        txtDura.Clear()
        txtTelN.Clear()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
            ' Once this form is closed, the menu form's default instance is shown modally.
            FrmMenu.ShowDialog()
        Catch
        End Try
    End Sub

    Private Sub DataGridLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridLog.Click
        getFromGrid()
    End Sub

    Private Sub DataGridLog_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridLog.CurrentCellChanged
        getFromGrid()
    End Sub

    Private Sub txtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtId.TextChanged

    End Sub

    ''' <summary>
    ''' Copies columns 0 to 5 of the grid row at the currency manager's position into the detail
    ''' boxes. This relies on the column order ID, Type, DateAndTime, FileName, Duration,
    ''' TelephoneNumber. If a cell holds DBNull, the string assignment throws, the empty Catch
    ''' swallows it, and the boxes after it keep their old text.
    ''' </summary>
    Public Sub getFromGrid()
        Try

            Dim x As Integer
            x = thecurrencymanager.Position

            txtId.Text = DataGridLog.Item(0, x).Value
            txttype.Text = DataGridLog.Item(1, x).Value
            txtTD.Text = DataGridLog.Item(2, x).Value
            txtfileN.Text = DataGridLog.Item(3, x).Value
            txtDura.Text = DataGridLog.Item(4, x).Value
            txtTelN.Text = DataGridLog.Item(5, x).Value


        Catch
        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintDGV.Print_DataGridView(DataGridLog)
    End Sub

    ''' <summary>
    ''' Filters by date. The picker's text plus "%" is used as a LIKE pattern, so rows whose
    ''' DateAndTime text starts with the picker's text match.
    ''' </summary>
    Private Sub btnlogS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogS2.Click
        lblnorecord.Visible = False

        CMCalculate = 0
        Clearlogdisplay()

        Try

            Dim selectStringLog As String = "SELECT log.ID, log.Type, log.DateAndTime, log.FileName, log.Duration, log.TelephoneNumber " & _
             "FROM log " & _
             "WHERE (((log.DateAndTime)LIKE ?))"
            Dim oleDALogAdapter As New OleDbDataAdapter(selectStringLog, connection_String)
            oleDALogAdapter.SelectCommand.Parameters.AddWithValue("?", PickDate.Text & "%")
            Me.ologDT.Clear()
            oleDALogAdapter.Fill(ologDT)

            thecurrencymanager = Me.BindingContext(ologDT)

            txtposition.Text = thecurrencymanager.Position.ToString + 1

            lblposition.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
            CMCalculate = Math.Min(thecurrencymanager.Count, Int16.MaxValue)

            DataGridLog.DataSource = ologDT
            lbllogstatus.Text = "Viewing Filter by: Date = " & Space(1) & PickDate.Text
        Catch ex As Exception

            MessageBox.Show(ex.ToString)
        Finally
            If thecurrencymanager.Count = 0 Then
                lblnorecord.Visible = True
            End If

            CalcTotalMinSec()
        End Try
    End Sub

    Private Sub btnlogS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogS1.Click

        Clearlogdisplay()
        CMCalculate = 0
        lblnorecord.Visible = False

        ' A blank masked box is rejected before any query runs. The match on TelephoneNumber is
        ' exact, so the entered text must equal the stored value.
        If mskTelSearch.Text = "" Then
            MessageBox.Show("Please enter the Telephone Number you want of filter.", "AlmeZo GSM")
            Exit Sub
        Else

            Try

                Dim selectStringLog As String = "SELECT log.ID, log.Type, log.DateAndTime, log.FileName, log.Duration, log.TelephoneNumber " & _
                 "FROM log " & _
                "WHERE (((log.TelephoneNumber)=?))"

                Dim oleDALogAdapter As New OleDbDataAdapter(selectStringLog, connection_String)
                oleDALogAdapter.SelectCommand.Parameters.AddWithValue("?", mskTelSearch.Text)
                Me.ologDT.Clear()
                oleDALogAdapter.Fill(Me.ologDT)

                thecurrencymanager = Me.BindingContext(Me.ologDT)

                txtposition.Text = thecurrencymanager.Position.ToString + 1

                lblposition.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
                CMCalculate = Math.Min(thecurrencymanager.Count, Int16.MaxValue)

                DataGridLog.DataSource = ologDT
                lbllogstatus.Text = "Viewing Filter by: Telephone Number = " & Space(1) & mskTelSearch.Text
            Catch ex As Exception

                MessageBox.Show(ex.ToString)
            Finally
                If thecurrencymanager.Count = 0 Then
                    lblnorecord.Visible = True

                End If

                CalcTotalMinSec()
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Sums the Duration column (grid column 4) over rows 0 to CMCalculate and shows the result as
    ''' a TimeSpan. Each value is split on ":". The last part is added as seconds, the part before
    ''' it is multiplied by 60 when it is at least 1, and a third-from-last part counts as hours.
    ''' For example, "1:02:05" gives 3600 + 120 + 5 = 3725 seconds, shown as 01:02:05.
    ''' </summary>
    Sub CalcTotalMinSec()

        Dim MinT As Int32 = 0
        Dim SecT As Int32 = 0
        Dim TotalV As Integer

        Try

            ' The bound is CMCalculate inclusive. Any exception, such as a row index past the
            ' grid's rows or a value with no ":", ends the loop through the empty Catch. The
            ' Finally block then shows the total gathered up to that point.
            For y As Int16 = 0 To CMCalculate

                Dim Duration(y) As String
                Dim MinDur(y) As Double
                Dim SecDur(y) As Double

                Duration(y) = DataGridLog.Item(4, y).Value

                Dim DurParts() As String = Duration(y).Split(":"c)

                MinDur(y) = DurParts(DurParts.Length - 1)

                SecDur(y) = DurParts(DurParts.Length - 2)

                If DurParts.Length > 2 Then
                    MinT = MinT + CInt(DurParts(DurParts.Length - 3)) * 3600
                End If

                SecT = SecT + MinDur(y)

                ' A middle part of 0 adds nothing, so "00:45" counts as 45 seconds.
                If SecDur(y) >= 1 Then
                    MinT = MinT + (SecDur(y) * 60)
                Else
                    MinT = MinT + SecDur(y)
                End If

            Next

        Catch
        Finally
            TotalV = SecT + MinT

            Me.lbltotalDura.Text = System.TimeSpan.FromSeconds(TotalV).ToString


        End Try

    End Sub

    ''' <summary>
    ''' Adds i(1) through i(CMCalculate), skipping index 0, and divides the sum by 20. Assigning the
    ''' Double result to Int32 rounds to even, so a sum of 50 gives 2.5, which becomes 2.
    ''' </summary>
    Function calcTotal(ByVal i() As Int32) As Int32

        Dim T, x As Int32
        Dim CountM As Int32 = 1
        For x = CountM To CMCalculate
            T = T + i(x)
        Next
        Dim avgT As Int32
        avgT = T / 20
        calcTotal = avgT

    End Function

    Private Sub BtnlogExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnlogExit.Click
        Me.Close()
    End Sub

    Private Sub DeleteAllRecordsToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllRecordsToolStrip.Click

        ' DeleteAllRecords runs only when the user answers Yes.
        If MessageBox.Show("This action will delete all the log information. Do you want to continue", "AlmeZo GSM", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            DeleteAllRecords()
        End If

    End Sub

    Private Sub Printdatadoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Printdatadoc.PrintPage

    End Sub
End Class
