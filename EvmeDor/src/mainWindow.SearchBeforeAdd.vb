' Before a location's record is saved, checks that none of the telephone numbers or inventory ids
' typed on the form already belongs to a different location in the Locations table. The one
' routine copies the 24 entry boxes into an array and runs one parameterized OleDb query for each
' non-blank entry. It then compares the location ids that come back with the location shown in
' lblloc. Each clash turns its box yellow, shows an error box naming the other location, and sets
' the form-level foundinSearch flag for callers to read afterwards. A database error is recorded
' through CodeModule.Recordbug, and the check moves on to the next entry.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#End Region
	''' <summary>
	''' Nothing is returned; the result is foundinSearch, which is True if at least one entry
	''' clashed. Boxes that pass are not recolored, so yellow left from an earlier run stays until
	''' other code changes it.
	''' </summary>
	Public Sub SearchBeforeAddtoDB()
		
		'This routine will search the database before adding a telephone number or Inventory Id
		Dim RecordCount As Integer
		Dim ADRecordCount As String
		' ValidationData has upper bound 23, so it holds 24 slots. Its index also selects which
		' control the If/ElseIf chain below highlights, so the slot order here must match that
		' chain.
		Dim HoldLocid, HoldLocName, ValidationData(23) As String
		Dim SqlCommand As String
		Dim myADNetEventSearch As OleDbDataAdapter
		Dim mydsNetEventSearch As DataTable
		Dim Ctr As Short
		Dim ParamCtr As Integer
		Dim RowIdx As Integer
		' Cleared first so a result from an earlier call cannot carry into this one; the loop
		' below can only set it back to True.
		foundinSearch = False


		' Slots 0 to 7 hold mskTel1a and mskTel2 to mskTel8, and slots 8 to 15 hold the matching v
		' boxes; both groups are reported as telephone numbers.
		ValidationData(0) = mskTel1a.Text
		ValidationData(1) = mskTel2.Text
		ValidationData(2) = mskTel3.Text
		ValidationData(3) = mskTel4.Text
		ValidationData(4) = mskTel5.Text
		ValidationData(5) = mskTel6.Text
		ValidationData(6) = mskTel7.Text
		ValidationData(7) = mskTel8.Text
		ValidationData(8) = mskTel1v.Text
		ValidationData(9) = mskTel2v.Text
		ValidationData(10) = mskTel3v.Text
		ValidationData(11) = mskTel4v.Text
		ValidationData(12) = mskTel5v.Text
		ValidationData(13) = mskTel6v.Text
		ValidationData(14) = mskTel7v.Text
		ValidationData(15) = mskTel8v.Text


		' Slots 16 to 23 hold the eight id boxes and are reported as inventory numbers.
		ValidationData(16) = txtid1.Text
		ValidationData(17) = txtid2.Text
		ValidationData(18) = txtid3.Text
		ValidationData(19) = txtid4.Text
		ValidationData(20) = txtid5.Text
		ValidationData(21) = txtid6.Text
		ValidationData(22) = txtid7.Text
		ValidationData(23) = txtid8.Text
		
		' Each non-blank slot gets its own query and its own message box, so three entries that
		' already exist elsewhere produce three messages, in slot order.
		For Ctr = 0 To 23
			' Only boxes with text are searched; an empty box costs no query and is never
			' reported.
			If ValidationData(Ctr) <> "" Then
				
				
				'Open the database and check for valid PLC telephone number
				Try
					' Every placeholder receives the same value, so a row matches if the entry
					' equals any of the 16 telephone columns or the 8 id columns. A telephone
					' entry can therefore clash with a stored id, and an id entry with a stored
					' number. Because all the values are equal, the column order here does not
					' have to line up with the parameters, but there must still be exactly 24
					' placeholders.
					SqlCommand = "SELECT * FROM Locations WHERE  PulsaTelNo1 = ?" & " OR PulsaVno1 = ?" & " OR PulsaTelNo2 = ?" & " OR PulsaVno2 = ?" & " OR PulsaTelNo3 = ?" & " OR PulsaVno3 = ?" & " OR PulsaTelNo4 = ?" & " OR PulsaVno4 = ?" & " OR PulsaTelNo5 = ?" & " OR PulsaVno5 = ?" & " OR PulsaTelNo6 = ?" & " OR PulsaVno6 = ?" & " OR PulsaTelNo7 = ?" & " OR PulsaVno7 = ?" & " OR PulsaVno8 = ?" & " OR PulsaTelNo8 = ?" & " OR PulsaId1 = ?" & " OR PulsaId2 = ?" & " OR PulsaId3 = ?" & " OR PulsaId4 = ?" & " OR PulsaId5 = ?" & " OR PulsaId6 = ?" & " OR PulsaId7 = ?" & " OR PulsaId8 = ?"
					
					' The adapter is built from the connection string, so it creates its own
					' connection for this one query rather than using a shared open one.
					myADNetEventSearch = New OleDbDataAdapter(SqlCommand, connection_String)
					' OleDb binds "?" placeholders by position and ignores the name, so this loop
					' must add exactly as many parameters as the query has placeholders. Adding a
					' column to the WHERE clause means raising the 24 here as well.
					For ParamCtr = 1 To 24
						myADNetEventSearch.SelectCommand.Parameters.AddWithValue("?", ValidationData(Ctr))
					Next ParamCtr
					' A fresh table for each entry keeps rows from the previous entry out of this
					' count. Fill opens and closes the adapter's connection itself.
					mydsNetEventSearch = New DataTable
					myADNetEventSearch.Fill(mydsNetEventSearch)
					' The row count goes to a string and back, which gives the same number. Zero
					' means no location holds this value.
					ADRecordCount = CStr(mydsNetEventSearch.Rows.Count)
					RecordCount = CInt(ADRecordCount)
					
					' Any returned row may still be the location being edited, since its own saved
					' numbers match too; the scan below separates that case from a real clash.
					If RecordCount <> 0 Then
						' The returned rows are read until one belongs to another location. Its
						' first column is taken as the location id and its second as the location
						' name, so this depends on the column order of the Locations table.
						For RowIdx = 0 To RecordCount - 1
							HoldLocid = mydsNetEventSearch.Rows(RowIdx).Item(0).ToString()
							HoldLocName = mydsNetEventSearch.Rows(RowIdx).Item(1).ToString()
							If HoldLocid <> lblloc.Text Then Exit For
						Next RowIdx
						
						' HoldLocid differs from lblloc.Text only when the scan stopped on a row
						' from another location. For example, with lblloc.Text "12" and returned
						' ids "12" then "37", the scan stops on the second row, so the message
						' names that row's location. If only "12" comes back, the entry is the
						' location's own value and no error is raised.
						If RecordCount <> 0 And HoldLocid <> lblloc.Text Then
							foundinSearch = True
							' Ctr selects the control to turn yellow. Every telephone branch
							' repeats the same message text and error code, so changing the
							' wording means editing each branch.
							If Ctr = 0 Then
								mskTel1a.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 1 Then 
								mskTel2.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 2 Then 
								mskTel3.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 3 Then 
								mskTel4.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 4 Then 
								mskTel5.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 5 Then 
								mskTel6.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 6 Then 
								mskTel7.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 7 Then 
								mskTel8.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 8 Then 
								mskTel1v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 9 Then 
								mskTel2v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 10 Then 
								mskTel3v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 11 Then 
								mskTel4v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 12 Then 
								mskTel5v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 13 Then 
								mskTel6v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 14 Then 
								mskTel7v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 15 Then 
								mskTel8v.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 16 Then 
								' From slot 16 on, the message speaks of inventory ID numbers
								' instead of telephone numbers but keeps the same error code.
								txtid1.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 17 Then 
								txtid2.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 18 Then 
								txtid3.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 19 Then 
								txtid4.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 20 Then 
								txtid5.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 21 Then 
								txtid6.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 22 Then 
								txtid7.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							ElseIf Ctr = 23 Then 
								txtid8.BackColor = System.Drawing.Color.Yellow
								MessageBox.Show("You cannot duplicate Inventory numbers." & vbCrLf & "ID Number:" & Space(1) & ValidationData(Ctr) & Space(1) & "exists in Location:" & Space(1) & HoldLocName, "EvmeDor GSM-(Error SP10024)", MessageBoxButtons.OK, MessageBoxIcon.Error)
							End If
							
						End If
						
					End If
				Catch excpt As Exception

					' A failed query for one entry is logged under this caption and skipped.
					' foundinSearch is not set for that entry, and the loop goes on with the next
					' slot, so if every query fails the flag stays False.
					Call CodeModule.Recordbug("Search Database for Record", excpt.Message)

				End Try
			End If
		Next Ctr
	End Sub
End Class
