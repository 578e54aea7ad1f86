' Checks the inventory-number boxes txtid4 to txtid8 of the main window for duplicates, marks
' search matches, and keeps an unsaved-changes flag in step with the caption and status bar. When
' one of these boxes loses focus, its Leave handler calls cleartxtid, then compares the box's
' non-empty text with the other seven boxes in order from txtid1 to txtid8. On the first match it
' colours both boxes yellow, shows a warning and sends focus back to the box that was left. Each
' box's TextChanged handler shows its own SPic marker only while its text equals the non-empty
' TxtSearchAll text. The Dirty property adds or removes a trailing asterisk on the form caption
' and sets the parent window's status text, and two buttons show a fixed set of controls, hide
' this form and call OpenMainMenu.
Option Strict Off
Option Explicit On
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever focus leaves txtid4, so the duplicate check runs on every exit from the box,
    ''' even when its text has not changed since the last check.
    ''' </summary>
    Private Sub txtid4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid4.Leave
        ' cleartxtid is called before the empty test, so it runs even when txtid4 is blank and no
        ' comparison follows.
        Call cleartxtid()
        ' A blank box is never compared, so several empty boxes are never reported as duplicates
        ' of each other.
        If Not (txtid4.Text = "") Then

            ' The If/ElseIf chain stops at the first equal box, so only one pair is highlighted.
            ' For example, if txtid4, txtid2 and txtid7 all hold "A12", only txtid2 and txtid4
            ' turn yellow and txtid7 is not mentioned. The comparison is on the whole string, so
            ' "A12" and "A12 " do not match.
            If txtid4.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                ' MessageBox.Show is modal, so the focus change below happens only after the user
                ' closes the warning.
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus goes back to the box that was left, so the user is returned to the entry
                ' that needs correcting rather than to the box it clashes with.
                txtid4.Focus()
                ' Leaving here skips the remaining comparisons; the yellow colours stay on the two
                ' boxes.
                Exit Sub
            ElseIf txtid4.Text = txtid2.Text Then

                txtid2.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid4.Focus()
                Exit Sub
            ElseIf txtid4.Text = txtid3.Text Then
                txtid4.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid4.Focus()
                Exit Sub

            ElseIf txtid4.Text = txtid5.Text Then
                txtid4.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid4.Focus()
                Exit Sub

            ElseIf txtid4.Text = txtid6.Text Then
                txtid4.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid4.Focus()
                Exit Sub

            ElseIf txtid4.Text = txtid7.Text Then
                txtid4.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid4.Focus()
                Exit Sub

            ElseIf txtid4.Text = txtid8.Text Then
                txtid4.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' This is the last comparison in the chain, so execution reaches the end of the
                ' handler without an Exit Sub.
                txtid4.Focus()
            Else
            End If

        Else
        End If

    End Sub

    ''' <summary>
    ''' Re-evaluated on every edit of txtid4 only. A change to TxtSearchAll does not run this
    ''' handler, so the marker reflects the search text as it was at the last edit of txtid4.
    ''' </summary>
    Private Sub txtid4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid4.TextChanged
        ' An empty search text always hides the marker, so a blank txtid4 never matches a blank
        ' search.
        If Not (TxtSearchAll.Text = "") Then
            ' The match must be exact. With search text "A12", typing "A1" keeps SPic4i hidden,
            ' and the next keystroke to "A12" shows it.
            If txtid4.Text = TxtSearchAll.Text Then
                SPic4i.Visible = True
            Else
                SPic4i.Visible = False
            End If
        Else
            SPic4i.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same as the txtid4 Leave check, but for txtid5. It compares against txtid1 to
    ''' txtid4 and then txtid6 to txtid8, and reports only the first clash.
    ''' </summary>
    Private Sub txtid5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid5.Leave
        ' cleartxtid runs before any test, including when txtid5 is empty.
        Call cleartxtid()
        If Not (txtid5.Text = "") Then

            ' When several boxes match, the one with the lowest number is the one reported.
            If txtid5.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub
            ElseIf txtid5.Text = txtid2.Text Then

                txtid2.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub
            ElseIf txtid5.Text = txtid3.Text Then
                txtid5.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub

            ElseIf txtid5.Text = txtid4.Text Then
                txtid5.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub

            ElseIf txtid5.Text = txtid6.Text Then
                txtid5.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub

            ElseIf txtid5.Text = txtid7.Text Then
                txtid5.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid5.Focus()
                Exit Sub

            ElseIf txtid5.Text = txtid8.Text Then
                txtid5.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' This is the final branch, so control falls through to the end of the handler
                ' without an explicit exit.
                txtid5.Focus()
            Else
            End If

        Else
        End If

    End Sub

    ''' <summary>
    ''' Shows SPic5i only while txtid5 exactly equals a non-empty TxtSearchAll. This is re-checked
    ''' only when txtid5 changes.
    ''' </summary>
    Private Sub txtid5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid5.TextChanged
        If Not (TxtSearchAll.Text = "") Then
            If txtid5.Text = TxtSearchAll.Text Then
                SPic5i.Visible = True
            Else
                SPic5i.Visible = False
            End If
        Else
            SPic5i.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same duplicate check for txtid6, comparing with txtid1 to txtid5 and then txtid7
    ''' and txtid8. The first equal box ends the check.
    ''' </summary>
    Private Sub txtid6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid6.Leave
        Call cleartxtid()
        ' Skipping blank text means clearing txtid6 and leaving it raises no warning.
        If Not (txtid6.Text = "") Then

            If txtid6.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub
            ElseIf txtid6.Text = txtid2.Text Then

                txtid2.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub
            ElseIf txtid6.Text = txtid3.Text Then
                txtid6.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub

            ElseIf txtid6.Text = txtid4.Text Then
                txtid6.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub

            ElseIf txtid6.Text = txtid5.Text Then
                txtid6.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub

            ElseIf txtid6.Text = txtid7.Text Then
                txtid6.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid6.Focus()
                Exit Sub

            ElseIf txtid6.Text = txtid8.Text Then
                txtid6.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' As in the other Leave handlers, the last match returns focus and then reaches
                ' End Sub without Exit Sub.
                txtid6.Focus()
            Else
            End If

        Else
        End If

    End Sub

    ''' <summary>
    ''' Marker logic for txtid6: SPic6i is visible only for an exact match with non-empty search
    ''' text, and is hidden in every other case.
    ''' </summary>
    Private Sub txtid6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid6.TextChanged
        If Not (TxtSearchAll.Text = "") Then
            If txtid6.Text = TxtSearchAll.Text Then
                SPic6i.Visible = True
            Else
                SPic6i.Visible = False
            End If
        Else
            SPic6i.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same duplicate check for txtid7 against every other box in the order 1 to 6 and
    ''' then 8. It highlights the pair, warns and refocuses txtid7.
    ''' </summary>
    Private Sub txtid7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid7.Leave
        Call cleartxtid()
        ' A blank txtid7 is never checked, so only filled boxes can clash.
        If Not (txtid7.Text = "") Then

            If txtid7.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub
            ElseIf txtid7.Text = txtid2.Text Then
                txtid2.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub
            ElseIf txtid7.Text = txtid3.Text Then
                txtid7.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub

            ElseIf txtid7.Text = txtid4.Text Then
                txtid7.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub

            ElseIf txtid7.Text = txtid5.Text Then
                txtid7.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub

            ElseIf txtid7.Text = txtid6.Text Then
                txtid7.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid7.Focus()
                Exit Sub

            ElseIf txtid7.Text = txtid8.Text Then
                txtid7.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' This is the final comparison, so no Exit Sub is needed before End Sub.
                txtid7.Focus()
            Else
            End If

        Else
        End If

    End Sub

    ''' <summary>
    ''' SPic7i follows the exact equality of txtid7 with TxtSearchAll, and stays hidden while the
    ''' search box is empty.
    ''' </summary>
    Private Sub txtid7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid7.TextChanged
        If Not (TxtSearchAll.Text = "") Then
            If txtid7.Text = TxtSearchAll.Text Then
                SPic7i.Visible = True
            Else
                SPic7i.Visible = False
            End If
        Else
            SPic7i.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same duplicate check for txtid8 against txtid1 to txtid7 in ascending order. The
    ''' lowest-numbered equal box is the one reported with it.
    ''' </summary>
    Private Sub txtid8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid8.Leave
        Call cleartxtid()
        ' Empty text leaves the colours as cleartxtid left them and shows no warning.
        If Not (txtid8.Text = "") Then

            If txtid8.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub

            ElseIf txtid8.Text = txtid2.Text Then
                txtid2.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub

            ElseIf txtid8.Text = txtid3.Text Then
                txtid8.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub

            ElseIf txtid8.Text = txtid4.Text Then
                txtid8.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub
            ElseIf txtid8.Text = txtid5.Text Then
                txtid8.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub

            ElseIf txtid8.Text = txtid6.Text Then
                txtid8.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtid8.Focus()
                Exit Sub

            ElseIf txtid8.Text = txtid7.Text Then
                txtid8.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' This is the last branch of the chain, so execution reaches End Sub directly
                ' after the focus call.
                txtid8.Focus()
            Else
            End If

        Else
        End If

    End Sub

    ''' <summary>
    ''' SPic8i is shown only while txtid8 equals a non-empty TxtSearchAll, and this is re-checked on
    ''' each edit of txtid8.
    ''' </summary>
    Private Sub txtid8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid8.TextChanged
        If Not (TxtSearchAll.Text = "") Then
            If txtid8.Text = TxtSearchAll.Text Then
                SPic8i.Visible = True
            Else
                SPic8i.Visible = False
            End If
        Else
            SPic8i.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets these control states on this form instance before hiding it, so they are already in
    ''' place when the form is shown again. Then it hands control to OpenMainMenu.
    ''' </summary>
    Private Sub BtnMainSim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainSim.Click
        Panel14.Visible = True
        Panelsentto.Visible = True
        GroupBox7.Visible = True
        Grouptimer.Visible = True
        ProgressGSm.Visible = True

        Chkext.Visible = True
        MskExt.Visible = True
        ' ChkSelectAll is the one control this handler hides, while the others are made visible.
        ChkSelectAll.Visible = False

        ' The form is hidden, not closed, so its field values and control states remain available
        ' to later calls.
        Me.Hide()
        OpenMainMenu()

    End Sub

    ''' <summary>
    ''' Performs the same steps as BtnMainSim_Click in the same order: it shows the same controls,
    ''' hides ChkSelectAll, hides the form and calls OpenMainMenu.
    ''' </summary>
    Private Sub btnMainCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainCal.Click
        Panel14.Visible = True
        Panelsentto.Visible = True
        GroupBox7.Visible = True
        Grouptimer.Visible = True

        ProgressGSm.Visible = True
        Chkext.Visible = True
        MskExt.Visible = True
        ChkSelectAll.Visible = False

        Me.Hide()
        OpenMainMenu()

    End Sub

    ''' <summary>
    ''' Calls disableSaveMenus on the MDI parent, then relabels the two tabs and switches to the
    ''' first tab.
    ''' </summary>
    Private Sub BtnSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSP.Click
        My.Forms.frmMDIParent.disableSaveMenus()

        ' Page 1 gets an empty caption and page 0 gets " Definition" with a leading space.
        _SSTab1_TabPage1.Text = ""
        _SSTab1_TabPage0.Text = " Definition"
        ' CurrentTab is set before SelectedIndex is assigned from it, so the shared field and the
        ' visible tab hold the same value, 0, once the handler ends.
        CurrentTab = 0
        SSTab1.SelectedIndex = CurrentTab

    End Sub

    ''' <summary>
    ''' The Handles clause attaches this handler to the mask-rejection event, but the empty body
    ''' adds no behaviour to the control's own handling of rejected input.
    ''' </summary>
    Private Sub _HourOn1_0_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles _HourOn1_0.MaskInputRejected

    End Sub

    Private Sub lblTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTimer.Click

    End Sub

    Private Sub _MinOff1_0_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles _MinOff1_0.MaskInputRejected

    End Sub

    Private Sub _MinOff1_4_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles _MinOff1_4.MaskInputRejected

    End Sub

    Private Sub _PatternLabelTxt_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PatternLabelTxt_0.TextChanged

    End Sub

    Private Sub Description_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Description.TextChanged

    End Sub

    Private Sub lblexp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows CommPortNo converted to text in a message box.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MessageBox.Show(CommPortNo.ToString())


    End Sub

    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the CommPortName value as the message box text.
        MessageBox.Show(CommPortName)
    End Sub

    ''' <summary>
    ''' Read access returns the stored flag. Writes also update the caption and the MDI parent's
    ''' status label, so both show whether there are unsaved changes.
    ''' </summary>
    Public Property Dirty() As Boolean
        Get
            Return Me.dirtyValue
        End Get
        Set(ByVal value As Boolean)
            ' For example, with caption "Patterns", setting True gives "Patterns*" and the status
            ' "Changes need to be saved.". Setting True again changes neither, and setting False
            ' gives "Patterns" and "Ready".
            If value Then

                ' The EndsWith test keeps the caption to a single trailing asterisk however many
                ' times True is set. If the caption already ends with "*", the status text is not
                ' rewritten.
                If Not Me.Text.EndsWith("*") Then

                    Me.Text += "*"
                    My.Forms.frmMDIParent.ToolStripStatusLbl.Text = "Changes need to be saved."

                End If
            Else
                ' Clearing the flag always resets the status to "Ready", whether or not it was set
                ' before.
                My.Forms.frmMDIParent.ToolStripStatusLbl.Text = "Ready"
                If Me.Text.EndsWith("*") Then
                    ' Only one trailing asterisk is removed, even if that asterisk was not added
                    ' by this property.
                    Me.Text = Me.Text.Substring(0, Me.Text.Length - 1)
                End If

            End If

            ' The backing field is stored after the caption and status updates, so the getter
            ' returns the new value only once those updates have run.
            Me.dirtyValue = value
        End Set
    End Property

    Private Sub Button6_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the Count of thecurrencymanager as text through the Visual Basic MsgBox function.
        MsgBox(thecurrencymanager.Count.ToString())
    End Sub

    Private Sub Button6_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Moves pInventory so its top-left corner is at 125, 33 in its parent's client
        ' coordinates.
        pInventory.Location = New Point(125, 33)
    End Sub
End Class
