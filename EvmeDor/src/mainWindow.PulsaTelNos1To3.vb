' Keeps the telephone entry boxes for slots 1 to 3 on the main window consistent with their
' contents. The TextChanged handlers for slots 1, 2 and 3 enable that slot's checkbox and two
' buttons only while the box holds text. They also show the slot's marker picture when the box's
' text exactly equals TxtSearchAll's text. The Leave handlers for slots 2 and 3 compare the box
' against every other "a"/plain and "v" telephone box, paint the first matching pair yellow, warn
' the user and put focus back. Each Leave handler first calls clearTelTxbk so that highlighting
' from an earlier check does not survive into the new one.
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the background of all sixteen telephone boxes, both the plain ones and the "v" ones.
    ''' Setting BackColor to Color.Empty makes a WinForms control fall back to its default or
    ''' inherited colour rather than to a fixed colour. The Leave handlers call this before
    ''' checking, so at most one freshly found duplicate pair stays yellow afterwards.
    ''' </summary>
    Sub clearTelTxbk()
        mskTel1a.BackColor = Color.Empty
        mskTel2.BackColor = Color.Empty
        mskTel3.BackColor = Color.Empty
        mskTel4.BackColor = Color.Empty
        mskTel5.BackColor = Color.Empty
        mskTel6.BackColor = Color.Empty
        mskTel7.BackColor = Color.Empty
        mskTel8.BackColor = Color.Empty

        mskTel1v.BackColor = Color.Empty
        mskTel2v.BackColor = Color.Empty
        mskTel3v.BackColor = Color.Empty
        mskTel4v.BackColor = Color.Empty
        mskTel5v.BackColor = Color.Empty
        mskTel6v.BackColor = Color.Empty
        mskTel7v.BackColor = Color.Empty
        mskTel8v.BackColor = Color.Empty

    End Sub

    ''' <summary>
    ''' Does the same background reset for the eight txtid boxes, using Color.Empty so each box
    ''' returns to its default look.
    ''' </summary>
    Sub cleartxtid()

        txtid1.BackColor = Color.Empty
        txtid2.BackColor = Color.Empty
        txtid3.BackColor = Color.Empty
        txtid4.BackColor = Color.Empty
        txtid5.BackColor = Color.Empty
        txtid6.BackColor = Color.Empty
        txtid7.BackColor = Color.Empty
        txtid8.BackColor = Color.Empty

    End Sub

    ''' <summary>
    ''' Runs on every edit of slot 1's box, including when the text is set from code. The three
    ''' slot-1 controls are usable only while the box is non-empty, so the checkbox and the two
    ''' buttons are never offered for a blank number.
    ''' </summary>
    Private Sub mskTel1a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel1a.TextChanged
        If mskTel1a.Text <> "" Then
            ChkFoneN1.Enabled = True
            btnIntero1.Enabled = True
            btnDwload1.Enabled = True
            ' The match is plain string equality on the Text values, so it is case- and
            ' character-exact. For example, "0501234567" against a search text of "050 1234567"
            ' gives False, and the marker stays hidden.
            If mskTel1a.Text = TxtSearchAll.Text Then
                SPic1.Visible = True
            Else
                SPic1.Visible = False
            End If
        ElseIf mskTel1a.Text = "" Then
            ChkFoneN1.Enabled = False
            btnIntero1.Enabled = False
            btnDwload1.Enabled = False
            SPic1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Duplicate check that runs when focus leaves slot 2's box. Colours are cleared first, so only
    ''' the pair found by this check ends up yellow. The box is never compared with itself, but it
    ''' is compared with its own "v" partner, mskTel2v.
    ''' </summary>
    Private Sub mskTel2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel2.Leave

        clearTelTxbk()

        ' A blank box skips every comparison. Without this, an empty mskTel2 would compare equal
        ' to any other empty box and raise a false duplicate warning.
        If mskTel2.Text = "" Then
        ElseIf mskTel2.Text = mskTel3.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel3.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Putting focus back and exiting here skips the final clear, so the yellow marking
            ' stays visible while the user corrects the number. Every branch below follows the
            ' same four steps with a different partner box.
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel2v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel2v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel3v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel3v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel4.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel4.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel4v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel4v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel5.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel5.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel5v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel5v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel6.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel6.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel6v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel6v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel7.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel7.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel7v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel7v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel8.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel8.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel8v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel8v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel1a.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel1a.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        ElseIf mskTel2.Text = mskTel1v.Text Then
            mskTel2.BackColor = Color.Yellow
            mskTel1v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel2.Focus()
            Exit Sub
        Else
            ' Reached only when no box matched. It sets every box to its default colour, the same
            ' state the clear at entry already produced.
            clearTelTxbk()
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule as slot 1, applied to slot 2's checkbox, buttons and marker. It depends
    ''' only on mskTel2's own text at the moment of the edit.
    ''' </summary>
    Private Sub mskTel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel2.TextChanged
        If mskTel2.Text <> "" Then
            ChkFoneN2.Enabled = True
            btnIntero2.Enabled = True
            btnDwload2.Enabled = True

            ' Exact string equality with TxtSearchAll decides the marker. An empty box never
            ' reaches this test, so a blank search text cannot light the marker for a blank slot.
            If mskTel2.Text = TxtSearchAll.Text Then
                SPic2.Visible = True
            Else
                SPic2.Visible = False
            End If
        ElseIf mskTel2.Text = "" Then
            btnIntero2.Enabled = False
            ChkFoneN2.Enabled = False
            SPic2.Visible = False
            btnDwload2.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Duplicate check for slot 3, built like mskTel2_Leave. It compares mskTel3 with mskTel2
    ''' first, then with mskTel2v and its own partner mskTel3v, then with slots 4 to 8 and finally
    ''' slot 1.
    ''' </summary>
    Private Sub mskTel3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel3.Leave

        clearTelTxbk()

        ' An empty box is accepted without comparison, for the same reason as in slot 2: two blank
        ' boxes would otherwise count as duplicates.
        If mskTel3.Text = "" Then
        ElseIf mskTel3.Text = mskTel2.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel2.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel2v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel2v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel3v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel3v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel4.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel4.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel4v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel4v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel5.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel5.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel5v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel5v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel6.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel6.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel6v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel6v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel7.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel7.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel7v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel7v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel8.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel8.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel8v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel8v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel1a.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel1a.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        ElseIf mskTel3.Text = mskTel1v.Text Then
            mskTel3.BackColor = Color.Yellow
            mskTel1v.BackColor = Color.Yellow
            MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            mskTel3.Focus()
            Exit Sub
        Else
            ' No other box matched, so every telephone box is left at its default background and
            ' focus moves on normally.
            clearTelTxbk()
        End If

    End Sub

    ''' <summary>
    ''' Slot 3's version of the enabling rule. It drives ChkFoneN3, btnIntero3, btnDwload3 and the
    ''' SPic3 marker from whether mskTel3 holds any text.
    ''' </summary>
    Private Sub mskTel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel3.TextChanged
        If mskTel3.Text <> "" Then
            ChkFoneN3.Enabled = True
            btnIntero3.Enabled = True
            btnDwload3.Enabled = True

            ' The marker shows only on an exact text match with TxtSearchAll. For example, "123"
            ' against "1234" leaves SPic3 hidden.
            If mskTel3.Text = TxtSearchAll.Text Then
                SPic3.Visible = True
            Else
                SPic3.Visible = False
            End If
        ElseIf mskTel3.Text = "" Then
            ChkFoneN3.Enabled = False
            btnIntero3.Enabled = False
            SPic3.Visible = False
            btnDwload3.Enabled = False
        End If
    End Sub

End Class
