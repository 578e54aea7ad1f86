' Handles cancelling an entry, unbinding the record controls and searching the Locations table by
' name or by any of its eight pulsa telephone numbers. Cancel asks for confirmation only when an
' entry field holds text, clears the form, then calls LoadDatabase or RefreshData depending on the
' shared WasASearch flag before returning the form to its read-only browse state. The search
' button delegates to filterdatabase. filterDB2 runs a parameterised OleDb query, copies the first
' matching row into the location and telephone-slot controls, and points the shared CodeModule
' currency manager at the result table so the position and record-count labels describe that
' result.
Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Because the conditions are joined with Or rather than OrElse, every Text is read. The
        ' prompt appears only if at least one listed field is non-empty, so cancelling an empty
        ' form skips straight to clearing.
        If txtLocName.Text <> "" Or txtLocAd.Text <> "" Or txtCName.Text <> "" _
        Or mskCTelno.Text <> "" Or mskTel1a.Text <> "" Or mskTel2.Text <> "" _
         Or mskTel3.Text <> "" Or mskTel4.Text <> "" Or mskTel5.Text <> "" _
        Or mskTel6.Text <> "" Or mskTel7.Text <> "" Or mskTel8.Text <> "" Or mskTel1v.Text <> "" Or mskTel2v.Text <> "" _
         Or mskTel3v.Text <> "" Or mskTel4v.Text <> "" Or mskTel5v.Text <> "" _
        Or mskTel6v.Text <> "" Or mskTel7v.Text <> "" Or mskTel8v.Text <> "" Or txtid1.Text <> "" Or txtid2.Text <> "" _
         Or txtid3.Text <> "" Or txtid4.Text <> "" Or txtid5.Text <> "" _
        Or txtid6.Text <> "" Or txtid7.Text <> "" Or txtid8.Text <> "" Then

            ' Answering No leaves before anything is cleared, so the unsaved entry and the button
            ' states stay untouched.
            If MessageBox.Show("This action will clear any unsaved entry. Do you want to continue?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        clearTelTxbk()
        cleartxtid()
        ClearForm()
        btnCancel.Enabled = False
        GroupFilter.Enabled = True
        clearTelTxbk()

        ' When WasASearch is set, LoadDatabase is called and the flag is reset. A later cancel
        ' therefore takes the RefreshData path unless something sets the flag again.
        If WasASearch = True Then
            LoadDatabase()
            WasASearch = False
        Else
            RefreshData()
        End If
        ' These steps put the form back in browse state: read-only, not a new record, editing off,
        ' Save disabled and New enabled.
        ReadOnlyForm()
        NewRecord = False
        NoRecordfound()
        enableEdit = False
        btnSave.Enabled = False
        btnNew.Enabled = True
    End Sub

    ''' <summary>
    ''' Empties the DataBindings collection of the location controls, of the seven controls in each
    ''' of the eight telephone slots and of the eight id text boxes, so none of them stays tied to
    ''' the source it was bound to.
    ''' </summary>
    Public Sub ClearBingings()
        lblloc.DataBindings.Clear()
        txtLocName.DataBindings.Clear()
        txtLocAd.DataBindings.Clear()
        mskCTelno.DataBindings.Clear()
        txtCName.DataBindings.Clear()
        mskTel1a.DataBindings.Clear()
        lblser1.DataBindings.Clear()
        lblgps1.DataBindings.Clear()
        lblup1.DataBindings.Clear()
        lblfn1.DataBindings.Clear()
        lblexp1.DataBindings.Clear()
        mskTel1v.DataBindings.Clear()
        mskTel2.DataBindings.Clear()
        lblser2.DataBindings.Clear()
        lblgps2.DataBindings.Clear()
        lblup2.DataBindings.Clear()
        lblfn2.DataBindings.Clear()
        lblexp2.DataBindings.Clear()
        mskTel2v.DataBindings.Clear()
        mskTel3.DataBindings.Clear()
        lblser3.DataBindings.Clear()
        lblgps3.DataBindings.Clear()
        lblup3.DataBindings.Clear()
        lblfn3.DataBindings.Clear()
        lblexp3.DataBindings.Clear()
        mskTel3v.DataBindings.Clear()
        mskTel4.DataBindings.Clear()
        lblser4.DataBindings.Clear()
        lblgps4.DataBindings.Clear()
        lblup4.DataBindings.Clear()
        lblfn4.DataBindings.Clear()
        lblexp4.DataBindings.Clear()
        mskTel4v.DataBindings.Clear()
        mskTel5.DataBindings.Clear()
        lblser5.DataBindings.Clear()
        lblgps5.DataBindings.Clear()
        lblup5.DataBindings.Clear()
        lblfn5.DataBindings.Clear()
        lblexp5.DataBindings.Clear()
        mskTel5v.DataBindings.Clear()
        mskTel6.DataBindings.Clear()
        lblser6.DataBindings.Clear()
        lblgps6.DataBindings.Clear()
        lblup6.DataBindings.Clear()
        lblfn6.DataBindings.Clear()
        lblexp6.DataBindings.Clear()
        mskTel6v.DataBindings.Clear()
        mskTel7.DataBindings.Clear()
        lblser7.DataBindings.Clear()
        lblgps7.DataBindings.Clear()
        lblup7.DataBindings.Clear()
        lblfn7.DataBindings.Clear()
        lblexp7.DataBindings.Clear()
        mskTel7v.DataBindings.Clear()
        mskTel8.DataBindings.Clear()
        lblser8.DataBindings.Clear()
        lblgps8.DataBindings.Clear()
        lblup8.DataBindings.Clear()
        lblfn8.DataBindings.Clear()
        lblexp8.DataBindings.Clear()
        mskTel8v.DataBindings.Clear()
        txtid1.DataBindings.Clear()
        txtid2.DataBindings.Clear()
        txtid3.DataBindings.Clear()
        txtid4.DataBindings.Clear()
        txtid5.DataBindings.Clear()
        txtid6.DataBindings.Clear()
        txtid7.DataBindings.Clear()
        txtid8.DataBindings.Clear()
    End Sub

    ''' <summary>
    ''' Only filterdatabase is called here. filterDB2 is not reached from this handler.
    ''' </summary>
    Private Sub BtnSearchAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearchAll.Click
        filterdatabase()
    End Sub

    Public Sub filterDB2()
        ' OleDb matches ? placeholders by position, not by name. The parameters must be added in
        ' this order: LocationName first, then PulsaTelNo1 through PulsaTelNo8. For search text
        ' 0244, names starting with 0244 match, and so does any row where one telephone column
        ' equals exactly 0244.
        Dim query As String = "SELECT * FROM Locations WHERE LocationName LIKE ? " _
            & "OR PulsaTelNo1 = ? OR PulsaTelNo2 = ? " _
            & "OR PulsaTelNo3 = ? OR PulsaTelNo4 = ? " _
            & "OR PulsaTelNo5 = ? OR PulsaTelNo6 = ? " _
            & "OR PulsaTelNo7 = ? OR PulsaTelNo8 = ?"
        ' The adapter is built from the connection string, so Fill opens and closes its own
        ' connection.
        Dim MyDataAdp As New OleDbDataAdapter(query, CodeModule.connection_String)
        MyDataAdp.SelectCommand.Parameters.AddWithValue("@LocationName", TxtSearchAll.Text & "%")
        ' Adds the eight telephone parameters in column order to line up with the eight remaining
        ' ? marks. The @ names only label them.
        For i As Integer = 1 To 8
            MyDataAdp.SelectCommand.Parameters.AddWithValue("@PulsaTelNo" & i, TxtSearchAll.Text)
        Next
        Dim table As New DataTable()
        MyDataAdp.Fill(table)
        ' ClearForm runs before any assignment. Controls whose block fails below are left as
        ' ClearForm leaves them.
        ClearForm()
        ' Each Try block stands alone with an empty Catch. If no row matched, Rows(0) throws and
        ' the block is skipped. A null column throws when converted for Text, which abandons only
        ' the rest of that block. For example, if GpsLocation3 is null, lblser3 is set but lblgps3
        ' through mskTel3v are not, while slot 4 still fills.
        Try
            lblloc.Text = table.Rows(0).Item("LocationNo")
            txtLocName.Text = table.Rows(0).Item("LocationName")
            txtLocAd.Text = table.Rows(0).Item("LocationAddress")
            txtCName.Text = table.Rows(0).Item("LocationContactName")
            mskCTelno.Text = table.Rows(0).Item("LocationContactNo")
        Catch
        End Try
        Try
            ' Slot 1 writes its number to mskTel1a, unlike slots 2 to 8, which use mskTelN.
            mskTel1a.Text = table.Rows(0).Item("PulsaTelNo1")
            lblser1.Text = table.Rows(0).Item("PulsaSerial1")
            lblgps1.Text = table.Rows(0).Item("GpsLocation1")
            lblup1.Text = table.Rows(0).Item("LastUpdate1")
            lblfn1.Text = table.Rows(0).Item("FileName1")
            lblexp1.Text = table.Rows(0).Item("ExpiryDate1")
            mskTel1v.Text = table.Rows(0).Item("PulsaVno1")

        Catch
        End Try
        Try
            mskTel2.Text = table.Rows(0).Item("PulsaTelNo2")
            lblser2.Text = table.Rows(0).Item("PulsaSerial2")
            lblgps2.Text = table.Rows(0).Item("GpsLocation2")
            lblup2.Text = table.Rows(0).Item("LastUpdate2")
            lblfn2.Text = table.Rows(0).Item("FileName2")
            lblexp2.Text = table.Rows(0).Item("ExpiryDate2")
            mskTel2v.Text = table.Rows(0).Item("PulsaVno2")

        Catch
        End Try
        Try
            mskTel3.Text = table.Rows(0).Item("PulsaTelNo3")
            lblser3.Text = table.Rows(0).Item("PulsaSerial3")
            lblgps3.Text = table.Rows(0).Item("GpsLocation3")
            lblup3.Text = table.Rows(0).Item("LastUpdate3")
            lblfn3.Text = table.Rows(0).Item("FileName3")
            lblexp3.Text = table.Rows(0).Item("ExpiryDate3")
            mskTel3v.Text = table.Rows(0).Item("PulsaVno3")

        Catch
        End Try
        Try
            mskTel4.Text = table.Rows(0).Item("PulsaTelNo4")
            lblser4.Text = table.Rows(0).Item("PulsaSerial4")
            lblgps4.Text = table.Rows(0).Item("GpsLocation4")
            lblup4.Text = table.Rows(0).Item("LastUpdate4")
            lblfn4.Text = table.Rows(0).Item("FileName4")
            lblexp4.Text = table.Rows(0).Item("ExpiryDate4")
            mskTel4v.Text = table.Rows(0).Item("PulsaVno4")

        Catch
        End Try
        Try
            mskTel5.Text = table.Rows(0).Item("PulsaTelNo5")
            lblser5.Text = table.Rows(0).Item("PulsaSerial5")
            lblgps5.Text = table.Rows(0).Item("GpsLocation5")
            lblup5.Text = table.Rows(0).Item("LastUpdate5")
            lblfn5.Text = table.Rows(0).Item("FileName5")
            lblexp5.Text = table.Rows(0).Item("ExpiryDate5")
            mskTel5v.Text = table.Rows(0).Item("PulsaVno5")

        Catch
        End Try
        Try
            mskTel6.Text = table.Rows(0).Item("PulsaTelNo6")
            lblser6.Text = table.Rows(0).Item("PulsaSerial6")
            lblgps6.Text = table.Rows(0).Item("GpsLocation6")
            lblup6.Text = table.Rows(0).Item("LastUpdate6")
            lblfn6.Text = table.Rows(0).Item("FileName6")
            lblexp6.Text = table.Rows(0).Item("ExpiryDate6")
            mskTel6v.Text = table.Rows(0).Item("PulsaVno6")

        Catch
        End Try
        Try
            mskTel7.Text = table.Rows(0).Item("PulsaTelNo7")
            lblser7.Text = table.Rows(0).Item("PulsaSerial7")
            lblgps7.Text = table.Rows(0).Item("GpsLocation7")
            lblup7.Text = table.Rows(0).Item("LastUpdate7")
            lblfn7.Text = table.Rows(0).Item("FileName7")
            lblexp7.Text = table.Rows(0).Item("ExpiryDate7")
            mskTel7v.Text = table.Rows(0).Item("PulsaVno7")

        Catch
        End Try
        Try
            mskTel8.Text = table.Rows(0).Item("PulsaTelNo8")
            lblser8.Text = table.Rows(0).Item("PulsaSerial8")
            lblgps8.Text = table.Rows(0).Item("GpsLocation8")
            lblup8.Text = table.Rows(0).Item("LastUpdate8")
            lblfn8.Text = table.Rows(0).Item("FileName8")
            lblexp8.Text = table.Rows(0).Item("ExpiryDate8")
            mskTel8v.Text = table.Rows(0).Item("PulsaVno8")

        Catch
        End Try


        ' BindingContext returns the CurrencyManager for this new table. It is stored in the
        ' shared CodeModule field so that other code navigating records works over this result
        ' rather than the previous source.
        CodeModule.thecurrencymanager = Me.BindingContext(table)
        ' Position is zero-based, so the first row, at position 0, displays as 1. An empty table
        ' gives position -1, which displays as 0.
        txtpositionNo.Text = CDbl(CodeModule.thecurrencymanager.Position.ToString) + 1
        ' The literal's trailing space plus Space(1) gives two spaces. With 3 matching rows the
        ' label reads "of  {3}".
        lblNoOfrecords.Text = "of " & Space(1) & "{" & CodeModule.thecurrencymanager.Count.ToString & "}"

    End Sub

End Class
