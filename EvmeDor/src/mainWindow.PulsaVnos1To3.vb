' Checks telephone entry fields on the form for duplicates when the user leaves mskTel1v, mskTel2v
' or mskTel3v, and shows or hides a matching icon while those fields are typed into. Each Leave
' handler first calls clearTelTxbk and skips blank text. It then compares its own field's text
' with fifteen other fields in a fixed order and stops at the first equal one. On a match it
' colours both fields yellow, shows a warning, and returns focus to the field being left. Each
' TextChanged handler compares its field with TxtSearchAll and toggles its own picture box
' (SPic1v, SPic2v or SPic3v's neighbours are not touched here), showing a notice while Panelstatus
' is visible.
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the user leaves mskTel1v. It compares that field's text with mskTel1a, mskTel2 to
    ''' mskTel8 and mskTel2v to mskTel8v.
    ''' </summary>
    Private Sub mskTel1v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel1v.Leave
        'checks for duplicate numbers in locations
        Call clearTelTxbk()
        ' A blank field skips every comparison, so blank entries never count as duplicates.
        ' Without this, an empty mskTel1v would equal every other empty field on the form and
        ' always be flagged.
        If mskTel1v.Text = "" Then
        Else
            ' The comparisons run in a fixed order, and the first match ends the handler, so only
            ' one pair is flagged each time the field is left. Example: if mskTel1v, mskTel2 and
            ' mskTel5 all hold the same text, only mskTel1v and mskTel2 turn yellow.
            If mskTel1v.Text = mskTel2.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                ' Both sides of the pair are coloured so the user can see which other field holds
                ' the same number. This handler never sets either colour back itself.
                mskTel2.BackColor = Color.Yellow
                ' The warning is modal with a single OK button, so the focus change below waits
                ' until the user dismisses it.
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus goes back to the field being checked, not to the other one, so the user is
                ' returned to the entry they just edited and must change it before moving on.
                mskTel1v.Focus()
                ' Returning here skips the remaining comparisons and the closing clearTelTxbk
                ' call.
                Exit Sub
            End If
            ' This check is reached only when mskTel2 held different text, because an equal
            ' mskTel2 would already have returned above.
            If mskTel1v.Text = mskTel1a.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            ' From here the list alternates between each plain field and its v partner, from 2v up
            ' to 8v.
            If mskTel1v.Text = mskTel2v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel3.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel3v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            ' The checked field is known to be non-blank at this point, so a blank mskTel4 can
            ' never match here; only filled fields can be flagged.
            If mskTel1v.Text = mskTel4.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel4v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel5.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel5v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel6.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel6v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel7.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            If mskTel1v.Text = mskTel7v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            ' The order of these blocks is the only thing that decides which pair gets highlighted
            ' when several fields share the number.
            If mskTel1v.Text = mskTel8.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            ' mskTel8v is the last field in the list. Passing this check means none of the fifteen
            ' fields matched.
            If mskTel1v.Text = mskTel8v.Text Then
                'warn user
                mskTel1v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel1v.Focus()
                Exit Sub
            End If
            ' This is reached only when nothing matched, so in the no-duplicate case clearTelTxbk
            ' runs twice: once at the start and once here.
            Call clearTelTxbk()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to mskTel1v, so the icon follows each keystroke.
    ''' </summary>
    Private Sub mskTel1v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel1v.TextChanged
        'This checks at run time for the duplication and displays the SMICON if found,
        If mskTel1v.Text = "" Then
            ' Clearing the field always hides the icon, even when TxtSearchAll is also blank, so
            ' an empty search box never makes the icon appear.
            SPic1v.Visible = False
        Else
            ' The icon shows only when the whole text equals TxtSearchAll; a partial entry does
            ' not count. Example: with TxtSearchAll holding 555, typing 5 and then 55 keeps it
            ' hidden, and the third 5 shows it.
            If mskTel1v.Text = TxtSearchAll.Text Then
                SPic1v.Visible = True
                ' The notice appears only while Panelstatus is visible. Because this runs on each
                ' change, it can appear again every time the text becomes equal once more.
                If Panelstatus.Visible = True Then
                    MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
                End If
            Else
                ' Any mismatch hides the icon, so it disappears as soon as the user edits away
                ' from the searched text.
                SPic1v.Visible = False
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same duplicate check as for mskTel1v, applied to mskTel2v. Its list includes
    ''' mskTel1v and mskTel1a and leaves out only mskTel2v itself.
    ''' </summary>
    Private Sub mskTel2v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel2v.Leave
        'checks for duplicate numbers in locations

        Call clearTelTxbk()

        ' A blank mskTel2v is never compared, for the same reason as in mskTel1v's handler.
        ' Leaving a cleared field therefore raises no warning.
        If mskTel2v.Text = "" Then
        Else

            ' The order here differs from mskTel1v's handler: mskTel3 comes first and mskTel2
            ' second. So if both hold the same number as mskTel2v, mskTel3 is the one highlighted.
            If mskTel2v.Text = mskTel3.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                ' Only the two fields of the first matching pair are coloured. A later field
                ' holding the same number stays unmarked until the first pair is resolved.
                mskTel3.BackColor = Color.Yellow
                ' The warning text and title are identical across all three handlers, so the
                ' highlighted pair is the only sign of which fields collide.
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Returning focus to mskTel2v makes the user correct this field, even when the
                ' collision was caused by an earlier entry elsewhere.
                mskTel2v.Focus()
                ' The first match ends the handler, so the remaining fields in this list are not
                ' checked on this pass.
                Exit Sub
            End If
            ' mskTel2v is compared with its own plain counterpart, mskTel2, so the same number
            ' cannot sit in both.
            If mskTel2v.Text = mskTel2.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            ' Each candidate block has the same shape; adding another field to the check means
            ' adding one more block before the final clearTelTxbk call.
            If mskTel2v.Text = mskTel3v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel4.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel4v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel5.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel5v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel6.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel6v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel7.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel7v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel8.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            If mskTel2v.Text = mskTel8v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            ' Here mskTel1a and mskTel1v are checked last, whereas mskTel1v's own handler checks
            ' its fields in a different order.
            If mskTel2v.Text = mskTel1a.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            ' mskTel1v_Leave also compares against mskTel2v, so this pair is caught whichever of
            ' the two fields the user leaves.
            If mskTel2v.Text = mskTel1v.Text Then
                'warn user
                mskTel2v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel2v.Focus()
                Exit Sub
            End If
            ' This is reached only after all fifteen comparisons fail, giving the second
            ' clearTelTxbk call of the no-duplicate path.
            Call clearTelTxbk()
        End If
    End Sub

    ''' <summary>
    ''' Same icon logic as for mskTel1v, applied to mskTel2v and SPic2v. It runs on every change.
    ''' </summary>
    Private Sub mskTel2v_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel2v.TextChanged
        'This checks at run time for the duplication and displays the SMICON if found,
        If mskTel2v.Text = "" Then
            ' An empty mskTel2v always hides SPic2v, whatever TxtSearchAll holds.
            SPic2v.Visible = False
        Else
            ' This is the same whole-text equality as for mskTel1v. Both fields can show their
            ' icons at once if they hold the same text as TxtSearchAll.
            If mskTel2v.Text = TxtSearchAll.Text Then
                SPic2v.Visible = True
                ' Because the notice is a modal box raised from TextChanged, it appears in the
                ' middle of typing whenever the text becomes equal.
                If Panelstatus.Visible = True Then
                    MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
                End If
            Else
                ' SPic2v is hidden on every change that breaks the equality, so the icon tracks
                ' the current text and not earlier states.
                SPic2v.Visible = False
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same duplicate check, applied to mskTel3v. Its list leaves out only mskTel3v
    ''' itself.
    ''' </summary>
    Private Sub mskTel3v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel3v.Leave
        'checks for duplicate numbers in locations

        Call clearTelTxbk()

        ' Blank text skips the checks here too, so mskTel3v can be left empty without a warning.
        If mskTel3v.Text = "" Then
        Else
            ' This handler starts with the two fields numbered 2 and only then reaches its own
            ' counterpart mskTel3. That order decides which pair is flagged when more than one
            ' field matches.
            If mskTel3v.Text = mskTel2.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                ' The warning blocks until dismissed, and the yellow colours set just above remain
                ' after it closes.
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus returns to mskTel3v, so leaving the field again runs this whole check from
                ' the start.
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel2v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            ' mskTel3v is compared with mskTel3, so the same number cannot sit in both fields.
            If mskTel3v.Text = mskTel3.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel4.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel4v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            ' As in the other handlers, a blank candidate cannot match, because mskTel3v is known
            ' to be non-blank here.
            If mskTel3v.Text = mskTel5.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel5v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel6.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel6v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel7.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel7v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel8.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            If mskTel3v.Text = mskTel8v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            ' mskTel1a and mskTel1v are checked last in this handler, in the same order as in
            ' mskTel2v's handler.
            If mskTel3v.Text = mskTel1a.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            ' mskTel1v_Leave compares against mskTel3v as well, so this duplicate is caught from
            ' either side.
            If mskTel3v.Text = mskTel1v.Text Then
                'warn user
                mskTel3v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel3v.Focus()
                Exit Sub
            End If
            ' This is reached only when none of the fifteen fields matched mskTel3v, so
            ' clearTelTxbk runs here as the closing step.
            Call clearTelTxbk()
        End If
    End Sub

End Class
