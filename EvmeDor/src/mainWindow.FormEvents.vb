' Handles the main calendar form's user events: deploying the selected pattern dates, filtering
' keys in the file slot box, arrow-key stepping on the first tab, close and save prompts, scroll
' bar layout on resize, and switching to the deployment tab or help. Deployment counts the set
' entries in patternAllocations, checks that count and the slot number, then asks TimeDialog for a
' date and time and passes the combined text to deployData. Closing and askToSaveBeforeExit both
' call SaveChanges before reading YesChanges, and both react to an unfinished location edit shown
' by txtLocName and btnSave. Resize lays out VScroll1, HScroll1 and pbOuter by converting through
' twips.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.Forms
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	Private a As Short

	Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
	Public WithEvents FileSlotTxt As System.Windows.Forms.TextBox
	
	Private Sub DeployCbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DeployCbt.Click
		Dim IntDatesTotal As Short
		Dim slotnum, w, x As Short
		Dim StartTimeDate As DateTime
		Dim TimeConv As String
		Dim MyTimeDate As DateTime
		Dim temp As Boolean
		Dim exc As Exception

		Try
			IntDatesTotal = 0
			' Val gives 0 for empty or non-numeric text, so such input fails the lower bound; only
			' slots 1 to 16 inclusive pass.
			If Val(FileSlotTxt.Text) > 16 Or Val(FileSlotTxt.Text) < 1 Then
				MsgBox("Invalid file slot number", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10010)")
				Exit Sub
			End If

			' Walks all 4 x 12 x 31 = 1488 cells and counts each one not equal to -1, so the total
			' can exceed the 732 limit checked below.
			For w = 0 To 3
				For x = 1 To 12
					For slotnum = 0 To 30
						temp = patternAllocations(slotnum, x, w) <> -1
						If temp Then
							IntDatesTotal = CShort(IntDatesTotal + 1)
						End If
					Next 
				Next 
			Next 
			progress.Value = 0
			' Exactly 732 dates is still accepted; 733 is rejected.
			temp = IntDatesTotal > 732
			If temp Then
				MsgBox("There is a maximum of 732 dates which can be stored in a file." & vbCrLf & "This number has been exceeded, please remove some dates.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10011)")
				Exit Sub
			End If
			temp = IntDatesTotal = 0
			If temp Then
				MsgBox("There are no dates selected.", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10012)")
				Exit Sub
			End If
			' The dialog is modal, so the date, time and cancelled flag are read only after the
			' user closes it; the form is closed here only when it was not cancelled.
			TimeDialog.ShowDialog()
			StartTimeDate = TimeDialog.getDate()
			MyTimeDate = TimeDialog.getTime()
			temp = TimeDialog.cancelled
			If temp Then Exit Sub
			TimeDialog.Close()
			temp = (InStr(CStr(MyTimeDate), "_") > 0) Or (InStr(CStr(StartTimeDate), "_") > 0)
			If temp Then  MsgBox("The chosen date was invalid, please try again", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10013)") : Exit Sub
			' The text is the time, a space, then the date; CDate parses it and throws into the
			' Catch if it is not a valid date, while deployData still receives the text itself.
			TimeConv = CStr(MyTimeDate) & " " & CStr(StartTimeDate)
			StartTimeDate = CDate(TimeConv)
			deployData(TimeConv)
			progress.Value = 0
		Catch exc
			MsgBox("Please enter a valid date", MsgBoxStyle.Critical, "EvmeDor GSM-(Error SP10014)")
			Recordbug("SP10014", exc.Message)
		End Try
	End Sub

	'UPGRADE_WARNING: Event FileSlotTxt.KeyPress may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub FileSlotTxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles FileSlotTxt.KeyPress
		' Codes 8 to 11 are backspace, tab, line feed and vertical tab, and 48 to 57 are the
		' digits 0 to 9; every other key is turned into character 0 and marked handled so it never
		' reaches the text box.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 8 To 11, 48 To 57
				'do not lose any keystroke you allow
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	'UPGRADE_WARNING: Event mainWindow.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub mainWindow_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Only on tab 0 do Up and Down step the value; arrowKeyPressed is true only while
		' Increment or decrement runs and is false again on return.
		If CurrentTab = 0 Then
			arrowKeyPressed = False
			Select Case eventArgs.KeyCode
				Case System.Windows.Forms.Keys.Up
					arrowKeyPressed = True
					Increment()
				Case System.Windows.Forms.Keys.Down
					arrowKeyPressed = True
					decrement()
			End Select
			arrowKeyPressed = False
		End If
	End Sub

	Private Sub OtherInitialize()
		isdatasaved = False
	End Sub

	'UPGRADE_WARNING: Event mainWindow.FormClosing may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub mainWindow_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		Dim response As Short
		Call DoSystemEvents()
		' SaveChanges runs before YesChanges is read further down, so the prompt below depends on
		' this call.
		Call SaveChanges()
		' An open location edit, Save for an existing one or Add for a new one, cancels the close
		' until it is finished or abandoned.
		If txtLocName.ReadOnly = False And btnSave.Text = "Save" Then
			MessageBox.Show("Please save or cancel amending location before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
			eventArgs.Cancel = True
		ElseIf txtLocName.ReadOnly = False And btnSave.Text = "Add" Then
			MessageBox.Show("Please add or cancel adding loaction before continuing.", "EvmeDor GSM", MessageBoxButtons.OK)
			eventArgs.Cancel = True
		Else
			Call DoSystemEvents()
			If YesChanges Then
				' The DialogResult is stored as a number and compared with MsgBoxResult values,
				' which share the same numbers for Yes, No and Cancel.
				response = MessageBox.Show("Do you want to save your calendar before exiting?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
				If response = MsgBoxResult.Yes Then
					Call SaveCalendar()
					' Choosing Yes saves and then lets the window close.
					frmMDIParent.tOpenMenu.Start()
				ElseIf response = MsgBoxResult.No Then
					frmMDIParent.tOpenMenu.Start()
				ElseIf response = MsgBoxResult.Cancel Then
					eventArgs.Cancel = True
				End If
			Else
				frmMDIParent.tOpenMenu.Start()
			End If
			' The comm port is closed only when no branch above cancelled the close.
			If Not eventArgs.Cancel Then OpenCOmmPort.Close()
			Call DoSystemEvents()
		End If
	End Sub
	''' <summary>
	''' Each Yes answer below ends the whole application with End right after saving, so later
	''' prompts and the port close are reached only when no Yes was chosen.
	''' </summary>
	Sub askToSaveBeforeExit()

		Call SaveChanges()
		If YesChanges Then
			Dim response As Short
			response = MessageBox.Show("Do you want to save your calendar before exiting?", "EvmeDor GSM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
			If response = MsgBoxResult.Yes Then
				Call SaveCalendarAs()
				End
			End If
		End If

		' LocationsMode runs and PanelPic is hidden before the question, whatever the user
		' answers.
		If btnSave.Enabled = True And btnSave.Text = "Save" Then
			Call LocationsMode()
			PanelPic.Visible = False
			If MessageBox.Show("Do you want to save your updates before exiting?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
				Call btnSave_Click(btnSave, New System.EventArgs())
				End
			End If
		End If
		If btnSave.Enabled = True And btnSave.Text = "Add" Then
			' In Add mode the prompt appears only when a location name has been typed.
			If txtLocName.Text <> "" Then
				Call LocationsMode()
				PanelPic.Visible = False
				If MessageBox.Show("Do you want to add a location before exiting?", "EvmeDor GSM", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
					Call btnSave_Click(btnSave, New System.EventArgs())
					End
				End If

			End If
		End If
		OpenCOmmPort.Close()
	End Sub

	'UPGRADE_WARNING: Event mainWindow.Resize may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v80/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub mainWindow_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
		Dim lVscrollWidth, lHScrollHeight, lDeltaCX, lDeltaCY As Short
		' VScroll1 sits flush with the right edge and stops above HScroll1, which runs along the
		' bottom up to VScroll1.
		VScroll1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Me.ClientRectangle.Width)) - VB6.PixelsToTwipsX((VScroll1.Width)))
		VScroll1.Top = 0
		VScroll1.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Me.ClientRectangle.Height)) - VB6.PixelsToTwipsY((HScroll1.Height)))
		HScroll1.Left = 0
		HScroll1.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Me.ClientRectangle.Height)) - VB6.PixelsToTwipsY((HScroll1.Height)))
		HScroll1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Me.ClientRectangle.Width)) - VB6.PixelsToTwipsX((VScroll1.Width)))


		If VScroll1.Visible Then
			lVscrollWidth = VB6.PixelsToTwipsX((VScroll1.Width))
		Else
			lVscrollWidth = 0
		End If

		If HScroll1.Visible Then
			lHScrollHeight = VB6.PixelsToTwipsY((HScroll1.Height))
		Else
			lHScrollHeight = 0
		End If

		' pbOuter is sized once with the current bar visibility, because the visibility tests
		' below compare against its size.
		pbOuter.SetBounds(0, 0, VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Me.ClientRectangle.Width)) - lVscrollWidth), VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Me.ClientRectangle.Height)) - lHScrollHeight))
		If VB6.PixelsToTwipsY((pbInner.Height)) < VB6.PixelsToTwipsY((pbOuter.Height)) Then
			VScroll1.Visible = False
		Else
			VScroll1.Visible = True
			' A WinForms scroll bar reaches at most Maximum minus LargeChange plus 1, so with
			' inner 6000 and outer 4000 twips and LargeChange 10, Maximum becomes 2009, then 4499
			' with LargeChange 2500, and the top value is still 2000.
			VScroll1.Maximum = VB6.PixelsToTwipsY((pbInner.Height)) - VB6.PixelsToTwipsY((pbOuter.Height)) + VScroll1.LargeChange - 1
			lDeltaCY = 2500
			VScroll1.Maximum = VScroll1.Maximum + lDeltaCY - VScroll1.LargeChange
			VScroll1.LargeChange = lDeltaCY
			VScroll1.SmallChange = 250
		End If
		If VB6.PixelsToTwipsX((pbInner.Width)) < VB6.PixelsToTwipsX((pbOuter.Width)) Then
			HScroll1.Visible = False
		Else
			HScroll1.Visible = True
			HScroll1.Maximum = VB6.PixelsToTwipsX((pbInner.Width)) - VB6.PixelsToTwipsX((pbOuter.Width)) + HScroll1.LargeChange - 1
			lDeltaCX = 2500
			HScroll1.Maximum = HScroll1.Maximum + lDeltaCX - HScroll1.LargeChange
			HScroll1.LargeChange = lDeltaCX
			HScroll1.SmallChange = 250
		End If

		' Visibility may have changed above, so the bar sizes are read again and pbOuter is
		' resized to fill the space the visible bars leave.
		If VScroll1.Visible Then
			lVscrollWidth = VB6.PixelsToTwipsX((VScroll1.Width))
		Else
			lVscrollWidth = 0
		End If

		If HScroll1.Visible Then
			lHScrollHeight = VB6.PixelsToTwipsY((HScroll1.Height))
		Else
			lHScrollHeight = 0
		End If

		pbOuter.SetBounds(0, 0, VB6.TwipsToPixelsX(VB6.PixelsToTwipsX((Me.ClientRectangle.Width)) - lVscrollWidth), VB6.TwipsToPixelsY(VB6.PixelsToTwipsY((Me.ClientRectangle.Height)) - lHScrollHeight))

	End Sub

	''' <summary>
	''' Clears the first tab's caption, titles the second and selects index 2, keeping CurrentTab in
	''' step with the tab control.
	''' </summary>
	Private Sub GotoDeployCBT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GotoDeployCBT.Click
		_SSTab1_TabPage1.Text = ""
		_SSTab1_TabPage2.Text = "AlmeZo Deployment "
		CurrentTab = 2
		SSTab1.SelectedIndex = CurrentTab
		frmMDIParent.disableNewMenus()
	End Sub

	Private Sub Help1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Help1.Click
		frmMDIParent.ToolStripStatusLbl.Text = "Help Instructions"
		' Frame 1 is chosen before the modal dialog opens, so the status text stays until
		' something else sets it.
		Instruction.setFrameVisible(1)
		Instruction.ShowDialog()
	End Sub
End Class
