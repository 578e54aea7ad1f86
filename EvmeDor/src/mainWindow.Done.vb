' When the Done or DeployBackCbt button is clicked, the pattern definitions typed on the
' definition tab are copied into shared arrays, checked, and, if they pass, the form moves on to
' the allocation tab. There are eight patterns, and each has five rows of on/off intervals entered
' as separate hour and minute text fields. These are copied into hourOn, hourOff, minOn and
' minOff, indexed by (row, pattern). Validation walks each pattern row by row. Once a row has an
' underscore in any field, that row and every later row must have one in all four fields. Every
' row without underscores must have its on time before its off time, and must start strictly after
' the previous row ends. The first failure shows a message and leaves the handler, with the arrays
' already overwritten; only a full pass enables the save menus, refreshes the time display and
' selects the next tab, and any exception is logged through Recordbug.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Handles two buttons with one body; eventSender is never inspected, so both buttons run
	''' exactly the same copy, validate and switch sequence.
	''' </summary>
	Public Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click, DeployBackCbt.Click
		Dim DurationInMinute(31) As String
		Dim J, ind As Short
        Dim Dt As Date
        Dim dt1 As Date
        Dim dt2 As Date
        Dim dt3 As Date
        ' Becomes True at the first row of the current pattern that has an underscore in any
        ' field, and is never reset inside the row loop. From then on it does two things: every
        ' remaining row must be fully open, and the chronological checks for those rows are
        ' skipped.
        Dim branch As Boolean
		
		'this click event of the deflist page will populate the hidden fields of
		'the calendartab page which in turn will be used by the show.vb and
		' the save code when those buttons are hit.
        Try
			
			'this one time, transfer the pattern/descriptions to the calendartab page
            _SSTab1_TabPage0.Text = "" '"Definition"
            ' Both tab titles are rewritten on every click, before any validation. They therefore
            ' change even when the click later stops on an error.
            _SSTab1_TabPage1.Text = "Allocation " '"Rides"

            ' Loops over the eight patterns (0 to 7), the same range as the outer validation loop
            ' and the eight PicError pictures used below.
            For J = 0 To 7
				
				' The label text is trimmed before testing, so a label holding only spaces counts
				' as empty and the pattern is shown as "Undefined".
				If Trim(PatternLabelTxt(J).Text) <> "" Then
					Description(J).Text = Trim(PatternLabelTxt(J).Text)
					Description(J).Font = VB6.FontChangeBold(Description(J).Font, True)
					' A defined pattern has its cover moved to a negative Left of 3000 twips,
					' converted to pixels, which places it left of its container's visible area
					' and uncovers the pattern.
					PatternCover(J).Left = VB6.TwipsToPixelsX(-3000)
				Else
					Description(J).Text = "Undefined"
					Description(J).Font = VB6.FontChangeBold(Description(J).Font, False)
					' An undefined pattern gets its cover's Left aligned with the pattern's own
					' Left, so the cover sits over it again. Only the horizontal position is set
					' here.
					PatternCover(J).Left = pattern(J).Left
				End If
				
			Next J
			
			'first, transfer all the pattern times from the tabdefinitions to the CurrentPod
            For J = 0 To 4
				
				' Text is copied unchanged, with no trimming or parsing. The first index is the
				' row (0 to 4) and the second is the pattern (0 to 7), with control array N
				' feeding pattern N-1. For example, HourOn3(2).Text lands in hourOn(2, 2).
				hourOn(J, 0) = HourOn1(J).Text
				hourOff(J, 0) = HourOff1(J).Text
				minOn(J, 0) = MinOn1(J).Text
				minOff(J, 0) = MinOff1(J).Text
				hourOn(J, 1) = HourOn2(J).Text
				hourOff(J, 1) = HourOff2(J).Text
				minOn(J, 1) = MinOn2(J).Text
				minOff(J, 1) = MinOff2(J).Text
				hourOn(J, 2) = HourOn3(J).Text
				hourOff(J, 2) = HourOff3(J).Text
				minOn(J, 2) = MinOn3(J).Text
				minOff(J, 2) = MinOff3(J).Text
				hourOn(J, 3) = HourOn4(J).Text
				hourOff(J, 3) = HourOff4(J).Text
				minOn(J, 3) = MinOn4(J).Text
				minOff(J, 3) = MinOff4(J).Text
				hourOn(J, 4) = HourOn5(J).Text
				hourOff(J, 4) = HourOff5(J).Text
				minOn(J, 4) = MinOn5(J).Text
				minOff(J, 4) = MinOff5(J).Text
				hourOn(J, 5) = HourOn6(J).Text
				hourOff(J, 5) = HourOff6(J).Text
				minOn(J, 5) = MinOn6(J).Text
				minOff(J, 5) = MinOff6(J).Text
				hourOn(J, 6) = HourOn7(J).Text
				hourOff(J, 6) = HourOff7(J).Text
				minOn(J, 6) = MinOn7(J).Text
				minOff(J, 6) = MinOff7(J).Text
				hourOn(J, 7) = HourOn8(J).Text
				hourOff(J, 7) = HourOff8(J).Text
				minOn(J, 7) = MinOn8(J).Text
				minOff(J, 7) = MinOff8(J).Text
			Next J

            ' Each pattern is validated on its own, in order 0 to 7. The first failing pattern
            ' ends the whole handler, so later patterns are not checked on that click.
            For ind = 0 To 7 ' Current pod

                ' Resetting here keeps an open row in one pattern from carrying its open-row state
                ' into the next pattern.
                branch = False
                For J = 0 To 4 ' Definitions
                    '(make validations)1. Check for partially filled time fields
                    If InStr(hourOn(J, ind), "_") > 0 Or InStr(minOn(J, ind), "_") > 0 Or InStr(hourOff(J, ind), "_") > 0 Or InStr(minOff(J, ind), "_") > 0 Then
                        ' Any single underscore is enough to mark this row as the start of the
                        ' open part of the pattern, even if the other three fields are filled.
                        branch = True
                    End If
                    If branch = True Then
                        ' Fires when any field of a row lacks an underscore while the pattern is
                        ' already marked open. Example: row 1 of pattern 0 is fully blank, so
                        ' branch is set, and row 2 has "09" in hourOn, so the gap is reported. A
                        ' half-typed row such as hourOn "08", minOn "3_" also fails, because it
                        ' sets branch and then has a field without an underscore.
                        If InStr(hourOn(J, ind), "_") = 0 Or InStr(minOn(J, ind), "_") = 0 Or InStr(hourOff(J, ind), "_") = 0 Or InStr(minOff(J, ind), "_") = 0 Then
                            ' Concatenates the row digit and then the pattern digit. Since J is 0
                            ' to 4 and ind is 0 to 7, the result is always two characters; row 3
                            ' of pattern 5 gives "35".
                            Dim Ptr As String = CStr(J & ind)
                            ' Runs before the pattern-specific picture is made visible below. That
                            ' picture's Visible = True is therefore the last visibility change
                            ' this click makes.
                            PicErrorVisible()

                            ' The 40 branches cover every row/pattern pair. Each shows the same
                            ' SP1001 message and help page, and they differ only in which picture
                            ' is shown. That picture follows the second digit alone: PicError(ind
                            ' + 1).
                            If Ptr = "00" Then
                                ' Answering Yes opens the help form on its fifth tab (index 4)
                                ' with the first error entry selected. Answering No skips the
                                ' help, but the error picture is still shown and the handler still
                                ' exits.
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 0 maps to PicError1. Exit Sub leaves the allocation tab
                                ' unselected and the save menus untouched, while the arrays keep
                                ' the values copied above.
                                Me.PicError1.Visible = True
                                Exit Sub
                            ElseIf Ptr = "10" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError1.Visible = True
                                Exit Sub
                            ElseIf Ptr = "20" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError1.Visible = True
                                Exit Sub
                            ElseIf Ptr = "30" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError1.Visible = True
                                Exit Sub
                            ElseIf Ptr = "40" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError1.Visible = True
                                Exit Sub
                                '---------------------
                            ElseIf Ptr = "01" Then
                                ' Rows of pattern 1 (Ptr ending in "1") share this message and
                                ' help target, and differ from pattern 0 only in the picture
                                ' shown.
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 1 maps to PicError2, whichever of its five rows failed.
                                Me.PicError2.Visible = True
                                Exit Sub
                            ElseIf Ptr = "11" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError2.Visible = True
                                Exit Sub
                            ElseIf Ptr = "21" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError2.Visible = True
                                Exit Sub
                            ElseIf Ptr = "31" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError2.Visible = True
                                Exit Sub
                            ElseIf Ptr = "41" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError2.Visible = True
                                Exit Sub
                                '--------------------------
                            ElseIf Ptr = "02" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 2 maps to PicError3.
                                Me.PicError3.Visible = True
                                Exit Sub
                            ElseIf Ptr = "12" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError3.Visible = True
                                Exit Sub
                            ElseIf Ptr = "22" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError3.Visible = True
                                Exit Sub
                            ElseIf Ptr = "32" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError3.Visible = True
                                Exit Sub
                            ElseIf Ptr = "42" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError3.Visible = True
                                Exit Sub
                                '-------------------------
                            ElseIf Ptr = "03" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 3 maps to PicError4.
                                Me.PicError4.Visible = True
                                Exit Sub
                            ElseIf Ptr = "13" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError4.Visible = True
                                Exit Sub
                            ElseIf Ptr = "23" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError4.Visible = True
                                Exit Sub
                            ElseIf Ptr = "33" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError4.Visible = True
                                Exit Sub
                            ElseIf Ptr = "43" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError4.Visible = True
                                Exit Sub
                                '----------------------
                            ElseIf Ptr = "04" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 4 maps to PicError5.
                                Me.PicError5.Visible = True
                                Exit Sub
                            ElseIf Ptr = "14" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError5.Visible = True
                                Exit Sub
                            ElseIf Ptr = "24" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError5.Visible = True
                                Exit Sub
                            ElseIf Ptr = "34" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError5.Visible = True
                                Exit Sub
                            ElseIf Ptr = "44" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError5.Visible = True
                                Exit Sub
                                '------------------------
                            ElseIf Ptr = "05" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 5 maps to PicError6.
                                Me.PicError6.Visible = True
                                Exit Sub
                            ElseIf Ptr = "15" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError6.Visible = True
                                Exit Sub
                            ElseIf Ptr = "25" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError6.Visible = True
                                Exit Sub
                            ElseIf Ptr = "35" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError6.Visible = True
                                Exit Sub
                            ElseIf Ptr = "45" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError6.Visible = True
                                Exit Sub
                                '-----------------------
                            ElseIf Ptr = "06" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 6 maps to PicError7.
                                Me.PicError7.Visible = True
                                Exit Sub
                            ElseIf Ptr = "16" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError7.Visible = True
                                Exit Sub
                            ElseIf Ptr = "26" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError7.Visible = True
                                Exit Sub
                            ElseIf Ptr = "36" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError7.Visible = True
                                Exit Sub
                            ElseIf Ptr = "46" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError7.Visible = True
                                Exit Sub
                                '----------Continuing now with the last error
                            ElseIf Ptr = "07" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                ' Pattern 7 maps to PicError8, the last picture. A Ptr that
                                ' matches none of the branches would fall through without a
                                ' message, but every reachable Ptr is listed.
                                Me.PicError8.Visible = True
                                Exit Sub
                            ElseIf Ptr = "17" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError8.Visible = True
                                Exit Sub
                            ElseIf Ptr = "27" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError8.Visible = True
                                Exit Sub
                            ElseIf Ptr = "37" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError8.Visible = True
                                Exit Sub
                            ElseIf Ptr = "47" Then
                                If MessageBox.Show("There are empty gaps between time settings.Please correct them before continuing." & vbNewLine & "Do u need more help?", "EvmeDor GSM-(Error SP1001)", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    Frmhelp.Show()
                                    Frmhelp.Tabhelp.SelectedIndex = 4
                                    Frmhelp.LstError.SelectedIndex = 0
                                End If
                                Me.PicError8.Visible = True
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Reached for every row that did not fail the open-row test, including open
                    ' rows, before the chronological checks decide whether to run.
                    PicErrorVisible()
                    '2. Check if the numbers are chronological (on time is earlier than off time)
                    If branch Then
                    Else
                        ' Builds "hh:mm" text and relies on Option Strict Off to convert it
                        ' implicitly to Date. For example, "08" & ":" & "30" becomes 08:30. Text
                        ' that is not a valid time, such as "25:00", throws, and the Catch below
                        ' logs it without showing a message box.
                        Dt = hourOn(J, ind) & ":" & minOn(J, ind)
                        dt1 = hourOff(J, ind) & ":" & minOff(J, ind)
                        ' Both values carry the same date part, so only the time of day is
                        ' compared and an interval cannot run past midnight. Example: on 09:15
                        ' with off 08:45 gives dt1 < Dt and reports SP1002.
                        If dt1 < Dt Then
                            MsgBox("Some times are out of chronological order. Please correct them before continuing" & vbCrLf & "On time" & Space(1) & "[" & Dt & "]" & Space(1) & "must be earlier than Off time" & Space(1) & "[" & dt1 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)")
                            Exit Sub
                        End If
                        ' Rejects zero-length intervals; on 08:00 with off 08:00 stops here.
                        If dt1 = Dt Then
                            MsgBox("Some times are out of chronological order.Please correct them before continuing" & vbCrLf & "On time" & Space(1) & "[" & Dt & "]" & Space(1) & "cannot be the same as Off time" & Space(1) & "[" & dt1 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)")
                            Exit Sub
                        End If
                        ' Called again after the per-row time checks; it runs on every row that
                        ' reaches this point.
                        PicErrorVisible()
                        '3. Check that the On and the Off time are not in the middle of OR equal to the previous interval
                        If J > 0 Then
                            ' The previous row is known to be filled here, because branch is still
                            ' False, which means no earlier row of this pattern had an underscore.
                            Dt = hourOn(J - 1, ind) & ":" & minOn(J - 1, ind)
                            dt1 = hourOn(J, ind) & ":" & minOn(J, ind)
                            ' dt2 is the previous row's off time and dt3 is this row's off time.
                            ' Together with Dt (previous on) and dt1 (this on), they are compared
                            ' below.
                            dt2 = hourOff(J - 1, ind) & ":" & minOff(J - 1, ind)
                            dt3 = hourOff(J, ind) & ":" & minOff(J, ind)
                            ' Requires rows to rise strictly and leave a gap: the previous on must
                            ' be before this on, the previous off before this off, and the
                            ' previous off strictly before this on. Example: row 0 of 08:00 to
                            ' 09:00 and row 1 of 09:00 to 10:00 fails on dt2 >= dt1, because
                            ' touching intervals are rejected. Row 1 of 08:30 to 10:00 fails the
                            ' same test, since 09:00 >= 08:30.
                            If (Dt >= dt1) Or (dt2 >= dt3) Or (Dt >= dt2) Or (dt2 >= dt1) Then
                                ' In a single-line If, the statements after the colon belong to
                                ' the If, so Exit Sub runs only when that condition holds. The
                                ' order of these four lines decides which message appears when
                                ' several conditions are true at once.
                                If Dt >= dt1 Then MsgBox("Some times are out of chronological order. Please correct them before continuing" & vbCrLf & "On time" & Space(1) & "[" & Dt & "]" & Space(1) & "cannot be the same as or later than On time" & Space(1) & "[" & dt1 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)") : Exit Sub
                                ' Previous off 10:00 with this off 09:30 stops here, after the
                                ' on-time test has passed.
                                If dt2 >= dt3 Then MsgBox("Some times are out of chronological order. Please correct them before continuing" & vbCrLf & "Off time" & Space(1) & "[" & dt2 & "]" & Space(1) & "cannot be the same as or later than Off time" & Space(1) & "[" & dt3 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)") : Exit Sub
                                If Dt >= dt2 Then MsgBox("Some times are out of chronological order. Please correct them before continuing" & vbCrLf & "On time" & Space(1) & "[" & Dt & "]" & Space(1) & "cannot be the same as or later than Off time" & Space(1) & "[" & dt2 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)") : Exit Sub
                                ' Catches an overlap in which this row starts before the previous
                                ' one ends, as in the 08:30 example above.
                                If dt2 >= dt1 Then MsgBox("Some times are out of chronological order. Please correct them before continuing" & vbCrLf & "Off time" & Space(1) & "[" & dt2 & "]" & Space(1) & "cannot be the same as or later than On time" & Space(1) & "[" & dt1 & "]", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP1002)") : Exit Sub
                            End If
                        End If
                    End If
                Next J
            Next ind
            ' Reached only when all eight patterns have passed every check.
            PicErrorVisible()
            ' The save menus on the MDI parent are enabled only after a fully valid pass, so a
            ' failed click never turns them on.
            frmMDIParent.endableSaveMenus()
            ' Initial time display
            timedisplay()
            ' CurrentTab is stored first and then used to select the tab, so the shared field and
            ' the visible tab match after a successful click.
            CurrentTab = 1

            SSTab1.SelectedIndex = CurrentTab

		Catch excep As Exception
            ' Any exception raised above ends here, for example from an unparseable time while
            ' building a Date. It is logged under the label "Def To Calendar", and the user sees
            ' no message and the tab does not change.
            Recordbug("Def To Calendar", excep.Message)
		Finally
		End Try
	End Sub
End Class
