' Duplicate and search-match checks for the telephone fields mskTel3v, mskTel4v and mskTel5v on
' the main window. Each field's TextChanged handler compares the field with TxtSearchAll and shows
' or hides that field's SPic marker. When the status panel is visible, a match also shows a hint
' to filter in GSM locations. The Leave handlers for mskTel4v and mskTel5v compare the field with
' each other telephone field in a fixed order, stopping at the first match. On a match they paint
' both fields yellow, warn, return focus and exit, calling clearTelTxbk before the checks and
' again only when every check passes.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Xml.Serialization

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every edit of mskTel3v, so the marker tracks the current text. For example, typing
    ''' the last digit that makes the field equal TxtSearchAll shows SPic3v, and deleting a digit
    ''' hides it again.
    ''' </summary>
    Private Sub mskTel3v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel3v.TextChanged
        If Not mskTel3v.Text = "" Then
            ' Exact string equality with the search box text. A partial or differently formatted
            ' number does not count as a match.
            If mskTel3v.Text = TxtSearchAll.Text Then
                SPic3v.Visible = True
                ' The hint appears only while Panelstatus is visible. It can appear again on a
                ' later edit that makes the texts equal once more.
                If Panelstatus.Visible = True Then MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
            Else
                SPic3v.Visible = False
            End If
        ElseIf mskTel3v.Text = "" Then
            SPic3v.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks mskTel4v against the other telephone fields when focus leaves it, so a duplicate is
    ''' caught before the user moves on.
    ''' </summary>
    Private Sub mskTel4v_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel4v.Leave
        ' Called before any comparison, so whatever clearTelTxbk resets is applied each time the
        ' field is left, including when the field is empty.
        clearTelTxbk()
        ' An empty field skips every comparison. Blank fields are never reported as duplicates of
        ' each other, and clearTelTxbk runs only once.
        If Not mskTel4v.Text = "" Then
            ' The comparisons run in a fixed order: 1a, 1v, 2, 2v, 3, 3v, 4, 5, 5v, 6, 6v, 7, 7v,
            ' 8, 8v. The first equal field wins. For example, if mskTel4v holds 5550100 and so do
            ' mskTel2v and mskTel7, only mskTel2v is painted and named by the warning, because the
            ' 2v test comes first.
            If mskTel4v.Text = mskTel1a.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus goes back to mskTel4v and Exit Sub stops the remaining checks. The second
                ' clearTelTxbk call is then skipped, so both yellow fields stay as they are until
                ' the field is left again.
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel1v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel2.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel2v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel3.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel3v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            ' mskTel4v is compared with mskTel4 too, so the two fields of the same slot cannot
            ' hold the same number.
            If mskTel4v.Text = mskTel4.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel5.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel5v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel6.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel6v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel7.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel7v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel8.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            If mskTel4v.Text = mskTel8v.Text Then
                mskTel4v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel4v.Focus()
                Exit Sub
            End If
            ' Reached only when no field matched. It runs clearTelTxbk a second time, after all
            ' fifteen comparisons have passed.
            clearTelTxbk()
        End If
    End Sub

    ''' <summary>
    ''' Same marker logic as the mskTel3v handler, applied to mskTel4v and SPic4v. It compares only
    ''' with TxtSearchAll, never with the other telephone fields.
    ''' </summary>
    Private Sub mskTel4v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel4v.TextChanged
        If Not mskTel4v.Text = "" Then
            If mskTel4v.Text = TxtSearchAll.Text Then
                SPic4v.Visible = True
                If Panelstatus.Visible = True Then MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
            Else
                SPic4v.Visible = False
            End If
        ElseIf mskTel4v.Text = "" Then
            SPic4v.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Leave check for mskTel5v, built the same way as the mskTel4v handler. Only the comparison
    ''' list differs. It is compared with mskTel4 and mskTel4v and with its own slot field, mskTel5.
    ''' </summary>
    Private Sub mskTel5v_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel5v.Leave
        ' Runs on every exit from the field, whether or not the field holds a number.
        clearTelTxbk()
        ' Blank means no comparisons at all. Clearing the field and tabbing away never raises the
        ' duplicate warning.
        If Not mskTel5v.Text = "" Then
            If mskTel5v.Text = mskTel1a.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel1v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel2.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel2v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            ' The order here is 1a, 1v, 2, 2v, 4, 4v, 5, 3, 3v, 6 and onward, so the slot 4 and 5
            ' fields are tested before slot 3. If mskTel5v equals both mskTel3 and mskTel4,
            ' mskTel4 is the one painted yellow.
            If mskTel5v.Text = mskTel4.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            ' This test pairs with the mskTel4v handler's check against mskTel5v. Whichever of the
            ' two fields is left second reports the clash between them.
            If mskTel5v.Text = mskTel4v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            ' Comparing with mskTel5 keeps the two fields of slot 5 from holding the same number.
            If mskTel5v.Text = mskTel5.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Each failing branch ends the same way: both fields yellow, the same SP10023
                ' warning, focus back on mskTel5v, and an early exit.
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel3.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel3v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel6.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel6v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel7.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel7v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel8.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            If mskTel5v.Text = mskTel8v.Text Then
                mskTel5v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel5v.Focus()
                Exit Sub
            End If
            ' Runs only after all fifteen comparisons pass, mirroring the end of the mskTel4v
            ' handler.
            clearTelTxbk()
        End If
    End Sub

    ''' <summary>
    ''' Marker logic for mskTel5v and SPic5v. Like the other two TextChanged handlers, it can show
    ''' the GSM hint only while Panelstatus is visible.
    ''' </summary>
    Private Sub mskTel5v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel5v.TextChanged
        If Not mskTel5v.Text = "" Then
            ' Only an exact match with TxtSearchAll shows SPic5v. Any other non-empty text hides
            ' it.
            If mskTel5v.Text = TxtSearchAll.Text Then
                SPic5v.Visible = True
                If Panelstatus.Visible = True Then MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
            Else
                SPic5v.Visible = False
            End If
        ElseIf mskTel5v.Text = "" Then
            SPic5v.Visible = False
        End If
    End Sub

End Class
