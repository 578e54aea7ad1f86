' Handles duplicate-number validation and search-match markers for the three voice/text telephone
' fields mskTel6v, mskTel7v and mskTel8v on the main form. When focus leaves one of these fields,
' its Leave handler compares the entered text with a fixed list of the form's other telephone
' fields, stops at the first match, paints both fields yellow, shows a warning and returns focus
' to the field. When the text changes, the TextChanged handler shows or hides the field's SPic
' marker depending on whether the text equals the search box. All handlers share the form's
' controls and call clearTelTxbk before and after their checks.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Configuration.Install
Imports System.Runtime.InteropServices
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks this voice/text number against every other number field when focus leaves it. The
    ''' field is never compared with itself, because that comparison would always match; a copy of
    ''' this handler made for another field must drop that field from its own list.
    ''' </summary>
    Private Sub mskTel6v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel6v.Leave
        ' clearTelTxbk runs before any comparison, so whatever it resets is back to its base state
        ' before this field is checked again. This matters most after an earlier Leave exited
        ' early and skipped the closing call.
        Call clearTelTxbk()
        ' An empty field is never compared. Two blank number fields therefore never count as
        ' duplicates, and leaving a field empty always passes without a warning.
        If mskTel6v.Text <> "" Then
            ' The comparisons run in a fixed order and the first match ends the handler. Only one
            ' partner field is highlighted even when the number appears in several places. For
            ' example, if mskTel6v, mskTel1a and mskTel5 all hold the same text, only mskTel1a
            ' turns yellow. Each test is an exact string equality on the Text properties.
            If mskTel6v.Text = mskTel1a.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                ' Both fields of the pair turn yellow so the user can see which entry clashes.
                ' Nothing later in this handler sets the colours back, because the handler exits
                ' before reaching the closing clearTelTxbk call.
                mskTel1a.BackColor = Color.Yellow
                ' The warning is modal. Focus is set back only after the user closes it. The same
                ' message and the SP10023 title are used for every duplicate in all three
                ' handlers.
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus returns to the field being left rather than to the partner field, so the
                ' user must correct this entry before moving on.
                mskTel6v.Focus()
                ' Exiting here skips the remaining comparisons and the closing clearTelTxbk call,
                ' leaving the yellow highlight in place.
                Exit Sub
            End If
            If mskTel6v.Text = mskTel1v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel2.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel2v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel3.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel3v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel4.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel4v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel5.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel5v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            ' mskTel6 is compared like any other field. A voice/text number may not match the
            ' number in the neighbouring field with the same index.
            If mskTel6v.Text = mskTel6.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel7.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel7v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel8.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            If mskTel6v.Text = mskTel8v.Text Then
                '***duplicate Tel Number
                mskTel6v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel6v.Focus()
                Exit Sub
            End If
            ' clearTelTxbk is reached only when no comparison matched. A clean exit therefore
            ' calls it twice, once at entry and once here, while a duplicate exit calls it only at
            ' entry.
            Call clearTelTxbk()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Shows SPic6v only while this field's text exactly equals the contents of TxtSearchAll.
    ''' Because the handler runs on every change, the marker appears and disappears as the user
    ''' types or as the field is filled by code.
    ''' </summary>
    Private Sub mskTel6v_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel6v.TextChanged
        ' The non-empty guard means an empty field never shows the marker, even when TxtSearchAll
        ' is also empty.
        If mskTel6v.Text <> "" Then
            ' This is an exact string match against the search box. For example, if TxtSearchAll
            ' holds "5551234" and this field changes to "5551234", the marker appears. If the
            ' field changes to "555123", the Else branch hides it.
            If mskTel6v.Text = Me.TxtSearchAll.Text Then
                SPic6v.Visible = True
                ' The hint appears only when Panelstatus is visible. It also appears on every
                ' change that produces a match, not just the first one, because no flag records
                ' that it has already been shown.
                If Me.Panelstatus.Visible = True Then
                    MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
                End If
            Else
                ' Any text that differs from the search box hides the marker, so a marker from an
                ' earlier match never stays behind after the field is edited.
                SPic6v.Visible = False
            End If
        ElseIf mskTel6v.Text = "" Then
            ' The ElseIf condition is the exact opposite of the outer If, so this branch covers
            ' every empty field and hides the marker.
            SPic6v.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same duplicate check as mskTel6v_Leave to mskTel7v. The list of compared fields
    ''' and its order are different, and mskTel7v itself is left out of its own list.
    ''' </summary>
    Private Sub mskTel7v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel7v.Leave
        ' This handler also calls clearTelTxbk first, so any early exit from an earlier Leave on
        ' another field is reset before this field is checked.
        Call clearTelTxbk()
        If mskTel7v.Text <> "" Then
            ' The comparisons here start with mskTel2 and leave mskTel1a and mskTel1v until near
            ' the end. If mskTel7v matches both mskTel2 and mskTel1a, mskTel2 is the field
            ' highlighted, which is the reverse of the mskTel6v order.
            If mskTel7v.Text = mskTel2.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel2v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel3.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel3v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel4.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel4v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel5.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel5v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel6.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            ' This check pairs with the mskTel7v comparison in mskTel6v_Leave. The same clash is
            ' reported whichever of the two fields the user leaves last.
            If mskTel7v.Text = mskTel6v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            ' A voice/text number may not repeat the number in mskTel7, just as mskTel6v may not
            ' repeat mskTel6.
            If mskTel7v.Text = mskTel7.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            ' The mskTel1a and mskTel1v checks come after the fields with index 2 to 7. They are
            ' reached only when none of those fields matched.
            If mskTel7v.Text = mskTel1a.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel1v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            ' The checks against mskTel8 and mskTel8v come last. A clash with either of them is
            ' reported only if every earlier field differs from mskTel7v.
            If mskTel7v.Text = mskTel8.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            If mskTel7v.Text = mskTel8v.Text Then
                '***duplicate Tel Number
                mskTel7v.BackColor = Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7v.Focus()
                Exit Sub
            End If
            ' This is reached only after all fifteen comparisons fail, so the closing clearTelTxbk
            ' call marks a clean exit for mskTel7v.
            Call clearTelTxbk()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as mskTel6v_TextChanged, applied to mskTel7v and its marker SPic7v.
    ''' </summary>
    Private Sub mskTel7v_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel7v.TextChanged
        If mskTel7v.Text <> "" Then
            ' This is an exact match against TxtSearchAll. Partial text never shows SPic7v.
            If mskTel7v.Text = Me.TxtSearchAll.Text Then
                SPic7v.Visible = True
                ' The hint is gated on Panelstatus being visible, and it repeats on each change
                ' that produces a match.
                If Me.Panelstatus.Visible = True Then
                    MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")
                End If
            Else
                SPic7v.Visible = False
            End If
        ElseIf mskTel7v.Text = "" Then
            ' An empty mskTel7v always hides SPic7v, whatever the search box contains.
            SPic7v.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same duplicate check to mskTel8v, comparing it with every field in the list
    ''' apart from itself. mskTel8 is the last field checked.
    ''' </summary>
    Private Sub mskTel8v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel8v.Leave
        ' clearTelTxbk runs first, as in the other two Leave handlers, so the check starts from
        ' the same base state whichever field is left.
        Call clearTelTxbk()
        If mskTel8v.Text <> "" Then
            ' The order matches mskTel7v_Leave: fields with index 2 to 7 first, then mskTel1a and
            ' mskTel1v, then mskTel8. The first match found determines which partner is
            ' highlighted.
            If mskTel8v.Text = mskTel2.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel2v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel3.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel3v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel4.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel4v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel5.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel5v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel6.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            ' This check pairs with the mskTel8v comparison in mskTel6v_Leave, so a clash between
            ' these two fields is caught from either side.
            If mskTel8v.Text = mskTel6v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel7.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            ' This check pairs with the mskTel8v comparison in mskTel7v_Leave, so a clash between
            ' these two fields is caught from either side.
            If mskTel8v.Text = mskTel7v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            ' mskTel1a and mskTel1v are reached only when every field from index 2 to 7 differs
            ' from mskTel8v.
            If mskTel8v.Text = mskTel1a.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            If mskTel8v.Text = mskTel1v.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            ' A voice/text number may not repeat the number in mskTel8, the field with the same
            ' index. This is the final comparison for mskTel8v.
            If mskTel8v.Text = mskTel8.Text Then
                '***duplicate Tel Number
                mskTel8v.BackColor = Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8v.Focus()
                Exit Sub
            End If
            ' This is reached only when mskTel8v differs from all fifteen listed fields. An early
            ' exit after any match skips this closing clearTelTxbk call.
            Call clearTelTxbk()
        Else

        End If
    End Sub

End Class
