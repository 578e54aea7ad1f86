' Fills in, checks and prints a location sheet on the main form: a school's name, address and
' contact, plus up to eight rows of inventory number, voice/text number and data number. The Leave
' handlers on the inventory boxes compare each number with the others, highlight the first
' clashing pair and return focus. The TextChanged handlers show a marker image beside any box
' whose text equals the search box. Printing goes from btnPrintloc_Click through PrintDialog1 to
' Printlocdoc_PrintPage, which draws one page from the current text of those controls.
Imports System
Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Data.OleDb

Partial Friend Class mainWindow

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Before it is shown, the dialog is given Printlocdoc as its document, so printer choices made
    ''' in it apply to that document's Print call.
    ''' </summary>
    Public WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' In this file this document only has Landscape set to False in btnPrintloc_Click; Printlocdoc
    ''' does the actual printing.
    ''' </summary>
    Public WithEvents AllocDoc1 As System.Drawing.Printing.PrintDocument


    ''' <summary>
    ''' Shows SPic8v only when this box is non-empty and its text equals TxtSearchAll exactly. If
    ''' Panelstatus is visible, it also shows a message on every change that keeps the texts equal.
    ''' For example, typing the last digit of a searched number raises the message once, and each
    ''' later keystroke that still matches raises it again. This check starts from this box being
    ''' non-empty, not the search box as the txtid handlers do, so an empty search text never
    ''' matches here.
    ''' </summary>
    Private Sub mskTel8v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskTel8v.TextChanged
        If mskTel8v.Text <> "" Then
            If mskTel8v.Text = TxtSearchAll.Text Then
                SPic8v.Visible = True

                If Panelstatus.Visible = True Then
                    MessageBox.Show("This is a voice/text number try filter in GSM locations", "EvmeDor GSM")

                End If
            Else
                SPic8v.Visible = False

            End If

        ElseIf mskTel8v.Text = "" Then
            SPic8v.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' ShowDialog is modal, so this handler returns only after FrmAdduser is closed.
    ''' </summary>
    Private Sub tllogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmAdduser.ShowDialog()
    End Sub

    ''' <summary>
    ''' Setting Handled stops the tab character from going into the name box. Focus then moves
    ''' straight to the contact telephone box rather than following the form's tab order.
    ''' </summary>
    Private Sub txtCName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCName.KeyPress
        If e.KeyChar = ControlChars.Tab Then
            e.Handled = True
            mskCTelno.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Takes no action when focus enters Frame4.
    ''' </summary>
    Private Sub Frame4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame4.Enter


    End Sub


    ''' <summary>
    ''' Takes no action when the preview dialog loads.
    ''' </summary>
    Private Sub PDPreviewDialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDPreviewDialog1.Load

    End Sub

    ''' <summary>
    ''' Both documents are set to portrait before the dialog opens, so a landscape setting left over
    ''' from earlier is cleared. Print runs only if the user confirms with OK, and it raises
    ''' Printlocdoc_PrintPage. Any exception from the dialog or from printing is passed to Recordbug
    ''' under the tag "Printdialog" and is not shown to the user.
    ''' </summary>
    Private Sub btnPrintloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintloc.Click
        AllocDoc1.DefaultPageSettings.Landscape = False
        Printlocdoc.DefaultPageSettings.Landscape = False
        Try

            PrintDialog1.Document = Printlocdoc


            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                Printlocdoc.Print()


            End If
        Catch excep As Exception

            Recordbug("Printdialog", excep.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads errorcode1.bmp, resolved against the process's working directory, and draws it with
    ''' its top-left corner at (100, 100) on the painted surface. The Using block releases the image
    ''' file after drawing. A missing file throws out of this method.
    ''' </summary>
    Public Sub DrawImagePoint(ByVal e As PaintEventArgs)
        Using Img As Image = Image.FromFile("errorcode1.bmp")
            Dim ptlogo As New Point(100, 100)

            e.Graphics.DrawImage(Img, ptlogo)
        End Using

    End Sub

    ''' <summary>
    ''' Lays out a single page top to bottom by adding fixed steps to a y position that starts at
    ''' the top margin. Measured from that margin, the title is at 0, the details block at 100 and
    ''' the column headings at 300. Rows 1 to 8 run from 340 to 620 in steps of 40. The signature
    ''' labels are at 720, the lines at 760 and the date labels at 800. Nothing checks these against
    ''' the page height, so longer text or smaller paper can run past the bottom.
    ''' </summary>
    Private Sub Printlocdoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Printlocdoc.PrintPage
        Dim fprint As New Font("Arial", 16, FontStyle.Bold)

        Dim SpacingSmall As Single = 40
        Dim Spacingmed As Single = 100
        Dim SpacingLarge As Single = 200
        Dim SpacingXLarge As Single = 100
        Dim leftside As Single = e.MarginBounds.Left
        Dim topside As Single = e.MarginBounds.Top
        ' Despite its name, this holds the bottom margin's y coordinate, and the print date is
        ' drawn there.
        Dim Rightside As Single = e.MarginBounds.Bottom
        ' Thirty leading spaces push the title toward the centre. The offset therefore depends on
        ' the width of a space in this font, not on the page width.
        e.Graphics.DrawString(Space(30) & "EvmeDor GSM", fprint, Brushes.Black, leftside, topside)

        topside = topside + Spacingmed
        ' Currentdate is set at print time, so the date printed at the foot is the moment the page
        ' was rendered.
        Currentdate = Now
        ' Each font is disposed before the variable is pointed at a new one, so the three GDI
        ' fonts used on the page are not left undisposed.
        fprint.Dispose()
        fprint = New Font("Arial", 11, FontStyle.Regular)
        ' Blank lines between the four fields are written with vbNewLine inside one string. That
        ' is why the next block must start 200 units lower rather than 40.
        e.Graphics.DrawString("School Name:" & Space(3) & _
                             txtLocName.Text & vbNewLine & vbNewLine & _
                             "Address:" & Space(3) & _
                             txtLocAd.Text & vbNewLine & vbNewLine & _
                             "Contact Name:" & Space(3) & _
                             txtCName.Text & vbNewLine & vbNewLine & _
                             "Tel No:" & Space(3) & _
                             mskCTelno.Text & vbNewLine, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingLarge
        fprint.Dispose()
        fprint = New Font("Arial", 11, FontStyle.Underline)

        ' The headings are separated by runs of spaces, not by x positions. They line up with the
        ' rows below only roughly, because of the proportional font.
        e.Graphics.DrawString("No." & _
                              Space(10) & "Inventory No." & _
                              Space(15) & "Voice/Text Number" & _
                              Space(15) & "Data Number " & _
                              Space(20) & " ", _
                              fprint, Brushes.Black, leftside, topside)

        topside = topside + SpacingSmall
        fprint.Dispose()
        fprint = New Font("Arial", 11, FontStyle.Regular)
        ' Each row is three DrawString calls at the same x and y. The second and third columns are
        ' placed with 50 and 95 leading spaces, so a long inventory number can overlap the
        ' voice/text column.
        e.Graphics.DrawString("1:" & Space(14) & txtid1.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel1v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        ' Row 1 takes its data number from mskTel1a, while rows 2 to 8 use mskTelN. The voice/text
        ' numbers come from the mskTelNv boxes.
        e.Graphics.DrawString(Space(95) & mskTel1a.Text, fprint, Brushes.Black, _
                            leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("2:" & Space(14) & txtid2.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel2v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel2.Text, fprint, Brushes.Black, _
                             leftside, topside)
        topside = topside + SpacingSmall
        e.Graphics.DrawString("3:" & Space(14) & txtid3.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel3v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel3.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("4:" & Space(14) & txtid4.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel4v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel4.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("5:" & Space(14) & txtid5.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel5v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel5.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("6:" & Space(14) & txtid6.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel6v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel6.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("7:" & Space(14) & txtid7.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel7v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel7.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("8:" & Space(14) & txtid8.Text, fprint, Brushes.Black, _
                            leftside, topside)
        e.Graphics.DrawString(Space(50) & mskTel8v.Text, fprint, Brushes.Black, _
                             leftside, topside)
        e.Graphics.DrawString(Space(95) & mskTel8.Text, fprint, Brushes.Black, _
                             leftside, topside)

        topside = topside + SpacingXLarge
        e.Graphics.DrawString("Installation authorised by:" & Space(27) & "Installation carried out by:", _
                               fprint, Brushes.Black, leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("__________________________" & Space(17) & "__________________________", _
                             fprint, Brushes.Black, leftside, topside)

        topside = topside + SpacingSmall
        e.Graphics.DrawString("Date:" & Space(60) & "Date:", _
                              fprint, Brushes.Black, leftside, topside)
        ' The date is converted to text using the current culture's default format. It is drawn at
        ' the left margin but at the bottom-margin y, well below the "Date:" labels.
        e.Graphics.DrawString(Currentdate, fprint, Brushes.Black, leftside, Rightside)

        fprint.Dispose()
        Rightside = Rightside + SpacingSmall

        ' Only one page is ever produced; the print job ends after this handler returns.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Takes no action on tool strip clicks.
    ''' </summary>
    Private Sub ToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Rejected input in mskTel1v gets no feedback beyond the mask's own behaviour.
    ''' </summary>
    Private Sub mskTel1v_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles mskTel1v.MaskInputRejected
    End Sub

    ''' <summary>
    ''' While txtLocName is editable, leaving is blocked, and the message depends on btnSave's
    ''' caption: "Save" means an amendment and "Add" means a new location. If the box is editable
    ''' but the caption is anything else, the Else branch runs and the form is left anyway.
    ''' </summary>
    Private Sub btnMainloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainloc.Click

        If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
            MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)


        ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
            MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)

        Else
            ' These panels and controls are made visible again, and ChkSelectAll hidden, before
            ' the form hides. Whatever screen reuses this form then finds them in that state.
            Panel14.Visible = True
            Panelsentto.Visible = True
            GroupBox7.Visible = True
            Grouptimer.Visible = True
            ProgressGSm.Visible = True
            Chkext.Visible = True
            MskExt.Visible = True

            ChkSelectAll.Visible = False


            ' The form is hidden rather than closed, so its field values remain for the next time
            ' it is shown.
            Me.Hide()
            OpenMainMenu()

        End If
    End Sub

    ''' <summary>
    ''' Takes no action on rejected input in mskTel1a.
    ''' </summary>
    Private Sub mskTel1a_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles mskTel1a.MaskInputRejected

    End Sub

    ''' <summary>
    ''' On Tab, shows a message box and then moves focus to the first voice/text number box,
    ''' skipping the normal tab order.
    ''' </summary>
    Private Sub mskCTelno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mskCTelno.KeyDown

        If e.KeyCode = Keys.Tab Then
            MessageBox.Show("g")
            mskTel1v.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Takes no action on rejected input in the contact telephone box.
    ''' </summary>
    Private Sub mskCTelno_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles mskCTelno.MaskInputRejected

    End Sub

    Private Sub lblinter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Opens the configured port at 57600 baud, 8 data bits, no parity and one stop bit, with DTR
    ''' and RTS raised. It then sends the Hayes reset command ATZ ended by a carriage return.
    ''' Success or failure is whatever WaitForResetResponse returns. Any exception is passed to
    ''' Recordbug under "reset", and the Finally block closes the port whether or not the exchange
    ''' worked.
    ''' </summary>
    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            OpenCOmmPort = My.Computer.Ports.OpenSerialPort(CommPortNo, 57600, Parity.None, 8, StopBits.One)
            OpenCOmmPort.DtrEnable = True
            OpenCOmmPort.RtsEnable = True
            displayCommPortNO(CommPortNo)

            If WaitForResetResponse("ATZ" & vbCr) = True Then

                MessageBox.Show("Successful")

            Else
                MessageBox.Show("Unsuccessful")

            End If

        Catch excep As Exception

            Recordbug("reset", excep.Message)
        Finally
            OpenCOmmPort.Close()
        End Try

    End Sub


    ''' <summary>
    ''' cleartxtid runs before any comparison. The checks then stop at the first match in box order
    ''' 2 to 8, so only one pair is highlighted per leave. For example, with 1, 3 and 5 all "A",
    ''' only boxes 1 and 3 turn yellow. An empty box 1 is never compared, so empty duplicates pass.
    ''' </summary>
    Private Sub txtid1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid1.Leave

        cleartxtid()

        If txtid1.Text <> "" Then
            If txtid1.Text = txtid2.Text Then
                txtid1.BackColor = Color.Yellow
                txtid2.BackColor = Color.Yellow
                ' After the message, focus goes back to this box and the handler exits. The user
                ' keeps coming back here until the value differs.
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub
            ElseIf txtid1.Text = txtid3.Text Then
                txtid1.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub
            ElseIf txtid1.Text = txtid4.Text Then
                txtid1.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub
            ElseIf txtid1.Text = txtid5.Text Then
                txtid1.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub
            ElseIf txtid1.Text = txtid6.Text Then
                txtid1.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub

            ElseIf txtid1.Text = txtid7.Text Then
                txtid1.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
                Exit Sub
            ElseIf txtid1.Text = txtid8.Text Then
                txtid1.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid1.Focus()
            Else

            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' An empty search box always hides the marker, so an empty inventory box is never marked as a
    ''' match. The comparison is exact, with no trimming.
    ''' </summary>
    Private Sub txtid1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid1.TextChanged

        If TxtSearchAll.Text <> "" Then
            If txtid1.Text = TxtSearchAll.Text Then
                SPic1i.Visible = True

            Else
                SPic1i.Visible = False

            End If
        Else
            SPic1i.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Same duplicate check as for box 1, but for box 2, compared against 1 and then 3 to 8. The
    ''' first match wins, and focus returns to box 2.
    ''' </summary>
    Private Sub txtid2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid2.Leave

        cleartxtid()

        If txtid2.Text <> "" Then
            If txtid2.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid2.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub
            ElseIf txtid2.Text = txtid3.Text Then
                txtid2.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub
            ElseIf txtid2.Text = txtid4.Text Then
                txtid2.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub
            ElseIf txtid2.Text = txtid5.Text Then
                txtid2.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub
            ElseIf txtid2.Text = txtid6.Text Then
                txtid2.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub

            ElseIf txtid2.Text = txtid7.Text Then
                txtid2.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                txtid2.Focus()
                Exit Sub
            ElseIf txtid2.Text = txtid8.Text Then
                txtid2.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid2.Focus()
            Else

            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Shows SPic2i only while box 2 equals a non-empty search text; any other state hides it.
    ''' </summary>
    Private Sub txtid2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid2.TextChanged

        If TxtSearchAll.Text <> "" Then
            If txtid2.Text = TxtSearchAll.Text Then
                SPic2i.Visible = True

            Else
                SPic2i.Visible = False

            End If
        Else
            SPic2i.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Compares box 3 against boxes 1, 2 and then 4 to 8, after cleartxtid. For example, with boxes
    ''' 2, 3 and 7 all "B", only 2 and 3 turn yellow and focus returns to box 3.
    ''' </summary>
    Private Sub txtid3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid3.Leave
        cleartxtid()

        If txtid3.Text <> "" Then
            If txtid3.Text = txtid1.Text Then
                txtid1.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub
            ElseIf txtid3.Text = txtid2.Text Then
                txtid2.BackColor = Color.Yellow
                txtid3.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub
            ElseIf txtid3.Text = txtid4.Text Then
                txtid3.BackColor = Color.Yellow
                txtid4.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub
            ElseIf txtid3.Text = txtid5.Text Then
                txtid3.BackColor = Color.Yellow
                txtid5.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub
            ElseIf txtid3.Text = txtid6.Text Then
                txtid3.BackColor = Color.Yellow
                txtid6.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                   MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub

            ElseIf txtid3.Text = txtid7.Text Then
                txtid3.BackColor = Color.Yellow
                txtid7.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                   MessageBoxIcon.Exclamation)
                txtid3.Focus()
                Exit Sub
            ElseIf txtid3.Text = txtid8.Text Then
                txtid3.BackColor = Color.Yellow
                txtid8.BackColor = Color.Yellow
                MessageBox.Show("You cannot duplicate Inventory numbers. Please correct before continuing.", "EvmeDor GSM-(Error SP10023)", MessageBoxButtons.OK, _
                                      MessageBoxIcon.Exclamation)
                txtid3.Focus()
            Else

            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Shows SPic3i only while box 3 equals a non-empty search text, using the same rule as the
    ''' other inventory boxes.
    ''' </summary>
    Private Sub txtid3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtid3.TextChanged

        If TxtSearchAll.Text <> "" Then
            If txtid3.Text = TxtSearchAll.Text Then
                SPic3i.Visible = True

            Else
                SPic3i.Visible = False

            End If
        Else
            SPic3i.Visible = False

        End If
    End Sub
End Class
