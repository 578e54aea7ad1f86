Imports System.Data.OleDb

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

#Region "Log and Pulsa details"

    ''' <summary>
    ''' Runs one statement with its ? parameters in order; a failure is recorded under what and
    ''' gives False.
    ''' </summary>
    Private Function RunSql(ByVal what As String, ByVal sql As String, ByVal ParamArray values() As Object) As Boolean
        Dim con As New OleDbConnection(connection_String)
        Try
            con.Open()
            Dim cmd As New OleDbCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Recordbug(what, ex.Message)
            Return False
        Finally
            con.Close()
        End Try
    End Function

    ''' <summary>
    ''' Adds one row to the log table that FrmLog shows. DateAndTime starts with the short date, so
    ''' FrmLog's LIKE date search matches it; Duration is h:m:s like lblTimer, counted from
    ''' startTime.
    ''' </summary>
    Private Sub WriteLog(ByVal logType As String, ByVal fileName As String, ByVal telNo As String)
        Dim span As TimeSpan = Now.Subtract(startTime)
        RunSql("Log", "INSERT INTO log(Type,DateAndTime,FileName,Duration,TelephoneNumber) values(?,?,?,?,?)",
               logType, Now.ToShortDateString() & " " & Now.ToLongTimeString(), fileName & "",
               span.Hours & ":" & span.Minutes & ":" & span.Seconds, telNo & "")
    End Sub

    ''' <summary>
    ''' Stores what GetSerialN and GetEndOfCalen last read into the given Pulsa slot (1 to 8) of the
    ''' current location; any other slot is ignored.
    ''' </summary>
    Private Sub WritePulsaDetails(ByVal slot As Integer, ByVal fileName As String)
        If slot < 1 Or slot > 8 Then Exit Sub
        Dim con As New OleDbConnection(connection_String)
        Try
            con.Open()
            Dim cmd As New OleDbCommand("UPDATE locations SET PulsaSerial" & slot & "=?,LastUpdate" & slot & "=?,FileName" & slot & "=?,ExpiryDate" & slot & "=? WHERE LocationNo=?", con)
            cmd.Parameters.AddWithValue("@Serial", Trim(Replace(serialNumber & "", vbCr, "")))
            cmd.Parameters.AddWithValue("@LastUpdate", Now.ToShortDateString() & " " & Now.ToShortTimeString())
            cmd.Parameters.AddWithValue("@FileName", fileName & "")
            cmd.Parameters.AddWithValue("@ExpiryDate", endofdate & "")
            cmd.Parameters.AddWithValue("@LocationNo", CInt(lblloc.Text))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Recordbug("Pulsa details", ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The file name the current location holds for the Pulsa in WhichTelno.
    ''' </summary>
    Private Function PulsaFileName() As String
        Dim names() As Label = {lblfn1, lblfn2, lblfn3, lblfn4, lblfn5, lblfn6, lblfn7, lblfn8}
        If WhichTelno < 1 Or WhichTelno > 8 Then Return ""
        Return names(WhichTelno - 1).Text
    End Function

    ''' <summary>
    ''' After a GSM deployment: the slot is the one whose data number was dialled (telno).
    ''' </summary>
    Public Sub RecordDeploydetails()
        Dim tels() As String = {mskTel1a.Text, mskTel2.Text, mskTel3.Text, mskTel4.Text, mskTel5.Text, mskTel6.Text, mskTel7.Text, mskTel8.Text}
        WritePulsaDetails(Array.IndexOf(tels, telno) + 1, txtfn.Text)
    End Sub

    Public Sub RecordInterdetails()
        WritePulsaDetails(WhichTelno, InterDialog.lblAF.Text)
    End Sub

    Public Sub recordlog()
        WriteLog("Deployment", txtfn.Text, telno)
    End Sub

    ''' <summary>
    ''' Logs the call that has just ended: a deployment in Deployment Mode, otherwise an
    ''' interrogation of the number InterDialog dialled.
    ''' </summary>
    Public Sub recordlog2()
        If lblinterr.Text = "Deployment Mode" Then
            recordlog()
        Else
            WriteLog("Interrogation", InterDialog.lblAF.Text, TelNoCom)
        End If
    End Sub

    Public Sub recordDateTimeUpdate()
        WriteLog("Time Update", PulsaFileName(), TelNoCom)
    End Sub

    Public Sub recordlogdownload()
        WriteLog("Download", PulsaFileName(), telno)
    End Sub

#End Region

#Region "Locations"

    ''' <summary>
    ''' Reloads the locations and stays on the current record; used when no search filter is on.
    ''' </summary>
    Private Sub RefreshData()
        RefreshDatabase(thecurrencymanager.Position)
    End Sub

    ''' <summary>
    ''' Adds (after New, NewRecord set) or updates (after Amend) the location in lblloc, then
    ''' returns the form to browsing like btnCancel_Click. A failed save keeps the edit open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Trim(txtLocName.Text) = "" Then
            MessageBox.Show("You have to enter at least a location name.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Highlights from an earlier refused save are cleared before the duplicate search.
        clearTelTxbk()
        cleartxtid()
        SearchBeforeAddtoDB()
        If foundinSearch Then Exit Sub

        Dim ids() As TextBox = {txtid1, txtid2, txtid3, txtid4, txtid5, txtid6, txtid7, txtid8}
        Dim tels() As MaskedTextBox = {mskTel1a, mskTel2, mskTel3, mskTel4, mskTel5, mskTel6, mskTel7, mskTel8}
        Dim vnos() As MaskedTextBox = {mskTel1v, mskTel2v, mskTel3v, mskTel4v, mskTel5v, mskTel6v, mskTel7v, mskTel8v}
        Dim cols As New List(Of String)(New String() {"LocationName", "LocationAddress", "LocationContactName", "LocationContactNo"})
        Dim vals As New List(Of Object)(New Object() {txtLocName.Text, txtLocAd.Text, txtCName.Text, mskCTelno.Text})
        For i As Integer = 0 To 7
            cols.AddRange(New String() {"PulsaId" & (i + 1), "PulsaTelNo" & (i + 1), "PulsaVno" & (i + 1)})
            vals.AddRange(New Object() {ids(i).Text, tels(i).Text, vnos(i).Text})
        Next

        Dim sql As String
        If NewRecord Then
            sql = "INSERT INTO locations(" & String.Join(",", cols) & ") values(" & String.Join(",", Linq.Enumerable.Repeat("?", cols.Count)) & ")"
        Else
            sql = "UPDATE locations SET " & String.Join("=?,", cols) & "=? WHERE LocationNo=?"
            vals.Add(CInt(lblloc.Text))
        End If

        If Not RunSql("Save location", sql, vals.ToArray()) Then Exit Sub

        ' A new location is numbered last, so the list moves to the last record.
        If WasASearch = True Then
            LoadDatabase()
            WasASearch = False
        ElseIf NewRecord Then
            RefreshDatabase(thecurrencymanager.Count)
        Else
            RefreshData()
        End If
        ReadOnlyForm()
        NewRecord = False
        NoRecordfound()
        enableEdit = False
        btnSave.Enabled = False
        btnNew.Enabled = True
        btnCancel.Enabled = False
        GroupFilter.Enabled = True
    End Sub

#End Region

#Region "Calendar file"

    ''' <summary>
    ''' Reads a file written by CodeModule.save, in the same order: the first year of YearCbo, the
    ''' allocations (day 0-30, month 1-12, year 0-4), the hour/minute on/off times (year 0-4,
    ''' pattern 0-7) and the eight pattern labels. Then redraws patterns and calendar from them.
    ''' </summary>
    Sub LoadFile(ByRef filename As String)
        Dim d, m, yr, handle As Short
        Dim yearStr As String
        Try
            handle = FreeFile()
            FileOpen(handle, filename, OpenMode.Input)
            yearStr = Trim(LineInput(handle))
            For d = 0 To 30
                For m = 1 To 12
                    For yr = 0 To 4
                        patternAllocations(d, m, yr) = CShort(LineInput(handle))
                    Next yr
                Next m
            Next d
            For yr = 0 To 4
                For d = 0 To 7
                    hourOn(yr, d) = LineInput(handle)
                    hourOff(yr, d) = LineInput(handle)
                    minOn(yr, d) = LineInput(handle)
                    minOff(yr, d) = LineInput(handle)
                Next
            Next
            For d = 0 To 7
                PatternLabelTxt(d).Text = LineInput(handle)
            Next d
            FileClose(handle)

            ' The year list is rebuilt from the file's first year the way LoadStartupSettings builds it.
            YearCbo.Items(0) = yearStr
            For yr = 1 To 3
                YearCbo.Items(yr) = Str(Val(yearStr) + yr)
            Next yr
            InstallPatterns()
            Done_Click(Done, New System.EventArgs())
            setupCalendar(CStr(YearCbo.Items(YearCbo.SelectedIndex)))
            Me.Text = winTitle & " :" & getFilename(filename)
        Catch excep As Exception
            Recordbug("Load file", excep.Message)
            FileClose(handle)
        End Try
    End Sub

#End Region

#Region "Under Mono"

    ''' <summary>
    ''' 512 bytes that hold no reference, laid out after all of this form's references. The form is
    ''' over 8000 bytes, so Mono keeps it among its large objects, and Mono 6.8's minor collection
    ''' skips the last 512-byte card of such an object when the object does not start on a card
    ''' boundary. A new object stored in a field there (the init flag of SSTab1_SelectedIndexChanged's
    ''' Static local, CommPortName, lblinfo) was then left pointing at freed memory, and a later
    ''' collection ended the program with a SIGSEGV.
    ''' </summary>
    Private ReadOnly lastCardPadding As NoReferences512

    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential, Size:=512)>
    Private Structure NoReferences512
        Private unused As Byte
    End Structure

#End Region

End Class
