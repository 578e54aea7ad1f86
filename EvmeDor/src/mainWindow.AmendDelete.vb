' Amend and delete handlers for the locations form. Amend puts the form into edit mode, leaving
' only Save and Cancel usable. Delete removes the current location row by its number in lblloc,
' after the user confirms, then reloads the data. NoRecordfound runs after each delete and sets
' the buttons from the row count of thecurrencymanager.
Imports System.Windows
Imports System.Data.OleDb
Imports System.Math

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
    'Variable to enable or disable controls
    'Connects to the back end
    'integer to save the loc name position when over printing second form
    Private locNamePosition As Short
    ''' <summary>
    ''' An empty lblloc means no location is shown, so the handler warns and stops. Otherwise it
    ''' sets enableEdit before calling endableupdate and locks filter, amend, delete and new.
    ''' </summary>
    Private Sub btnAmend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAmend.Click
        If lblloc.Text = "" Then
            MessageBox.Show("There is no location to amend.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        btnSave.Text = "Save"
        enableEdit = True
        endableupdate()
        GroupFilter.Enabled = False
        btnAmend.Enabled = False
        btnDelete.Enabled = False
        btnSave.Enabled = True
        btnNew.Enabled = False
        btnCancel.Enabled = True
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim thecmdPro As OleDbCommand
        Try
            If (lblloc.Text = "") Then
                MessageBox.Show("There is no location to delete.", "EvmeDor GSM", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Answering No exits before any connection is opened, so nothing is changed.
            If MessageBox.Show("Location" & Space(1) & txtLocName.Text & Space(1) & " will be Deleted do you want to continue?", "AlmeZoConnent", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            cn = New OleDbConnection(connection_String)
            cn.Open()

            thecmdPro = New OleDbCommand
            ' CInt on lblloc means a non-numeric label throws here, and the Catch passes the
            ' message to Recordbug.
            thecmdPro.CommandText = "delete from locations where LocationNo= " & CInt(lblloc.Text) & "  "
            thecmdPro.Connection = cn
            oledbTelupdateAdapter.DeleteCommand = thecmdPro
            oledbTelupdateAdapter.DeleteCommand.ExecuteNonQuery()
            MessageBox.Show("Location" & Space(1) & txtLocName.Text & Space(1) & " has been deleted successfully", "EvmeDor GSM")
            ' WasASearch picks a full LoadDatabase when the deletion came from search results and
            ' then clears the flag. Otherwise RefreshData reloads the current view.
            If WasASearch = True Then
                LoadDatabase()
                WasASearch = False
            Else
                RefreshData()
            End If

        Catch ex As Exception
            Recordbug("Delete", ex.Message)
        Finally
            ' Finally runs on every path through the Try, including the early exits, so the
            ' buttons are re-evaluated each time.
            NoRecordfound()
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' All six navigation and search buttons are turned off first. With zero rows, the amend,
    ''' delete, search box and print controls are also disabled and the user is prompted to click
    ''' New. Otherwise every one of these controls is re-enabled.
    ''' </summary>
    Public Sub NoRecordfound()
        BtnSearchAll.Enabled = False
        Button14.Enabled = False
        btnFrecord.Enabled = False
        btnBack.Enabled = False
        btnNext.Enabled = False
        btnLrecord.Enabled = False
        If thecurrencymanager.Count = 0 Then
            lblinfo.Text = "To add a Location click 'New'"
            btnAmend.Enabled = False
            btnDelete.Enabled = False
            BtnSearchAll.Enabled = False
            Button14.Enabled = False
            btnFrecord.Enabled = False
            btnBack.Enabled = False
            btnNext.Enabled = False
            btnLrecord.Enabled = False
            TxtSearchAll.Enabled = False
            btnPrintloc.Enabled = False
        Else
            btnAmend.Enabled = True
            btnDelete.Enabled = True
            BtnSearchAll.Enabled = True
            Button14.Enabled = True
            btnFrecord.Enabled = True
            btnBack.Enabled = True
            btnNext.Enabled = True
            btnLrecord.Enabled = True
            TxtSearchAll.Enabled = True
            btnPrintloc.Enabled = True
            lblinfo.Text = ""
        End If
    End Sub
End Class
