' Maintains the Device table through a single-record form that shows one device's name, running
' watts and standby watts at a time. loadDevices fills a DataTable from the adapter and binds the
' three fields to it, and a CurrencyManager drives first, back, next and last navigation over
' those rows. New and Amend unlock fields and set Btnsave's caption to "Add" or "Save", and
' Btnsave_Click reads that caption to choose between an INSERT and an UPDATE. Delete, insert and
' update each open their own connection, run one parameterised command, then reload the rows and
' call FrmCalcKph.startDevicesLoad.
Imports System.Data.OleDb

Public Class FrmDevices
    ''' <summary>
    ''' Sorting by name makes position 0 the alphabetically first device, and the navigation buttons
    ''' step in that order.
    ''' </summary>
    Dim sqlstr As String = " SELECT * FROM Device ORDER BY DeviceName ASC"
    ''' <summary>
    ''' Fill opens and closes the connection itself, so this adapter needs no open connection from
    ''' the form.
    ''' </summary>
    Dim DeviceAdapter As New OleDb.OleDbDataAdapter(sqlstr, connection_String)
    Dim DeviceDT As New DataTable
    Dim thecurrencymanager As CurrencyManager
    Dim cn As New OleDb.OleDbConnection
    Dim strg As String
    Dim cmd As New OleDb.OleDbCommand
    Dim icountr As Integer
    Dim devpos As Integer

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        devpos = thecurrencymanager.Position.ToString
        TxtDname.ReadOnly = False
        mskDwatts.ReadOnly = False
        mskSwatts.ReadOnly = False
        ' Clearing the fields gives an empty entry form, and the "Add" caption then routes
        ' Btnsave_Click to the INSERT branch.
        TxtDname.Clear()
        mskDwatts.Clear()
        mskSwatts.Clear()
        Btnsave.Text = "Add"
        btnNew.Enabled = False
        Btnsave.Enabled = True
        BtnCancel.Enabled = True
        BtnAmend.Enabled = False
        Btndelete.Enabled = False
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        btnstartup()
    End Sub

    ''' <summary>
    ''' Returns the form to browse mode, locking the fields and allowing only New, Amend and Delete,
    ''' then rereads the table so edits and cancels show stored values.
    ''' </summary>
    Public Sub btnstartup()
        TxtDname.ReadOnly = True
        mskDwatts.ReadOnly = True
        mskSwatts.ReadOnly = True
        btnNew.Enabled = True
        BtnAmend.Enabled = True
        Btndelete.Enabled = True
        BtnCancel.Enabled = False
        Btnsave.Enabled = False
        loadDevices()
    End Sub

    Private Sub FrmDevices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadDevices()
    End Sub

    Public Sub loadDevices()
        ' Bindings are cleared before rebinding because adding a second binding to the same Text
        ' property throws, and clearing the table stops a refill from adding rows to the old ones.
        DeviceDT.Clear()
        TxtDname.DataBindings.Clear()
        mskDwatts.DataBindings.Clear()
        mskSwatts.DataBindings.Clear()

        Try
            DeviceAdapter.Fill(DeviceDT)
            TxtDname.DataBindings.Add("Text", DeviceDT, "DeviceName")
            mskDwatts.DataBindings.Add("Text", DeviceDT, "Watts")
            mskSwatts.DataBindings.Add("Text", DeviceDT, "Swatts")
            ' The CurrencyManager for DeviceDT is shared by all three bound boxes, so moving its
            ' Position moves every field together.
            thecurrencymanager = Me.BindingContext(DeviceDT)
            ' Position is zero-based; "0" + 1 becomes the number 1 under VB's + rules, so the
            ' first row shows as 1.
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
            ' With five rows this shows "of  {5}", with two spaces from the literal and Space(1).
            lblNoOfrecords.Text = "of " + Space(1) + "{" + thecurrencymanager.Count.ToString + "}"

        Catch ex As Exception
            Recordbug("Devices", ex.Message)
        End Try

    End Sub

    Private Sub btnFrecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrecord.Click
        Try
            ' The empty-table check comes first so no later step runs against a table with zero
            ' rows.
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.") : Exit Sub
            End If
            thecurrencymanager.Position = 0
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
        Catch ex As Exception
            Recordbug("Device fwd Button", ex.Message)
        End Try
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Try
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.") : Exit Sub
            End If
            If thecurrencymanager.Position = 0 Then
                MessageBox.Show("You're at the beginning of the records.") : Exit Sub
            End If
            thecurrencymanager.Position -= 1
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
        Catch ex As Exception
            Recordbug("Device Back Button", ex.Message)
        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.") : Exit Sub
            End If
            ' With three rows, Position 2 is the last, so the button shows a message instead of
            ' moving.
            If thecurrencymanager.Position = thecurrencymanager.Count - 1 Then
                MessageBox.Show("You're at end of the records") : Exit Sub
            End If
            thecurrencymanager.Position += 1
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
        Catch ex As Exception
            Recordbug("Device Next Button", ex.Message)
        End Try

    End Sub

    Private Sub btnLrecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLrecord.Click
        Try
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.") : Exit Sub
            End If
            thecurrencymanager.Position = thecurrencymanager.Count - 1
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
        Catch ex As Exception
            Recordbug("Device Last Button", ex.Message)
        End Try
    End Sub

    Private Sub BtnAmend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAmend.Click
        ' Only the two watts fields unlock; the name stays read-only because the UPDATE finds its
        ' row by DeviceName.
        mskDwatts.ReadOnly = False
        Btnsave.Text = "Save"
        Btndelete.Enabled = False
        Btndelete.Enabled = False
        btnNew.Enabled = False
        Btnsave.Enabled = True
        BtnCancel.Enabled = True
        BtnAmend.Enabled = False
        mskSwatts.ReadOnly = False
    End Sub

    Private Sub Btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btndelete.Click
        If TxtDname.Text = "" Then
            MessageBox.Show("There is no Device to delete.", "AlmeZo Connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
        End If
        ' Choosing No leaves the row untouched; any other answer goes on to the delete.
        If MessageBox.Show("Device" + Space(1) + TxtDname.Text + Space(1) + " will be Deleted, do you want to continue?", "AlmeZoConnent", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Try
            cn = New OleDbConnection(connection_String)
            cn.Open()
            Dim command As OleDbCommand = New OleDbCommand
            ' OleDb binds "?" placeholders by the order parameters are added, not by name.
            command.CommandText = "delete from Device where DeviceName= ?;  "
            command.Parameters.AddWithValue("?", TxtDname.Text)
            command.Connection = cn
            DeviceAdapter.DeleteCommand = command
            ' The command runs straight away through ExecuteNonQuery; setting it on the adapter
            ' does not by itself execute anything.
            DeviceAdapter.DeleteCommand.ExecuteNonQuery()

            MessageBox.Show("Device" + Space(1) + TxtDname.Text + Space(1) + " has been deleted successfully", "AlmeZo GSM")
            ' Reloading rebuilds the bindings and count, and the current position resets to the
            ' start of the refreshed rows.
            loadDevices()
            FrmCalcKph.startDevicesLoad()
        Catch ex As Exception
            Recordbug("Device Delete", ex.Message) : Exit Sub
        Finally
            cn.Close()
        End Try
    End Sub

    Private Sub Btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnsave.Click
        If TxtDname.Text = "" Then
            MessageBox.Show("Please enter Location name before continuing", "AlmeZo Connect") : Exit Sub
        End If
        ' MaskFull is true only when every required mask position is filled, so partly typed watts
        ' values are refused.
        If Not mskDwatts.MaskFull Then
            MessageBox.Show("Enter Running(watts). eg.5.0") : Exit Sub
        End If
        If Not mskSwatts.MaskFull Then
            MessageBox.Show("Enter Standby(watts). eg.1.0") : Exit Sub
        End If

        ' The caption set by Amend selects the UPDATE branch.
        If Btnsave.Text = "Save" Then
            devpos = thecurrencymanager.Position
            Try
                Dim three As OleDbCommand = New OleDbCommand
                cn = New OleDbConnection(connection_String)
                cn.Open()
                three = New OleDbCommand
                ' Parameters must be added as Watts, Swatts, then DeviceName to match the
                ' placeholder order.
                three.CommandText = "UPDATE Device SET Watts=?,Swatts=? WHERE DeviceName= ? ;  "
                three.Parameters.AddWithValue("?", mskDwatts.Text)
                three.Parameters.AddWithValue("?", mskSwatts.Text)
                three.Parameters.AddWithValue("?", TxtDname.Text)
                three.Connection = cn
                DeviceAdapter.UpdateCommand = three
                DeviceAdapter.UpdateCommand.ExecuteNonQuery()
            Catch ex As Exception
                ' The Finally block still runs after this Exit Sub, so the form returns to browse
                ' mode and reloads even when the update fails.
                Recordbug("Device Delete", ex.Message) : Exit Sub
            Finally
                btnstartup()
                cn.Close()
                loadDevices()
                FrmCalcKph.startDevicesLoad()
            End Try
        End If

        ' btnstartup does not change the caption, so after the Save branch it still reads "Save"
        ' and this branch is skipped.
        If Btnsave.Text = "Add" Then
            Try
                cn = New OleDbConnection(connection_String)
                cn.Open()
                strg = "INSERT INTO Device(DeviceName,Watts,Swatts) values(?,?,?)"
                cmd = New OleDbCommand(strg, cn)
                ' Names are stored in upper case, and later delete and update commands match
                ' against the name as bound from the table.
                cmd.Parameters.AddWithValue("?", UCase(TxtDname.Text))
                cmd.Parameters.AddWithValue("?", mskDwatts.Text)
                cmd.Parameters.AddWithValue("?", mskSwatts.Text)
                icountr = cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' Any exception from the insert is reported to the user as a duplicate name before
                ' being logged, and Finally then restores browse mode.
                MessageBox.Show("Device already exists. Please enter a different Device name", "AlmeZo GSM", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Recordbug("Device Add", ex.Message) : Exit Sub
            Finally
                cn.Close()
                btnstartup()
                loadDevices()
                FrmCalcKph.startDevicesLoad()
            End Try
        End If

    End Sub
End Class
