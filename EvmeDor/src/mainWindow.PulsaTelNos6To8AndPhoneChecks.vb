' Keeps the telephone-number rows of the main form in step with what the user types and ticks.
' Typing in the number boxes for rows 6 to 8 turns that row's check box and two action buttons on
' or off. It also shows a marker when the number matches the shared search box. Leaving box 7 or 8
' compares the number with a fixed list of other number boxes and stops at the first match with a
' warning. Ticking or unticking a check box for rows 1 to 8 resets that row's status label and
' icons, then calls PhoneNoValidation, while interbuttons sets one row's btnIntero button from
' WhichTelno and the state of OpenCOmmPort.
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to mskTel6.Text, whether typed or set from code. A non-empty number
    ''' enables ChkFoneN6, btnIntero6 and btnDwload6, and an empty one disables all three and hides
    ''' SPic6. Disabling ChkFoneN6 does not clear its Checked state, so a ticked row stays ticked
    ''' while its box is empty.
    ''' </summary>
    Private Sub mskTel6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel6.TextChanged
        If mskTel6.Text <> "" Then
            ChkFoneN6.Enabled = True
            btnIntero6.Enabled = True
            btnDwload6.Enabled = True
            ' SPic6 is shown only when the two texts match exactly, for example both holding the
            ' same digits in the same format. Any difference in spacing or mask characters keeps
            ' it hidden. This handler checks again only when mskTel6 changes, not when
            ' TxtSearchAll does.
            If mskTel6.Text = TxtSearchAll.Text Then
                SPic6.Visible = True
            Else
                SPic6.Visible = False
            End If
        ElseIf mskTel6.Text = "" Then
            ChkFoneN6.Enabled = False
            btnIntero6.Enabled = False
            btnDwload6.Enabled = False
            ' Hiding SPic6 here means the search marker cannot stay visible for a number that has
            ' been cleared.
            SPic6.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks for duplicates when focus leaves mskTel7. The comparisons run in a fixed order and
    ''' the method returns at the first box whose Text equals mskTel7's, so only that pair is marked
    ''' yellow even if several boxes hold the same number. An empty mskTel7 skips every comparison,
    ''' so it is never reported as a duplicate of other empty boxes.
    ''' </summary>
    Private Sub mskTel7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel7.Leave
        ' clearTelTxbk runs before any comparison, so the yellow set by a failing test below comes
        ' after it. On a duplicate the method exits without calling clearTelTxbk again, which
        ' leaves both boxes yellow.
        Call clearTelTxbk()

        If mskTel7.Text <> "" Then

            ' Each block has the same shape: colour both boxes yellow, show the SP10023 warning,
            ' put focus back on mskTel7 and exit. Example: if mskTel7 and mskTel2 hold the same
            ' number, this first test matches, both turn yellow and no later box is compared.
            If mskTel7.Text = mskTel2.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel2.BackColor = Color.Yellow
                ' MessageBox.Show is modal, so the Focus call below waits until the user presses
                ' OK.
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Focus goes back to mskTel7 so the user lands in the box that needs correcting.
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel2v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel3.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel3v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel4.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel4v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel5.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel5v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel6.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel6v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel7v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            ' mskTel1a and mskTel1v are tested after the row 2 to 7 boxes. A number that is also
            ' in, say, mskTel3 is therefore reported against mskTel3, not against these.
            If mskTel7.Text = mskTel1a.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel1v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel8.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            If mskTel7.Text = mskTel8v.Text Then
                mskTel7.BackColor = System.Drawing.Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel7.Focus()
                Exit Sub
            End If
            ' Reached only when none of the fifteen comparisons matched, so this second
            ' clearTelTxbk call happens only when mskTel7 is unique among the boxes tested.
            Call clearTelTxbk()
        Else
            'do nothing
        End If
    End Sub

    ''' <summary>
    ''' Same enable/disable and search-marker logic as row 6, applied to ChkFoneN7, btnIntero7,
    ''' btnDwload7 and SPic7.
    ''' </summary>
    Private Sub mskTel7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel7.TextChanged
        If mskTel7.Text <> "" Then

            ChkFoneN7.Enabled = True
            btnIntero7.Enabled = True
            btnDwload7.Enabled = True
            ' Example: if TxtSearchAll holds exactly the number just typed into mskTel7, SPic7
            ' appears. Clearing mskTel7 then hides it through the ElseIf branch.
            If mskTel7.Text = TxtSearchAll.Text Then
                SPic7.Visible = True
            Else
                SPic7.Visible = False
            End If
        ElseIf mskTel7.Text = "" Then
            ChkFoneN7.Enabled = False
            btnIntero7.Enabled = False
            btnDwload7.Enabled = False
            SPic7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same check as mskTel7_Leave, but for mskTel8, with the same early exit and yellow marking.
    ''' This list includes mskTel7 and mskTel7v and ends with mskTel8v.
    ''' </summary>
    Private Sub mskTel8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mskTel8.Leave
        Call clearTelTxbk()

        If mskTel8.Text <> "" Then

            ' As for row 7, mskTel2 is tested first. A number shared with both mskTel2 and mskTel5
            ' is therefore reported against mskTel2 only.
            If mskTel8.Text = mskTel2.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel2v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel2v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel3.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel3v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel3v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel4.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel4v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel4v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel5.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel5v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel5v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel6.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel6v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel6v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            ' Each of the two Leave handlers compares boxes 7 and 8 with each other, so a clash
            ' between them is caught whichever of the two boxes the user leaves.
            If mskTel8.Text = mskTel7.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel7v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel7v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel1a.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel1a.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel1v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel1v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            If mskTel8.Text = mskTel8v.Text Then
                mskTel8.BackColor = System.Drawing.Color.Yellow
                mskTel8v.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Telephone numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                mskTel8.Focus()
                Exit Sub
            End If
            ' Runs only after all fifteen comparisons fail, the same success path as
            ' mskTel7_Leave.
            Call clearTelTxbk()
        Else
            'do nothing
        End If
    End Sub

    ''' <summary>
    ''' Row-8 version of the TextChanged logic. Exactly one branch runs per change, and disabling
    ''' ChkFoneN8 leaves its ticked state as it was.
    ''' </summary>
    Private Sub mskTel8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel8.TextChanged
        If mskTel8.Text <> "" Then
            ChkFoneN8.Enabled = True
            btnIntero8.Enabled = True
            btnDwload8.Enabled = True
            If mskTel8.Text = TxtSearchAll.Text Then
                SPic8.Visible = True
            Else
                SPic8.Visible = False
            End If
        ElseIf mskTel8.Text = "" Then
            ChkFoneN8.Enabled = False
            btnIntero8.Enabled = False
            btnDwload8.Enabled = False
            SPic8.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Sets one row's btnIntero button from the shared WhichTelno value. The button is enabled only
    ''' while OpenCOmmPort is not open. Example: WhichTelno = 4 with the port open sets
    ''' btnIntero4.Enabled to False and leaves the other seven buttons alone. A WhichTelno outside 1
    ''' to 8 matches no branch and changes nothing. The TextChanged handlers also set btnIntero6 to
    ''' btnIntero8 without looking at the port, so whichever runs last decides the button's state.
    ''' </summary>
    Public Sub interbuttons()
        If WhichTelno = 1 Then
            btnIntero1.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 2 Then
            btnIntero2.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 3 Then
            btnIntero3.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 4 Then
            btnIntero4.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 5 Then
            btnIntero5.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 6 Then
            btnIntero6.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 7 Then
            btnIntero7.Enabled = Not OpenCOmmPort.IsOpen
        ElseIf WhichTelno = 8 Then
            btnIntero8.Enabled = Not OpenCOmmPort.IsOpen
        End If
    End Sub

    ''' <summary>
    ''' Passes the event on to the public CheckFoneNo1, so code can run the same refresh without a
    ''' CheckedChanged event.
    ''' </summary>
    Private Sub ChkFoneN1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN1.CheckedChanged

        CheckFoneNo1()

    End Sub

    Public Sub CheckFoneNo1()

        ' Black and hidden icons are the starting state. Checked is either True or False, so one
        ' of the two tests below always runs and replaces Black with Color.Empty, which makes the
        ' label use its inherited text colour.
        lblStatus1.ForeColor = System.Drawing.Color.Black
        PicT1.Visible = False
        PicE1.Visible = False


        If ChkFoneN1.Checked = True Then
            lblStatus1.ForeColor = System.Drawing.Color.Empty
            ' Building a new Font from the current one with FontStyle.Regular drops any bold or
            ' italic a previous status may have set. The "Not Selected" branch keeps whatever
            ' style the label already has.
            lblStatus1.Font = New System.Drawing.Font(lblStatus1.Font, FontStyle.Regular)
            lblStatus1.Text = "Ready"
        End If

        If ChkFoneN1.Checked = False Then
            lblStatus1.Text = "Not Selected"
            lblStatus1.ForeColor = System.Drawing.Color.Empty
        End If


        ' PhoneNoValidation runs after the label and icons have been reset, so whatever it sets on
        ' them takes the place of the defaults above.
        PhoneNoValidation()


    End Sub
    ''' <summary>
    ''' Row-2 event handler; like row 1, it only calls the public refresh routine.
    ''' </summary>
    Private Sub ChkFoneN2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN2.CheckedChanged

        CheckFoneNo2()
    End Sub

    ''' <summary>
    ''' Row-2 refresh: hides PicT2 and PicE2 and sets lblStatus2 to "Ready" in a regular font when
    ''' ChkFoneN2 is ticked, or "Not Selected" when it is not. It then calls PhoneNoValidation.
    ''' </summary>
    Public Sub CheckFoneNo2()

        lblStatus2.ForeColor = System.Drawing.Color.Black
        PicT2.Visible = False
        PicE2.Visible = False

        If ChkFoneN2.Checked = True Then
            lblStatus2.ForeColor = System.Drawing.Color.Empty
            lblStatus2.Font = New System.Drawing.Font(lblStatus2.Font, FontStyle.Regular)
            lblStatus2.Text = "Ready"
        End If

        If ChkFoneN2.Checked = False Then
            lblStatus2.Text = "Not Selected"
            lblStatus2.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()


    End Sub

    Private Sub ChkFoneN3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN3.CheckedChanged

        CheckFoneNo3()
    End Sub

    ''' <summary>
    ''' Same steps for row 3. PhoneNoValidation is called on unticking as well as ticking, not only
    ''' when the box becomes checked.
    ''' </summary>
    Public Sub CheckFoneNo3()

        lblStatus3.ForeColor = System.Drawing.Color.Black
        PicT3.Visible = False
        PicE3.Visible = False

        If ChkFoneN3.Checked = True Then
            lblStatus3.ForeColor = System.Drawing.Color.Empty
            lblStatus3.Font = New System.Drawing.Font(lblStatus3.Font, FontStyle.Regular)
            lblStatus3.Text = "Ready"
        End If

        If ChkFoneN3.Checked = False Then
            lblStatus3.Text = "Not Selected"
            lblStatus3.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()

    End Sub

    Private Sub ChkFoneN4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN4.CheckedChanged

        CheckFoneNo4()

    End Sub

    ''' <summary>
    ''' Row-4 refresh, in the same order as rows 1 to 3: reset colour and icons, choose the status
    ''' text from ChkFoneN4.Checked, then validate.
    ''' </summary>
    Public Sub CheckFoneNo4()
        lblStatus4.ForeColor = System.Drawing.Color.Black
        PicT4.Visible = False
        PicE4.Visible = False

        If ChkFoneN4.Checked = True Then
            lblStatus4.ForeColor = System.Drawing.Color.Empty
            lblStatus4.Font = New System.Drawing.Font(lblStatus4.Font, FontStyle.Regular)
            lblStatus4.Text = "Ready"
        End If

        If ChkFoneN4.Checked = False Then
            lblStatus4.Text = "Not Selected"
            lblStatus4.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()

    End Sub
    Private Sub ChkFoneN5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN5.CheckedChanged

        CheckFoneNo5()

    End Sub

    ''' <summary>
    ''' Row-5 refresh. Here only the reset lines at the top touch PicT5 and PicE5, so both stay
    ''' hidden whichever branch runs.
    ''' </summary>
    Public Sub CheckFoneNo5()

        lblStatus5.ForeColor = System.Drawing.Color.Black
        PicT5.Visible = False
        PicE5.Visible = False

        If ChkFoneN5.Checked = True Then
            lblStatus5.ForeColor = System.Drawing.Color.Empty
            lblStatus5.Font = New System.Drawing.Font(lblStatus5.Font, FontStyle.Regular)
            lblStatus5.Text = "Ready"
        End If

        If ChkFoneN5.Checked = False Then
            lblStatus5.Text = "Not Selected"
            lblStatus5.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()


    End Sub

    Private Sub ChkFoneN6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN6.CheckedChanged

        CheckFoneNo6()


    End Sub

    ''' <summary>
    ''' Row-6 refresh, reached through ChkFoneN6_CheckedChanged or a direct call. The status text
    ''' depends only on Checked, not on whether mskTel6_TextChanged has disabled the check box.
    ''' </summary>
    Public Sub CheckFoneNo6()


        lblStatus6.ForeColor = System.Drawing.Color.Black
        PicT6.Visible = False
        PicE6.Visible = False

        If ChkFoneN6.Checked = True Then
            lblStatus6.ForeColor = System.Drawing.Color.Empty
            lblStatus6.Font = New System.Drawing.Font(lblStatus6.Font, FontStyle.Regular)
            lblStatus6.Text = "Ready"
        End If

        If ChkFoneN6.Checked = False Then
            lblStatus6.Text = "Not Selected"
            lblStatus6.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()

    End Sub

    Private Sub ChkFoneN7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN7.CheckedChanged

        CheckFoneNo7()

    End Sub

    ''' <summary>
    ''' Row-7 refresh, with the same reset, branch and validate order.
    ''' </summary>
    Public Sub CheckFoneNo7()

        lblStatus7.ForeColor = System.Drawing.Color.Black
        PicT7.Visible = False
        PicE7.Visible = False

        If ChkFoneN7.Checked = True Then
            lblStatus7.ForeColor = System.Drawing.Color.Empty
            lblStatus7.Font = New System.Drawing.Font(lblStatus7.Font, FontStyle.Regular)
            lblStatus7.Text = "Ready"
        End If

        If ChkFoneN7.Checked = False Then
            lblStatus7.Text = "Not Selected"
            lblStatus7.ForeColor = System.Drawing.Color.Empty
        End If


        PhoneNoValidation()


    End Sub

    ''' <summary>
    ''' Last of the eight CheckedChanged handlers, each of which only calls its row's CheckFoneNo
    ''' routine.
    ''' </summary>
    Private Sub ChkFoneN8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFoneN8.CheckedChanged

        CheckFoneNo8()


    End Sub

    ''' <summary>
    ''' Row-8 refresh. As in the other seven rows, the font is reset to Regular only on the "Ready"
    ''' path.
    ''' </summary>
    Public Sub CheckFoneNo8()


        lblStatus8.ForeColor = System.Drawing.Color.Black
        PicT8.Visible = False
        PicE8.Visible = False
        If ChkFoneN8.Checked = True Then
            lblStatus8.ForeColor = System.Drawing.Color.Empty
            lblStatus8.Font = New System.Drawing.Font(lblStatus8.Font, FontStyle.Regular)
            lblStatus8.Text = "Ready"
        End If

        If ChkFoneN8.Checked = False Then
            lblStatus8.Text = "Not Selected"
            lblStatus8.ForeColor = System.Drawing.Color.Empty
        End If

        PhoneNoValidation()

    End Sub

End Class
