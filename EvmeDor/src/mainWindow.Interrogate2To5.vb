' Queries the Locations table in three ways and shows the results on the form. One way filters by
' a search text and binds the matching rows to the form's controls. Another checks the eight
' entered telephone numbers against the eight PulsaTelNo columns. A third copies the first row of
' a name-prefix match into the controls. The button handlers reset the form, or start an
' interrogation for telephone slots 2 to 5 once the modem check has set finalcheck. The shared
' form fields carry state between calls: the search methods set thecurrencymanager, WasASearch and
' searchall, and the interrogate handlers set WhichTelno and TelNoCom before opening InterDialog.
Imports System.IO.Ports
Imports System.Data.OleDb
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Filters locations by TxtSearchAll and binds every matching row to the form, so the record
    ''' navigation steps through the filtered set. An empty search text only shows a prompt and
    ''' leaves the form and its bindings untouched.
    ''' </summary>
    Sub filterdatabase()
        If TxtSearchAll.Text = "" Then
            MessageBox.Show("Please Enter Filter", "EvmeDor GSM")
        Else
            ' Both clearing calls run before any new binding is added. DataBindings.Add throws
            ' when a control property is already bound, and the group's Catch would then silently
            ' skip the rest of that slot.
            ClearBingings()
            ClearForm()
            Try
                ' OleDb placeholders are positional, so the parameter names added below are
                ' ignored and only their order counts. There are 25 placeholders: one LIKE on
                ' LocationName, then 24 equality tests over PulsaTelNo, PulsaVno and PulsaId for
                ' slots 1 to 8. Any of them matching includes the row.
                Dim connection As New OleDb.OleDbDataAdapter("SELECT * FROM Locations WHERE LocationName LIKE ? OR PulsaTelNo1 = ?" & _
                                                             " OR PulsaVno1 = ?" & _
                                                             " OR PulsaTelNo2 = ?" & _
                                                             " OR PulsaVno2 = ?" & _
                                                             " OR PulsaTelNo3 = ?" & _
                                                             " OR PulsaVno3 = ?" & _
                                                             " OR PulsaTelNo4 = ?" & _
                                                             " OR PulsaVno4 = ?" & _
                                                             " OR PulsaTelNo5 = ?" & _
                                                             " OR PulsaVno5 = ?" & _
                                                             " OR PulsaTelNo6 = ?" & _
                                                             " OR PulsaVno6 = ?" & _
                                                             " OR PulsaTelNo7 = ?" & _
                                                             " OR PulsaVno7 = ?" & _
                                                             " OR PulsaVno8 = ?" & _
                                                             " OR PulsaTelNo8 = ?" & _
                                                             " OR PulsaId1 = ?" & _
                                                             " OR PulsaId2 = ?" & _
                                                             " OR PulsaId3 = ?" & _
                                                             " OR PulsaId4 = ?" & _
                                                             " OR PulsaId5 = ?" & _
                                                             " OR PulsaId6 = ?" & _
                                                             " OR PulsaId7 = ?" & _
                                                             " OR PulsaId8 = ?", connection_String)
                ' This first parameter fills the LIKE placeholder. The appended % makes it a
                ' prefix match, so a search for "Nor" matches a location named "North Gate".
                connection.SelectCommand.Parameters.AddWithValue("@LocationName", TxtSearchAll.Text & "%")
                ' All 24 equality placeholders get the same raw text, so one search box matches a
                ' name prefix, a telephone number, a Vno or an Id alike.
                For paramNo As Integer = 1 To 24
                    connection.SelectCommand.Parameters.AddWithValue("@Filter" & paramNo, TxtSearchAll.Text)
                Next
                Dim dt As New DataTable
                ' The adapter was built from a connection string, so Fill opens and closes its own
                ' connection. Zero matches leave dt with columns but no rows.
                connection.Fill(dt)
                ' Each slot's bindings sit in their own Try, so a failure only affects that group.
                ' Inside a group, the first failing Add skips the remaining lines. For example, a
                ' missing PulsaSerial3 column leaves txtid3 and mskTel3 bound but the rest of slot
                ' 3 unbound.
                Try

                    ' Every binding targets the same DataTable, so they all share one currency
                    ' manager in the form's BindingContext. Moving its Position changes all the
                    ' controls together.
                    lblloc.DataBindings.Add("Text", dt, "LocationNo")
                    txtLocName.DataBindings.Add("Text", dt, "LocationName")
                Catch

                End Try
                Try

                    txtLocAd.DataBindings.Add("Text", dt, "LocationAddress")
                Catch ex As Exception

                End Try
                Try

                    txtCName.DataBindings.Add("Text", dt, "LocationContactName")
                Catch ex As Exception

                End Try
                Try

                    mskCTelno.DataBindings.Add("Text", dt, "LocationContactNo")
                Catch ex As Exception

                End Try
                Try
                    txtid1.DataBindings.Add("Text", dt, "PulsaId1")
                    mskTel1a.DataBindings.Add("Text", dt, "PulsaTelNo1")
                    lblser1.DataBindings.Add("Text", dt, "PulsaSerial1")
                    lblgps1.DataBindings.Add("Text", dt, "GpsLocation1")
                    lblup1.DataBindings.Add("Text", dt, "LastUpdate1")
                    lblfn1.DataBindings.Add("Text", dt, "FileName1")
                    lblexp1.DataBindings.Add("Text", dt, "ExpiryDate1")
                    mskTel1v.DataBindings.Add("Text", dt, "PulsaVno1")
                Catch
                End Try
                Try
                    txtid2.DataBindings.Add("Text", dt, "PulsaId2")
                    mskTel2.DataBindings.Add("Text", dt, "PulsaTelNo2")
                    lblser2.DataBindings.Add("Text", dt, "PulsaSerial2")
                    lblgps2.DataBindings.Add("Text", dt, "GpsLocation2")
                    lblup2.DataBindings.Add("Text", dt, "LastUpdate2")
                    lblfn2.DataBindings.Add("Text", dt, "FileName2")
                    lblexp2.DataBindings.Add("Text", dt, "ExpiryDate2")
                    mskTel2v.DataBindings.Add("Text", dt, "PulsaVno2")
                Catch
                End Try
                Try
                    txtid3.DataBindings.Add("Text", dt, "PulsaId3")
                    mskTel3.DataBindings.Add("Text", dt, "PulsaTelNo3")
                    lblser3.DataBindings.Add("Text", dt, "PulsaSerial3")
                    lblgps3.DataBindings.Add("Text", dt, "GpsLocation3")
                    lblup3.DataBindings.Add("Text", dt, "LastUpdate3")
                    lblfn3.DataBindings.Add("Text", dt, "FileName3")
                    lblexp3.DataBindings.Add("Text", dt, "ExpiryDate3")
                    mskTel3v.DataBindings.Add("Text", dt, "PulsaVno3")
                Catch
                End Try
                Try
                    txtid4.DataBindings.Add("Text", dt, "PulsaId4")
                    mskTel4.DataBindings.Add("Text", dt, "PulsaTelNo4")
                    lblser4.DataBindings.Add("Text", dt, "PulsaSerial4")
                    lblgps4.DataBindings.Add("Text", dt, "GpsLocation4")
                    lblup4.DataBindings.Add("Text", dt, "LastUpdate4")
                    lblfn4.DataBindings.Add("Text", dt, "FileName4")
                    lblexp4.DataBindings.Add("Text", dt, "ExpiryDate4")
                    mskTel4v.DataBindings.Add("Text", dt, "PulsaVno4")
                Catch
                End Try
                Try
                    txtid5.DataBindings.Add("Text", dt, "PulsaId5")
                    mskTel5.DataBindings.Add("Text", dt, "PulsaTelNo5")
                    lblser5.DataBindings.Add("Text", dt, "PulsaSerial5")
                    lblgps5.DataBindings.Add("Text", dt, "GpsLocation5")
                    lblup5.DataBindings.Add("Text", dt, "LastUpdate5")
                    lblfn5.DataBindings.Add("Text", dt, "FileName5")
                    lblexp5.DataBindings.Add("Text", dt, "ExpiryDate5")
                    mskTel5v.DataBindings.Add("Text", dt, "PulsaVno5")
                Catch
                End Try
                Try
                    txtid6.DataBindings.Add("Text", dt, "PulsaId6")
                    mskTel6.DataBindings.Add("Text", dt, "PulsaTelNo6")
                    lblser6.DataBindings.Add("Text", dt, "PulsaSerial6")
                    lblgps6.DataBindings.Add("Text", dt, "GpsLocation6")
                    lblup6.DataBindings.Add("Text", dt, "LastUpdate6")
                    lblfn6.DataBindings.Add("Text", dt, "FileName6")
                    lblexp6.DataBindings.Add("Text", dt, "ExpiryDate6")
                    mskTel6v.DataBindings.Add("Text", dt, "PulsaVno6")
                Catch
                End Try
                Try
                    txtid7.DataBindings.Add("Text", dt, "PulsaId7")
                    mskTel7.DataBindings.Add("Text", dt, "PulsaTelNo7")
                    lblser7.DataBindings.Add("Text", dt, "PulsaSerial7")
                    lblgps7.DataBindings.Add("Text", dt, "GpsLocation7")
                    lblup7.DataBindings.Add("Text", dt, "LastUpdate7")
                    lblfn7.DataBindings.Add("Text", dt, "FileName7")
                    lblexp7.DataBindings.Add("Text", dt, "ExpiryDate7")
                    mskTel7v.DataBindings.Add("Text", dt, "PulsaVno7")
                Catch
                End Try
                Try
                    txtid8.DataBindings.Add("Text", dt, "PulsaId8")
                    mskTel8.DataBindings.Add("Text", dt, "PulsaTelNo8")
                    lblser8.DataBindings.Add("Text", dt, "PulsaSerial8")
                    lblgps8.DataBindings.Add("Text", dt, "GpsLocation8")
                    lblup8.DataBindings.Add("Text", dt, "LastUpdate8")
                    lblfn8.DataBindings.Add("Text", dt, "FileName8")
                    lblexp8.DataBindings.Add("Text", dt, "ExpiryDate8")
                    mskTel8v.DataBindings.Add("Text", dt, "PulsaVno8")
                Catch
                End Try

                ' BindingContext(dt) returns the same manager the bindings above use, so
                ' navigation code working through thecurrencymanager moves every bound control.
                thecurrencymanager = BindingContext(dt)
                ' Position is zero-based. VB converts the string "0" plus 1 numerically, so the
                ' box shows 1 for the first row. With no matching rows Position is -1 and the box
                ' shows 0.
                txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
                ' With three matches the label reads "of  {3}". The literal already ends in a
                ' space and Space(1) adds a second one.
                lblNoOfrecords.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
                ' WasASearch is set only after the bindings and counters are in place. An
                ' exception above jumps to the Catch and leaves the flag unchanged.
                WasASearch = True

                lblinfo.Text = " * To show all Locations click 'Clear Filter'"
            Catch ex As Exception
                ' A failing query, fill or manager lookup is logged under "Binding". The form then
                ' stays in whatever state the clearing calls left it.
                Recordbug("Binding", ex.Message)
            Finally
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Checks each entered telephone number, in slot order, against all eight PulsaTelNo columns of
    ''' every location. Each number runs its own query.
    ''' </summary>
    Function searchForduplicates() As Boolean
        Dim value As Short = 0
        Dim items As String
        Dim i As Short
        ' The array is declared with upper bound 7, so it holds eight entries, index 0 to 7, one
        ' per telephone mask box.
        Dim Telnoarry(7) As String
        items = ""
        ' Slot 1 reads from mskTel1a, while the other slots use mskTelN without a suffix.
        Telnoarry(0) = mskTel1a.Text
        Telnoarry(1) = mskTel2.Text
        Telnoarry(2) = mskTel3.Text
        Telnoarry(3) = mskTel4.Text
        Telnoarry(4) = mskTel5.Text
        Telnoarry(5) = mskTel6.Text
        Telnoarry(6) = mskTel7.Text
        Telnoarry(7) = mskTel8.Text
        For i = 0 To Telnoarry.Length - 1
            ' Checking stops at the first empty slot. If slots 1 and 3 are filled but slot 2 is
            ' empty, only slot 1 is checked.
            If Telnoarry(i) = "" Then Exit For
            Try
                Dim connection As New OleDb.OleDbDataAdapter("SELECT * FROM Locations" _
                & " WHERE PulsaTelNo1 = ?" & _
                                               " OR PulsaTelNo2 = ?" & _
                                               " OR PulsaTelNo3 = ?" & _
                                               " OR PulsaTelNo4 = ?" & _
                                               " OR PulsaTelNo5 = ?" & _
                                               " OR PulsaTelNo6 = ?" & _
                                               " OR PulsaTelNo7 = ?" & _
                                               " OR PulsaTelNo8 = ?", connection_String)
                ' The same number is bound to all eight positional placeholders, so a row matches
                ' if that number appears in any of its slots.
                For paramNo As Integer = 1 To 8
                    connection.SelectCommand.Parameters.AddWithValue("@TelNo" & paramNo, Telnoarry(i))
                Next
                Dim dt As New DataTable
                connection.Fill(dt)

                ' The manager comes from the form's BindingContext for this table. Its Count
                ' equals the number of rows fetched.
                Telvalidmanager = BindingContext(dt)
                ' On a hit, the first matching location's name is shown, then the match count, for
                ' example "count2". The function's result is then assigned False.
                If dt.Rows.Count > 0 Then
                    MessageBox.Show(CStr(dt.Rows(0)("LocationName")))
                    MessageBox.Show("count" & CShort(Telvalidmanager.Count.ToString))
                    searchForduplicates = False
                End If
            Catch ex As Exception
                ' A failing query for one number is logged under "Duplicate", and the loop goes on
                ' with the next slot.
                Recordbug("Duplicate", ex.Message)
            End Try
        Next
    End Function

    ''' <summary>
    ''' Finds locations whose name starts with TxtSearchAll and copies the first row's values
    ''' straight into the controls. Because nothing is bound, moving thecurrencymanager afterwards
    ''' does not change what the controls show.
    ''' </summary>
    Sub searchLocationName()
        Try
            Dim searchsql As String
            searchsql = "SELECT * FROM Locations WHERE LocationName LIKE ? "
            Dim connection As New OleDb.OleDbDataAdapter(searchsql, connection_String)
            connection.SelectCommand.Parameters.AddWithValue("@LocationName", TxtSearchAll.Text & "%")
            Dim dt As New DataTable
            connection.Fill(dt)
            ' The counter boxes are updated before any row is read, so they reflect the match
            ' count even when the field copies below fail.
            thecurrencymanager = BindingContext(dt)
            txtpositionNo.Text = thecurrencymanager.Position.ToString + 1
            lblNoOfrecords.Text = "of " & Space(1) & "{" & thecurrencymanager.Count.ToString & "}"
            ' If there are no rows, dt.Rows(0) throws inside these inner Try blocks and the error
            ' is swallowed there. The controls keep their previous text, and the outer "no record
            ' found" message appears only when the query or manager steps fail.
            Try
                lblloc.Text = CStr(dt.Rows(0)("LocationNo"))
                txtLocName.Text = CStr(dt.Rows(0)("LocationName"))
                txtLocAd.Text = CStr(dt.Rows(0)("LocationAddress"))
                txtCName.Text = CStr(dt.Rows(0)("LocationContactName"))
                mskCTelno.Text = CStr(dt.Rows(0)("LocationContactNo"))
            Catch
            End Try
            ' CStr throws on a DBNull value, which ends the group early. For example, a null
            ' PulsaSerial2 leaves mskTel2 updated, but lblgps2 through lblexp2 keep their old
            ' text.
            Try
                mskTel1a.Text = CStr(dt.Rows(0)("PulsaTelNo1"))
                lblser1.Text = CStr(dt.Rows(0)("PulsaSerial1"))
                lblgps1.Text = CStr(dt.Rows(0)("GpsLocation1"))
                lblup1.Text = CStr(dt.Rows(0)("LastUpdate1"))
                lblfn1.Text = CStr(dt.Rows(0)("FileName1"))
                lblexp1.Text = CStr(dt.Rows(0)("ExpiryDate1"))
            Catch
            End Try
            Try
                mskTel2.Text = CStr(dt.Rows(0)("PulsaTelNo2"))
                lblser2.Text = CStr(dt.Rows(0)("PulsaSerial2"))
                lblgps2.Text = CStr(dt.Rows(0)("GpsLocation2"))
                lblup2.Text = CStr(dt.Rows(0)("LastUpdate2"))
                lblfn2.Text = CStr(dt.Rows(0)("FileName2"))
                lblexp2.Text = CStr(dt.Rows(0)("ExpiryDate2"))
            Catch
            End Try
            Try
                mskTel3.Text = CStr(dt.Rows(0)("PulsaTelNo3"))
                lblser3.Text = CStr(dt.Rows(0)("PulsaSerial3"))
                lblgps3.Text = CStr(dt.Rows(0)("GpsLocation3"))
                lblup3.Text = CStr(dt.Rows(0)("LastUpdate3"))
                lblfn3.Text = CStr(dt.Rows(0)("FileName3"))
                lblexp3.Text = CStr(dt.Rows(0)("ExpiryDate3"))
            Catch
            End Try
            ' Slot 4 follows the same copy order as the other slots: telephone, serial, GPS, last
            ' update, file name, expiry.
            Try
                mskTel4.Text = CStr(dt.Rows(0)("PulsaTelNo4"))
                lblser4.Text = CStr(dt.Rows(0)("PulsaSerial4"))
                lblgps4.Text = CStr(dt.Rows(0)("GpsLocation4"))
                lblup4.Text = CStr(dt.Rows(0)("LastUpdate4"))
                lblfn4.Text = CStr(dt.Rows(0)("FileName4"))

                lblexp4.Text = CStr(dt.Rows(0)("ExpiryDate4"))
            Catch
            End Try
            Try
                mskTel5.Text = CStr(dt.Rows(0)("PulsaTelNo5"))
                lblser5.Text = CStr(dt.Rows(0)("PulsaSerial5"))
                lblgps5.Text = CStr(dt.Rows(0)("GpsLocation5"))
                lblup5.Text = CStr(dt.Rows(0)("LastUpdate5"))
                lblfn5.Text = CStr(dt.Rows(0)("FileName5"))
                lblexp5.Text = CStr(dt.Rows(0)("ExpiryDate5"))
            Catch
            End Try
            Try
                mskTel6.Text = CStr(dt.Rows(0)("PulsaTelNo6"))
                lblser6.Text = CStr(dt.Rows(0)("PulsaSerial6"))
                lblgps6.Text = CStr(dt.Rows(0)("GpsLocation6"))
                lblup6.Text = CStr(dt.Rows(0)("LastUpdate6"))
                lblfn6.Text = CStr(dt.Rows(0)("FileName6"))
                lblexp6.Text = CStr(dt.Rows(0)("ExpiryDate6"))
            Catch
            End Try
            Try
                mskTel7.Text = CStr(dt.Rows(0)("PulsaTelNo7"))
                lblser7.Text = CStr(dt.Rows(0)("PulsaSerial7"))
                lblgps7.Text = CStr(dt.Rows(0)("GpsLocation7"))
                lblup7.Text = CStr(dt.Rows(0)("LastUpdate7"))
                lblfn7.Text = CStr(dt.Rows(0)("FileName7"))
                lblexp7.Text = CStr(dt.Rows(0)("ExpiryDate7"))
            Catch
            End Try
            ' Slot 8 is the last group. None of these groups copies the PulsaId or PulsaVno
            ' columns that the filter method binds.
            Try
                mskTel8.Text = CStr(dt.Rows(0)("PulsaTelNo8"))
                lblser8.Text = CStr(dt.Rows(0)("PulsaSerial8"))
                lblgps8.Text = CStr(dt.Rows(0)("GpsLocation8"))
                lblup8.Text = CStr(dt.Rows(0)("LastUpdate8"))
                lblfn8.Text = CStr(dt.Rows(0)("FileName8"))
                lblexp8.Text = CStr(dt.Rows(0)("ExpiryDate8"))
            Catch
            End Try
        Catch ex As Exception
            MessageBox.Show("There was no record found", "EvmeDor GSM-(Error SP10022)")
        Finally
            ' The Finally block clears searchall whether the search succeeded, found nothing or
            ' failed.
            searchall = False
        End Try
    End Sub

    ''' <summary>
    ''' Clears the search text before reloading, so any later filter starts from an empty box. The
    ''' form and status are cleared before LoadDatabase runs.
    ''' </summary>
    Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TxtSearchAll.Clear()
        ClearForm()
        ClearStatus()
        LoadDatabase()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only where it is attached with AddHandler. It
    ''' reads the parent window's modem label rather than the sender.
    ''' </summary>
    Public Sub lblModemRes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' InStr returns a 1-based position, or 0 when "OK" is absent, so any response containing
        ' OK counts as a success.
        If InStr(frmMDIParent.lblModemRes.Text, "OK") > 0 Then
            lblresp.Visible = True
            txtfn.Enabled = True
            GroupBDeploy.Enabled = True
            GroupBDest.Enabled = True
        Else
            lblresp.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Starts an interrogation of telephone slot 2, but only after CheckModemAgain has set
    ''' finalcheck. If finalcheck is False, the handler stops without touching the slot or opening
    ''' the dialog.
    ''' </summary>
    Private Sub btnIntero2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero2.Click
        lblTimer.Text = "0:0:0"
        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If

        CheckFoneNo2()
        GroupBDest.Cursor = Cursors.WaitCursor
        ' WhichTelno records the slot for code that runs while the dialog is open. TelNoCom is
        ' blanked before showinterstatus1 runs and filled only afterwards, so showinterstatus1
        ' sees it empty.
        WhichTelno = 2
        TelNoCom = ""
        showinterstatus1()

        TelNoCom = mskTel2.Text
        ' ShowDialog is modal and blocks until InterDialog closes. DoEvents then processes the
        ' pending messages before the slot's colours are reset to the defaults.
        InterDialog.ShowDialog()
        Application.DoEvents()
        mskTel2.BackColor = Color.Empty
        mskTel2.ForeColor = Color.Empty

    End Sub

    ''' <summary>
    ''' Slot 3 counterpart of the slot 2 handler, using CheckFoneNo3, WhichTelno 3 and mskTel3 in
    ''' the same order of steps.
    ''' </summary>
    Private Sub btnIntero3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero3.Click
        lblTimer.Text = "0:0:0"
        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If

        CheckFoneNo3()
        GroupBDest.Cursor = Cursors.WaitCursor
        WhichTelno = 3
        TelNoCom = ""
        showinterstatus1()

        ' TelNoCom has to be set before ShowDialog, because the dialog opens as soon as this line
        ' is done.
        TelNoCom = mskTel3.Text
        InterDialog.ShowDialog()
        Application.DoEvents()
        mskTel3.BackColor = Color.Empty
        mskTel3.ForeColor = Color.Empty
    End Sub

    ''' <summary>
    ''' Slot 4 counterpart. The finalcheck gate again comes first, so a failed modem check leaves
    ''' WhichTelno and TelNoCom at their previous values.
    ''' </summary>
    Private Sub btnIntero4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero4.Click
        lblTimer.Text = "0:0:0"
        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If

        CheckFoneNo4()
        GroupBDest.Cursor = Cursors.WaitCursor
        WhichTelno = 4
        TelNoCom = ""
        showinterstatus1()

        TelNoCom = mskTel4.Text
        InterDialog.ShowDialog()
        Application.DoEvents()
        ' Both colours go back to Color.Empty only after the modal dialog has closed, so any
        ' highlight on the box stays visible during the interrogation.
        mskTel4.BackColor = Color.Empty
        mskTel4.ForeColor = Color.Empty
    End Sub

    ''' <summary>
    ''' Slot 5 counterpart, using CheckFoneNo5, WhichTelno 5 and the mskTel5 box.
    ''' </summary>
    Private Sub btnIntero5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntero5.Click
        lblTimer.Text = "0:0:0"
        CheckModemAgain()
        If finalcheck = True Then
            lblresp.Visible = True
        Else
            lblresp.Visible = False
            Exit Sub
        End If

        CheckFoneNo5()
        GroupBDest.Cursor = Cursors.WaitCursor
        WhichTelno = 5
        TelNoCom = ""
        showinterstatus1()

        ' The dialog works on whatever mskTel5 holds at this moment. Editing the box while the
        ' dialog is open is impossible, because ShowDialog is modal.
        TelNoCom = mskTel5.Text
        InterDialog.ShowDialog()
        Application.DoEvents()
        mskTel5.BackColor = Color.Empty
        mskTel5.ForeColor = Color.Empty
    End Sub

End Class
