' Shows location records from the database on this form, one record at a time, and talks to a
' modem over a serial port. LoadDatabase refills the table, binds each field of a location and its
' eight numbered slots to its own control, and then calls LoadModem, which reads the port name and
' dial prefix. All the bound controls share one CurrencyManager, and the First, Back, Next and
' Last buttons move its Position. Whenever Position changes, every bound control shows the new
' row. ReadOnlyForm, endableupdate, ClearForm and btnNew_Click switch the same controls between
' viewing and entering a new record.
Imports EvmeDor.modRegistry
Imports EvmeDor.CodeModule
Imports EvmeDor.ReadINI
Imports System.Threading
Imports System.Math
Imports System.Data.DataTable
Imports System.Data.DataSet
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataReader

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the "EC" command to the open serial port and turns the first six characters of the
    ''' reply into a two-digit "yr/mo/da" string, which it stores in endofdate and shows on
    ''' InterDialog. If the read times out or fails, endofdate stays as the empty string set at the
    ''' start.
    ''' </summary>
    Public Sub GetEndOfCalen()
        endofdate = ""
        ' The hangup timer is stopped while the command and reply are exchanged, so its Tick
        ' cannot call DisconnectPort in the middle of the read. Finally turns it back on whether
        ' or not the read worked.
        timhangup.Enabled = False
        Dim yr, mo, da, nstr As String
        Try
            Cursor.Current = Cursors.WaitCursor
            OpenCOmmPort.Write(ControlChars.CrLf & "EC" & ControlChars.CrLf)
            ' Gives the device 200 ms to answer, and DoEvents lets the form repaint, before the
            ' blocking ReadLine call.
            Call Thread.Sleep(200)
            Application.DoEvents()
            ' ReadLine blocks for up to 5000 ms. After that it throws, the empty Catch takes the
            ' exception, and endofdate is left empty.
            OpenCOmmPort.ReadTimeout = 5000
            nstr = OpenCOmmPort.ReadLine()

            ' The reply is split by position: characters 1-2, 3-4 and 5-6. A reply beginning
            ' "aabbcc" becomes "aa/bb/cc". Mid returns shorter or empty pieces when the reply is
            ' short, so no exception is raised here.
            yr = Mid(nstr, 1, 2)
            mo = Mid(nstr, 3, 2)
            da = Mid(nstr, 5, 2)
            endofdate = yr & "/" & mo & "/" & da
            InterDialog.lblendcal.Text = endofdate

        Catch ex As Exception

        Finally
            timhangup.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Writes pending edits in olocationDT back through the adapter, then reloads the table with
    ''' the query in sqlstr1.
    ''' </summary>
    Public Sub LoadLocaToDeploy()
        Try
            ' Update has to come before Clear. Clear throws away the rows and their pending
            ' changes, so anything not yet saved would be lost.
            oledblocationAdapter.Update(olocationDT)
            ' The adapter's select text is replaced, so later Fill calls on this adapter also use
            ' sqlstr1.
            oledblocationAdapter.SelectCommand.CommandText = sqlstr1
            olocationDT.Clear()
            oledblocationAdapter.Fill(olocationDT)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Sets the picker's tab order to 1 each time its value changes.
        DateTimePicker1.TabIndex = 1
    End Sub

    ''' <summary>
    ''' Reloads oTelupDT, rebinds every location and slot control to it, shows the position counter,
    ''' and then always runs NoRecordfound and LoadModem.
    ''' </summary>
    Public Sub LoadDatabase()
        Dim ctrt As Int32 = 0
        Try


            oTelupDT.Clear()

            oledbTelupdateAdapter.Fill(oTelupDT)

            ' icounti keeps the row count from this fill for code elsewhere that reads it.
            icounti = oTelupDT.Rows.Count


            ' The old bindings must be removed first. Binding the same control property a second
            ' time throws, and the empty Catch blocks below would hide that failure.
            ClearBingings()

            ' Bindings are added in separate Try groups: the location fields, the contact fields,
            ' then one group for each of the eight slots. If a column is missing, only the rest of
            ' its own group is skipped and the other groups are still bound.
            Try
                lblloc.DataBindings.Add("Text", oTelupDT, "LocationNo")

                txtLocName.DataBindings.Add("Text", oTelupDT, "LocationName")
            Catch ex As Exception

            End Try

            Try

                txtLocAd.DataBindings.Add("Text", oTelupDT, "LocationAddress")

                txtCName.DataBindings.Add("Text", oTelupDT, "LocationContactName")
                ' The contact number uses an explicit Binding object. This has the same effect as
                ' the string form used for the other controls.
                Dim Bind1 As New Binding("Text", oTelupDT, "LocationContactNo")

                mskCTelno.DataBindings.Add(Bind1)

            Catch ex As Exception

            End Try

            Try

                txtid1.DataBindings.Add("Text", oTelupDT, "PulsaId1")
                mskTel1a.DataBindings.Add("Text", oTelupDT, "PulsaTelNo1")

                lblser1.DataBindings.Add("Text", oTelupDT, "PulsaSerial1")
                lblgps1.DataBindings.Add("Text", oTelupDT, "GpsLocation1")
                lblup1.DataBindings.Add("Text", oTelupDT, "LastUpdate1")
                lblfn1.DataBindings.Add("Text", oTelupDT, "FileName1")
                lblexp1.DataBindings.Add("Text", oTelupDT, "ExpiryDate1")
                mskTel1v.DataBindings.Add("Text", oTelupDT, "PulsaVno1")
            Catch ex As Exception

            End Try

            Try
                txtid2.DataBindings.Add("Text", oTelupDT, "PulsaId2")
                mskTel2.DataBindings.Add("Text", oTelupDT, "PulsaTelNo2")
                lblser2.DataBindings.Add("Text", oTelupDT, "PulsaSerial2")
                lblgps2.DataBindings.Add("Text", oTelupDT, "GpsLocation2")
                lblup2.DataBindings.Add("Text", oTelupDT, "LastUpdate2")
                lblfn2.DataBindings.Add("Text", oTelupDT, "FileName2")
                lblexp2.DataBindings.Add("Text", oTelupDT, "ExpiryDate2")
                mskTel2v.DataBindings.Add("Text", oTelupDT, "PulsaVno2")
            Catch ex As Exception

            End Try

            Try
                txtid3.DataBindings.Add("Text", oTelupDT, "PulsaId3")

                mskTel3.DataBindings.Add("Text", oTelupDT, "PulsaTelNo3")
                lblser3.DataBindings.Add("Text", oTelupDT, "PulsaSerial3")
                lblgps3.DataBindings.Add("Text", oTelupDT, "GpsLocation3")
                lblup3.DataBindings.Add("Text", oTelupDT, "LastUpdate3")
                lblfn3.DataBindings.Add("Text", oTelupDT, "FileName3")
                lblexp3.DataBindings.Add("Text", oTelupDT, "ExpiryDate3")

                mskTel3v.DataBindings.Add("Text", oTelupDT, "PulsaVno3")
            Catch ex As Exception

            End Try

            Try
                txtid4.DataBindings.Add("Text", oTelupDT, "PulsaId4")
                mskTel4.DataBindings.Add("Text", oTelupDT, "PulsaTelNo4")
                lblser4.DataBindings.Add("Text", oTelupDT, "PulsaSerial4")
                lblgps4.DataBindings.Add("Text", oTelupDT, "GpsLocation4")
                lblup4.DataBindings.Add("Text", oTelupDT, "LastUpdate4")
                lblfn4.DataBindings.Add("Text", oTelupDT, "FileName4")
                lblexp4.DataBindings.Add("Text", oTelupDT, "ExpiryDate4")
                mskTel4v.DataBindings.Add("Text", oTelupDT, "PulsaVno4")
            Catch ex As Exception

            End Try

            Try

                txtid5.DataBindings.Add("Text", oTelupDT, "PulsaId5")
                mskTel5.DataBindings.Add("Text", oTelupDT, "PulsaTelNo5")
                lblser5.DataBindings.Add("Text", oTelupDT, "PulsaSerial5")
                lblgps5.DataBindings.Add("Text", oTelupDT, "GpsLocation5")

                lblup5.DataBindings.Add("Text", oTelupDT, "LastUpdate5")
                lblfn5.DataBindings.Add("Text", oTelupDT, "FileName5")
                lblexp5.DataBindings.Add("Text", oTelupDT, "ExpiryDate5")
                mskTel5v.DataBindings.Add("Text", oTelupDT, "PulsaVno5")
            Catch ex As Exception

            End Try

            Try

                txtid6.DataBindings.Add("Text", oTelupDT, "PulsaId6")
                mskTel6.DataBindings.Add("Text", oTelupDT, "PulsaTelNo6")
                lblser6.DataBindings.Add("Text", oTelupDT, "PulsaSerial6")
                lblgps6.DataBindings.Add("Text", oTelupDT, "GpsLocation6")
                lblup6.DataBindings.Add("Text", oTelupDT, "LastUpdate6")
                lblfn6.DataBindings.Add("Text", oTelupDT, "FileName6")
                lblexp6.DataBindings.Add("Text", oTelupDT, "ExpiryDate6")
                mskTel6v.DataBindings.Add("Text", oTelupDT, "PulsaVno6")
            Catch ex As Exception

            End Try

            Try

                txtid7.DataBindings.Add("Text", oTelupDT, "PulsaId7")
                mskTel7.DataBindings.Add("Text", oTelupDT, "PulsaTelNo7")
                lblser7.DataBindings.Add("Text", oTelupDT, "PulsaSerial7")
                lblgps7.DataBindings.Add("Text", oTelupDT, "GpsLocation7")
                lblup7.DataBindings.Add("Text", oTelupDT, "LastUpdate7")
                lblfn7.DataBindings.Add("Text", oTelupDT, "FileName7")
                lblexp7.DataBindings.Add("Text", oTelupDT, "ExpiryDate7")

                mskTel7v.DataBindings.Add("Text", oTelupDT, "PulsaVno7")
            Catch ex As Exception

            End Try

            Try
                txtid8.DataBindings.Add("Text", oTelupDT, "PulsaId8")
                mskTel8.DataBindings.Add("Text", oTelupDT, "PulsaTelNo8")
                lblser8.DataBindings.Add("Text", oTelupDT, "PulsaSerial8")
                lblgps8.DataBindings.Add("Text", oTelupDT, "GpsLocation8")
                lblup8.DataBindings.Add("Text", oTelupDT, "LastUpdate8")
                lblfn8.DataBindings.Add("Text", oTelupDT, "FileName8")
                lblexp8.DataBindings.Add("Text", oTelupDT, "ExpiryDate8")

                mskTel8v.DataBindings.Add("Text", oTelupDT, "PulsaVno8")

            Catch ex As Exception

            End Try
            ' Every control is bound to the same DataTable, so the form's BindingContext gives
            ' back one shared CurrencyManager. Setting its Position moves all the controls
            ' together.
            thecurrencymanager = CType(BindingContext.Item(oTelupDT), CurrencyManager)
            ' Position starts at 0, so one is added for display. In VB, adding a string and a
            ' number gives numeric addition, so Position 2 shows "3".
            txtpositionNo.Text = (thecurrencymanager.Position.ToString() + 1)

            ' With Count 5 this gives "of  {5}". There are two spaces because "of " already ends
            ' in a space before Space(1) adds another.
            lblNoOfrecords.Text = "of " & Space(1) & _
            "{" & thecurrencymanager.Count.ToString() & "}"

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' These calls run even if the load fails, so the no-record handling and the modem
            ' settings are always refreshed.
            NoRecordfound()

            LoadModem()
        End Try
        
    End Sub

    ''' <summary>
    ''' Reads the Modem table, sorted by ModemName, into a new local DataTable. It takes the comm
    ''' port from the first row, binds MskExt to that row's DailPrefix, and shows the resulting port
    ''' number.
    ''' </summary>
    Public Sub LoadModem()
        Dim strsql As String = "SELECT * FROM Modem ORDER BY ModemName ASC"
        Dim objs As OleDbDataAdapter = New OleDbDataAdapter(strsql, connection_String)
        Dim dt As DataTable = New DataTable
        Dim ctr As String = ""

        dt.Clear()
        ' MskExt is rebound on every call, so its old binding is removed first to avoid a
        ' duplicate binding error.
        MskExt.DataBindings.Clear()

        Try
            objs.Fill(dt)
            countcolmn = dt.Rows.Count

            ' With no modem rows, CommPortName keeps whatever value it had before, and CommPortNo
            ' is then taken from that old value.
            If countcolmn > 0 Then

                ' Only the first row in ModemName order is used. If the CommPort value in that row
                ' cannot be assigned, the Catch skips the Trim below, and CommPortNo is left
                ' unchanged.
                CommPortName = dt.Rows(0).Item("CommPort")

                ' A newly bound table starts at position 0, so MskExt shows the prefix from the
                ' same first row as the port.
                MskExt.DataBindings.Add("Text", dt, "DailPrefix")

            End If
            CommPortNo = Trim(CommPortName)

        Catch ex As Exception

        Finally
            ' Runs on success and on failure, so the display always shows the current CommPortNo.
            displayCommPortNO(CommPortNo)
        End Try


    End Sub


    ''' <summary>
    ''' Acts as a one-shot timer. The first Tick closes the port and then disables the timer, and
    ''' GetEndOfCalen turns it back on after its exchange.
    ''' </summary>
    Private Sub timhangup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timhangup.Tick


        DisconnectPort()

        timhangup.Enabled = False

    End Sub

    ''' <summary>
    ''' Starts a check of slot 1. It resets the elapsed-time label, stops early if CheckModemAgain
    ''' leaves finalcheck False, and otherwise opens InterDialog modally with slot 1's number in
    ''' TelNoCom.
    ''' </summary>
    Private Sub btnIntero1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero1.Click
        lblTimer.Text = "0:0:0"

        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If

        CheckFoneNo1()

        Application.DoEvents()

        ' WhichTelno and TelNoCom are set before ShowDialog, so they already hold slot 1's values
        ' while the modal dialog is open.
        WhichTelno = 1
        TelNoCom = ""

        showinterstatus1()

        TelNoCom = mskTel1a.Text
        ' ShowDialog blocks until the dialog closes. Only after that are the slot 1 colours reset.
        InterDialog.ShowDialog()
        Application.DoEvents()
        Application.DoEvents()

        ' Color.Empty returns the field to the control's default colours.
        mskTel1a.ForeColor = Color.Empty
        mskTel1a.BackColor = Color.Empty

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
    End Sub

    Private Sub btnFrecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrecord.Click

        ' MovetoFirst
        Try

            ' The CurrencyManager would clamp an out-of-range Position by itself. These guards are
            ' there to tell the user why nothing moved.
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            thecurrencymanager.Position = 0
            txtpositionNo.Text = (thecurrencymanager.Position.ToString() + 1)


           
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        '  MoveToPrevious
        Try


            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            ' Position 0 is the first row, so moving back from it is refused with a message.
            If thecurrencymanager.Position = 0 Then
                MessageBox.Show("You're at the beginning of the records.")
                Exit Sub
            End If
            thecurrencymanager.Position -= 1
            txtpositionNo.Text = (thecurrencymanager.Position.ToString() + 1)

           
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' MoveToNext
        Try

           
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            ' The last row is Count - 1. With 5 rows the Next button stops at Position 4, which is
            ' shown as "5".
            If thecurrencymanager.Position = thecurrencymanager.Count - 1 Then
                MessageBox.Show("You're at end of the records")
                Exit Sub
            End If
            thecurrencymanager.Position += 1
            txtpositionNo.Text = (thecurrencymanager.Position.ToString() + 1)
           
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLrecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLrecord.Click

        '   MoveToLast

        Try

           
            If thecurrencymanager.Count = 0 Then
                MessageBox.Show("No records to move to.")
                Exit Sub
            End If
            ' Jumps straight to the last row. With 5 rows Position becomes 4 and the box shows 5.
            thecurrencymanager.Position = thecurrencymanager.Count - 1
            txtpositionNo.Text = (thecurrencymanager.Position.ToString() + 1)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the hint only while the name field is read-only. btnNew being visible tells the two
    ''' modes apart. When the field is editable, the label is left as it is.
    ''' </summary>
    Public Sub howtoaddupdate()
        If txtLocName.ReadOnly = True And btnNew.Visible = True Then
            lblinfo.Text = "* Click 'New' to add a new Location or 'Amend' to update a Location"
        ElseIf txtLocName.ReadOnly = True And btnNew.Visible = False Then
            lblinfo.Text = "* A Location can only be added or updated in Locations mode via Main Menu"
        End If
    End Sub

    Private Sub txtLocName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocName.Click
        howtoaddupdate()
    End Sub

    Private Sub txtLocName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLocName.KeyDown

        Select Case e.KeyCode
            ' The Down arrow moves focus to the address field. The Up, Right and Left arrows are
            ' matched but do nothing.
            Case Keys.Down
                'Do Something
                txtLocAd.Focus()

            Case Keys.Up
                'Do Nothing

            Case Keys.Right
                'Do Nothing

            Case Keys.Left
                'Do Nothing

        End Select


    End Sub

    Private Sub txtLocName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocName.TextChanged

    End Sub

    ''' <summary>
    ''' Locks the 28 editable fields: the four location and contact fields, plus the phone, v-number
    ''' and id field for each of the eight slots. The label fields cannot be edited, so they are not
    ''' touched. endableupdate undoes exactly this set.
    ''' </summary>
    Public Sub ReadOnlyForm()
        txtLocName.ReadOnly = True
        txtLocAd.ReadOnly = True
        txtCName.ReadOnly = True
        mskCTelno.ReadOnly = True

        mskTel1a.ReadOnly = True
        mskTel2.ReadOnly = True
        mskTel3.ReadOnly = True
        mskTel4.ReadOnly = True
        mskTel5.ReadOnly = True
        mskTel6.ReadOnly = True
        mskTel7.ReadOnly = True
        mskTel8.ReadOnly = True

        mskTel1v.ReadOnly = True
        mskTel2v.ReadOnly = True
        mskTel3v.ReadOnly = True
        mskTel4v.ReadOnly = True
        mskTel5v.ReadOnly = True
        mskTel6v.ReadOnly = True
        mskTel7v.ReadOnly = True
        mskTel8v.ReadOnly = True

        txtid1.ReadOnly = True
        txtid2.ReadOnly = True
        txtid3.ReadOnly = True
        txtid4.ReadOnly = True
        txtid5.ReadOnly = True
        txtid6.ReadOnly = True
        txtid7.ReadOnly = True
        txtid8.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Puts the form into add mode. It blanks the controls, makes them editable, and marks the save
    ''' as a new record. Only Save and Cancel are left usable while the record is being entered.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        ' The Save button's caption becomes "Add" in this mode.
        btnSave.Text = "Add"
     
        ClearForm()
        ClearStatus()
        endableupdate()
        ' NewRecord tells the save code that this entry is a new row and not an update to the
        ' current one.
        NewRecord = True
        ' The filter group is disabled while the new record is being entered.
        GroupFilter.Enabled = False

        btnAmend.Enabled = False
        btnDelete.Enabled = False
        btnSave.Enabled = True
        btnNew.Enabled = False
        btnCancel.Enabled = True
        txtLocName.Focus()

    End Sub

    ''' <summary>
    ''' Unlocks the same 28 fields that ReadOnlyForm locks, so calling the two in turn swaps between
    ''' view and edit.
    ''' </summary>
    Public Sub endableupdate()

        txtLocName.ReadOnly = False
        txtLocAd.ReadOnly = False
        txtCName.ReadOnly = False
        mskCTelno.ReadOnly = False

        mskTel1a.ReadOnly = False
        mskTel2.ReadOnly = False
        mskTel3.ReadOnly = False
        mskTel4.ReadOnly = False
        mskTel5.ReadOnly = False
        mskTel6.ReadOnly = False
        mskTel7.ReadOnly = False
        mskTel8.ReadOnly = False

        mskTel1v.ReadOnly = False
        mskTel2v.ReadOnly = False
        mskTel3v.ReadOnly = False
        mskTel4v.ReadOnly = False
        mskTel5v.ReadOnly = False
        mskTel6v.ReadOnly = False
        mskTel7v.ReadOnly = False
        mskTel8v.ReadOnly = False


        txtid1.ReadOnly = False
        txtid2.ReadOnly = False
        txtid3.ReadOnly = False
        txtid4.ReadOnly = False
        txtid5.ReadOnly = False
        txtid6.ReadOnly = False
        txtid7.ReadOnly = False
        txtid8.ReadOnly = False

    End Sub

   

    ''' <summary>
    ''' Blanks the eight slots' phone fields, v-number fields and their serial, GPS, update, file
    ''' and expiry labels. It leaves the location, contact and id fields as they are.
    ''' </summary>
    Public Sub ClearPulsas()
        lblser1.Text = ""
        lblser2.Text = ""
        lblser3.Text = ""
        lblser4.Text = ""
        lblser5.Text = ""
        lblser6.Text = ""
        lblser7.Text = ""
        lblser8.Text = ""

        mskTel1a.Clear()
        mskTel2.Clear()
        mskTel3.Clear()
        mskTel4.Clear()
        mskTel5.Clear()
        mskTel6.Clear()
        mskTel7.Clear()
        mskTel8.Clear()

        mskTel1v.Clear()
        mskTel2v.Clear()
        mskTel3v.Clear()
        mskTel4v.Clear()
        mskTel5v.Clear()
        mskTel6v.Clear()
        mskTel7v.Clear()
        mskTel8v.Clear()

        lblser1.Text = ""
        lblser2.Text = ""
        lblser3.Text = ""
        lblser4.Text = ""
        lblser5.Text = ""
        lblser6.Text = ""
        lblser7.Text = ""
        lblser8.Text = ""
        lblgps1.Text = ""
        lblgps2.Text = ""
        lblgps3.Text = ""
        lblgps4.Text = ""
        lblgps5.Text = ""
        lblgps6.Text = ""
        lblgps7.Text = ""
        lblgps8.Text = ""
        lblup1.Text = ""
        lblup2.Text = ""
        lblup3.Text = ""
        lblup4.Text = ""
        lblup5.Text = ""
        lblup6.Text = ""
        lblup7.Text = ""
        lblup8.Text = ""
        lblfn1.Text = ""
        lblfn2.Text = ""
        lblfn3.Text = ""
        lblfn4.Text = ""
        lblfn5.Text = ""
        lblfn6.Text = ""
        lblfn7.Text = ""
        lblfn8.Text = ""
        lblexp1.Text = ""
        lblexp2.Text = ""
        lblexp3.Text = ""
        lblexp4.Text = ""
        lblexp5.Text = ""
        lblexp6.Text = ""
        lblexp7.Text = ""
        lblexp8.Text = ""

    End Sub

    Public Sub Checkfordataentry()
       

        If txtLocName.Text <> "" Or txtLocAd.Text <> "" Or txtCName.Text <> "" Or _
        mskCTelno.Text <> "" Or mskTel1a.Text <> "" Or mskTel2.Text <> "" Or _
        mskTel3.Text <> "" Or mskTel4.Text <> "" Or mskTel5.Text <> "" Or _
        mskTel6.Text <> "" Or mskTel7.Text <> "" Or mskTel8.Text <> "" Or _
        mskTel1v.Text <> "" Or mskTel2v.Text <> "" Or mskTel3v.Text <> "" Or _
        mskTel4v.Text <> "" Or mskTel5v.Text <> "" Or mskTel6v.Text <> "" Or _
        mskTel7v.Text <> "" Or mskTel8v.Text <> "" Or txtid1.Text <> "" Or _
        txtid2.Text <> "" Or txtid3.Text <> "" Or txtid4.Text <> "" Or _
        txtid5.Text <> "" Or txtid6.Text <> "" Or txtid7.Text <> "" Or _
        txtid8.Text <> "" Then

        End If

       
    End Sub

    ''' <summary>
    ''' Blanks everything shown for a record, including the location number, every field and label
    ''' of all eight slots, and the ids. It also hides the E, T and S picture indicators and unticks
    ''' every slot checkbox and the select-all box.
    ''' </summary>
    Public Sub ClearForm()

        lblser1.Text = ""
        lblser2.Text = ""
        lblser3.Text = ""
        lblser4.Text = ""
        lblser5.Text = ""
        lblser6.Text = ""
        lblser7.Text = ""
        lblser8.Text = ""

        mskTel1a.Clear()
        mskTel2.Clear()
        mskTel3.Clear()
        mskTel4.Clear()
        mskTel5.Clear()
        mskTel6.Clear()
        mskTel7.Clear()
        mskTel8.Clear()

        lblloc.Text = ""

        txtLocName.Clear()
        txtLocAd.Clear()
        txtCName.Clear()
        mskCTelno.Clear()

        mskTel1v.Clear()
        mskTel2v.Clear()
        mskTel3v.Clear()
        mskTel4v.Clear()
        mskTel5v.Clear()
        mskTel6v.Clear()
        mskTel7v.Clear()
        mskTel8v.Clear()

        txtid1.Clear()
        txtid2.Clear()
        txtid3.Clear()
        txtid4.Clear()
        txtid5.Clear()
        txtid6.Clear()
        txtid7.Clear()
        txtid8.Clear()

        lblgps1.Text = ""
        lblgps2.Text = ""
        lblgps3.Text = ""
        lblgps4.Text = ""
        lblgps5.Text = ""
        lblgps6.Text = ""
        lblgps7.Text = ""
        lblgps8.Text = ""
        lblup1.Text = ""
        lblup2.Text = ""
        lblup3.Text = ""
        lblup4.Text = ""
        lblup5.Text = ""
        lblup6.Text = ""
        lblup7.Text = ""
        lblup8.Text = ""
        lblfn1.Text = ""
        lblfn2.Text = ""
        lblfn3.Text = ""
        lblfn4.Text = ""
        lblfn5.Text = ""
        lblfn6.Text = ""
        lblfn7.Text = ""
        lblfn8.Text = ""
        lblexp1.Text = ""
        lblexp2.Text = ""
        lblexp3.Text = ""
        lblexp4.Text = ""
        lblexp5.Text = ""
        lblexp6.Text = ""
        lblexp7.Text = ""
        lblexp8.Text = ""



        PicE1.Visible = False
        PicE2.Visible = False
        PicE3.Visible = False
        PicE4.Visible = False
        PicE5.Visible = False
        PicE6.Visible = False
        PicE7.Visible = False
        PicE8.Visible = False

        PicT1.Visible = False
        PicT2.Visible = False
        PicT3.Visible = False
        PicT4.Visible = False
        PicT5.Visible = False
        PicT6.Visible = False
        PicT7.Visible = False
        PicT8.Visible = False

        ' The select-all box is unticked before the eight slot checkboxes, so all nine end up
        ' cleared.
        ChkSelectAll.Checked = False

        ChkFoneN1.Checked = False
        ChkFoneN2.Checked = False
        ChkFoneN3.Checked = False
        ChkFoneN4.Checked = False
        ChkFoneN5.Checked = False
        ChkFoneN6.Checked = False
        ChkFoneN7.Checked = False
        ChkFoneN8.Checked = False

        ' Each slot has two S indicators: one next to its phone field and one, ending in "v", next
        ' to its v-number field. Both are hidden.
        SPic1.Visible = False
        SPic1v.Visible = False
        SPic2.Visible = False
        SPic2v.Visible = False
        SPic3.Visible = False
        SPic3v.Visible = False
        SPic4.Visible = False
        SPic4v.Visible = False
        SPic5.Visible = False
        SPic5v.Visible = False
        SPic6.Visible = False
        SPic6v.Visible = False
        SPic7.Visible = False
        SPic7v.Visible = False
        SPic8.Visible = False
        SPic8v.Visible = False
    End Sub

End Class
