' Checks telephone number fields 4 to 6 for duplicates and keeps their companion controls in step
' with their text. Each Leave handler calls clearTelTxbk, skips an empty field, then walks a fixed
' chain of comparisons against the other number boxes. At the first equal pair it colours both
' boxes yellow, shows a modal error, returns focus to the field being left and exits. The
' text-change handlers for fields 4 and 5 enable or disable their check box and two buttons and
' show a marker picture when the text equals TxtSearchAll. All state lives in the controls' Text,
' BackColor, Enabled and Visible properties.
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks mskTel4 against each other number field in a fixed order and stops at the first
    ''' match. Only that one pair is highlighted and reported. If mskTel4 equals both mskTel2 and
    ''' mskTel7, only mskTel2 turns yellow.
    ''' </summary>
    Private Sub mskTel4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel4.Leave
        ' Runs before any comparison, so it happens on every exit from the field, including the
        ' empty and duplicate cases; when no duplicate is found it runs a second time in the Else
        ' branch.
        Call clearTelTxbk()
        ' The empty branch does nothing on purpose: without it, an empty mskTel4 would equal any
        ' other empty box, and leaving a blank field would raise the duplicate error.
        If mskTel4.Text = "" Then

        ElseIf mskTel4.Text = mskTel1a.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel1a.BackColor = System.Drawing.Color.Yellow
            ' Every pair shows the same caption and text, so the yellow boxes are the only sign of
            ' which field clashed.
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Putting focus back on mskTel4 returns the user to the field that must change, and
            ' Exit Sub skips the rest of the chain, so only one partner is marked per exit.
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel1v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel1v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel2.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel2.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel2v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel2v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel3.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel3.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel3v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel3v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel4v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel4v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel5.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel5.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel5v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel5v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel6.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel6.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel6v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel6v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel7.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel7.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel7v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel7v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel8.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel8.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        ElseIf mskTel4.Text = mskTel8v.Text Then
            mskTel4.BackColor = System.Drawing.Color.Yellow
            mskTel8v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel4.Focus()
            Exit Sub
        Else

            ' Reached only when the text is not empty and matches none of the fifteen boxes above;
            ' this is the second clearTelTxbk call on this path.
            Call clearTelTxbk()
        End If
    End Sub
    ''' <summary>
    ''' It is driven only by edits to mskTel4, so changing
    ''' TxtSearchAll alone does not show or hide SPic4.
    ''' </summary>
    Private Sub mskTel4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel4.TextChanged
        ' A non-empty number turns on the check box and both buttons for row 4, so those controls
        ' are available only while the row holds a number.
        If mskTel4.Text <> "" Then
            ChkFoneN4.Enabled = True
            btnIntero4.Enabled = True
            btnDwload4.Enabled = True
            ' For example, with TxtSearchAll holding "5551234", typing that number one character
            ' at a time shows SPic4 only on the last keystroke, and typing one more character
            ' hides it again.
            If mskTel4.Text = TxtSearchAll.Text Then SPic4.Visible = True Else SPic4.Visible = False
        ElseIf mskTel4.Text = "" Then
            ' Clearing the number disables all three row-4 controls and hides SPic4 whatever
            ' TxtSearchAll holds.
            btnIntero4.Enabled = False
            ChkFoneN4.Enabled = False
            SPic4.Visible = False
            btnDwload4.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pattern as mskTel4_Leave with mskTel5 as the field being left, but in a
    ''' different order: mskTel4 and mskTel4v are tested before mskTel5v, mskTel3 and mskTel3v. If
    ''' mskTel5 equals both mskTel3 and mskTel4, only mskTel4 turns yellow along with mskTel5.
    ''' </summary>
    Private Sub mskTel5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel5.Leave
        Call clearTelTxbk()
        ' As in the other handlers, leaving mskTel5 blank is not tested, so empty boxes never
        ' count as duplicates of each other.
        If mskTel5.Text = "" Then

        ElseIf mskTel5.Text = mskTel1a.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel1a.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel1v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel1v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel2.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel2.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel2v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel2v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel4.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel4.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel4v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel4v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel5v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel5v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel3.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel3.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel3v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel3v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel6.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel6.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel6v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel6v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel7.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel7.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel7v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel7v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel8.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel8.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        ElseIf mskTel5.Text = mskTel8v.Text Then
            mskTel5.BackColor = System.Drawing.Color.Yellow
            mskTel8v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel5.Focus()
            Exit Sub
        Else
            ' Reached only when mskTel5 is not empty and matches none of the boxes in the chain.
            Call clearTelTxbk()
        End If
    End Sub
    ''' <summary>
    ''' Works like mskTel4_TextChanged for row 5, driving ChkFoneN5, btnIntero5, btnDwload5 and
    ''' SPic5. It runs only when mskTel5 changes, so editing TxtSearchAll alone leaves SPic5 as it
    ''' was.
    ''' </summary>
    Private Sub mskTel5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel5.TextChanged
        If mskTel5.Text <> "" Then
            ChkFoneN5.Enabled = True
            btnIntero5.Enabled = True
            btnDwload5.Enabled = True
            ' SPic5 is visible only while the row-5 number equals the search text exactly; for
            ' example, "0123" against "123" hides it.
            If mskTel5.Text = TxtSearchAll.Text Then SPic5.Visible = True Else SPic5.Visible = False
        ElseIf mskTel5.Text = "" Then
            btnIntero5.Enabled = False
            ChkFoneN5.Enabled = False
            btnDwload5.Enabled = False
            SPic5.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Follows the mskTel4 order of tests with mskTel6 as the field being left: 1a, 1v, 2, 2v, 3,
    ''' 3v, 4, 4v, 5, 5v, then its own v partner, 7, 7v, 8, 8v. If mskTel6 equals both mskTel2v and
    ''' mskTel8, only mskTel2v turns yellow, because the chain stops at the first match.
    ''' </summary>
    Private Sub mskTel6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel6.Leave
        Call clearTelTxbk()
        ' Leaving mskTel6 empty skips every test, so empty boxes are never flagged against each
        ' other.
        If mskTel6.Text = "" Then

        ElseIf mskTel6.Text = mskTel1a.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel1a.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel1v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel1v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel2.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel2.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel2v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel2v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel3.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel3.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel3v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel3v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel4.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel4.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel4v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel4v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel5.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel5.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel5v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel5v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel6v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel6v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel7.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel7.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel7v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel7v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel8.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel8.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            mskTel6.Focus()
            Exit Sub
        ElseIf mskTel6.Text = mskTel8v.Text Then
            mskTel6.BackColor = System.Drawing.Color.Yellow
            mskTel8v.BackColor = System.Drawing.Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' As in every branch, focus goes back to the field that was left so the user can
            ' correct it before moving on.
            mskTel6.Focus()
            Exit Sub
        Else
            ' Reached only when mskTel6 is non-empty and differs from every box in the chain;
            ' clearTelTxbk then runs a second time on this exit.
            Call clearTelTxbk()
        End If
    End Sub

End Class
