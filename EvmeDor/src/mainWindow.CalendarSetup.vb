' Prepares the calendar configuration window and keeps its day grid responsive.
' LoadStartupSettings drives the loading dialog's progress bar from 20 to 100 while it sets
' defaults, fills the day-type and year lists and lines up 37 header labels, then calls
' initialiseCalendar. initialiseCalendar creates one label per day of each month, and
' setupCalendar positions them for a year, 280 twips apart from a per-month starting x. Mouse
' handlers on the form and on Label3 feed the same start, continue and end rubber-band sequence in
' form twips. Each month's click handler toggles one day label between selected and unselected,
' using its Tag.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs the startup steps in a fixed order under the wait cursor. The Finally block runs after
	''' the normal Exit Sub and after the Catch, so ClearForm, LoadDatabase and closing the status
	''' dialog happen whether or not a step above throws.
	''' </summary>
	Public Sub LoadStartupSettings()
		Dim i As Short
		Dim YEAR As Integer
		Dim yearStr As String
		
		YEAR = Now.Year
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		showStatus()
		System.Threading.Thread.Sleep(1000)

		Try
			frmLoadStatus.PgLoadingStartup.Value = 20
			Dim incriment As Integer
			
			incriment = 36000
			incriment = incriment * 24
			' 36000 * 24 = 864000, the number of tenths of a second in 24 hours, so second_tenth
			' is 1/864000 (about 1.157e-6). An Integer holds 864000, but a Short would overflow.
			second_tenth = 1 / incriment
			Call initialiseFileTable()
			winTitle = "Calendar Configurator"
			ChosenCommPort = -1
			Me.Text = winTitle & " :*"
			Text1.Enabled = False
			
			frmLoadStatus.showStatus("Switching Patterns settings...")
			frmLoadStatus.PgLoadingStartup.Value = 40
			Call initialisePositions()
			Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			' Each of the eight PatternCover controls takes the exact bounds of its pattern
			' control, and that pattern control is then hidden, so the cover shows in its place.
			Frame7.Top = Frame1.Top
			For i = 0 To 7
				PatternCover(i).Left = pattern(i).Left
				PatternCover(i).Top = pattern(i).Top
				PatternCover(i).Width = pattern(i).Width
				PatternCover(i).Height = pattern(i).Height
				pattern(i).Visible = False
			Next 
			DoApplicationEvents(100)
			frmLoadStatus.showStatus("Date settings...")
			DaySelectionCbo.Items.Add("Week Days")
			DaySelectionCbo.Items.Add("Weekends")
			DaySelectionCbo.Items.Add("Mondays")
			DaySelectionCbo.Items.Add("Tuesdays")
			DaySelectionCbo.Items.Add("Wednesdays")
			DaySelectionCbo.Items.Add("Thursdays")
			DaySelectionCbo.Items.Add("Fridays")
			DaySelectionCbo.Items.Add("Saturdays")
			DaySelectionCbo.Items.Add("Sundays")
			DaySelectionCbo.Items.Add("Days")
			' The date strings are laid out day/month/year for CDate. Together with the MinDate
			' lines, both pickers accept 1 January of this year through 31 December three years
			' on. That is the same four years that YearCbo offers below.
			DateTimePicker1.MaxDate = CDate("31/12/" & CStr(YEAR + 3))
			DateTimePicker2.MaxDate = CDate("31/12/" & CStr(YEAR + 3))
			DateTimePicker1.MinDate = CDate("01/01/" & CStr(Now.Year))
			DateTimePicker2.MinDate = CDate("01/01/" & CStr(Now.Year))
			DoApplicationEvents(100)
			DateTimePicker1.CustomFormat = "dd/MM/yy"
			DateTimePicker2.CustomFormat = "dd/MM/yy"
			YesChanges = False
			frmLoadStatus.showStatus("Calendar settings....")
			frmLoadStatus.PgLoadingStartup.Value = 60
			
			' Label3 columns 0 to 36 start at startingPoints(0) and step 280 twips, the same pitch
			' that setupCalendar uses for day labels, so the day labels line up under them. GX is
			' a Short, so startingPoints(0) + 36 * 280 = startingPoints(0) + 10080 must stay
			' within 32767.
			Dim GX As Short
			GX = startingPoints(0)
			For i = 0 To 36
				Label3(i).Left = VB6.TwipsToPixelsX(GX)
				GX = GX + 280
			Next 
			DoApplicationEvents(1000)
			' Index 0 of each month array is the existing label. Its 280-twip width equals the
			' horizontal step between day labels, so neighbouring days touch without overlapping.
			JanLbl(0).Width = VB6.TwipsToPixelsX(280)
			FebLbl(0).Width = VB6.TwipsToPixelsX(280)
			MarLbl(0).Width = VB6.TwipsToPixelsX(280)
			AprLbl(0).Width = VB6.TwipsToPixelsX(280)
			MayLbl(0).Width = VB6.TwipsToPixelsX(280)
			JunLbl(0).Width = VB6.TwipsToPixelsX(280)
			JulLbl(0).Width = VB6.TwipsToPixelsX(280)
			AugLbl(0).Width = VB6.TwipsToPixelsX(280)
			SepLbl(0).Width = VB6.TwipsToPixelsX(280)
			OctLbl(0).Width = VB6.TwipsToPixelsX(280)
			NovLbl(0).Width = VB6.TwipsToPixelsX(280)
			DecLbl(0).Width = VB6.TwipsToPixelsX(280)

			yearStr = VB6.Format(Now, "yyyy")
			
			
			DoApplicationEvents(1000)
			YearCbo.Items.Add(yearStr)

			' Str puts a leading space before a positive number. For example, with yearStr "2024",
			' Val gives 2024 and Str(2025) gives " 2025". So items 1 to 3 carry a space that item
			' 0 does not, and setupCalendar trims it away.
			YearCbo.Items.Add(Str(Val(yearStr) + 1))
			YearCbo.Items.Add(Str(Val(yearStr) + 2))
			YearCbo.Items.Add(Str(Val(yearStr) + 3))
			' yearStr is passed ByRef down to setupCalendar, which trims it in place.
			Call initialiseCalendar(yearStr)
			
			Call centralise(Me)
			frmLoadStatus.PgLoadingStartup.Value = 80
			
			
			' Creates element 1 of the selectLabel control array and puts it above the other
			' controls.
			selectLabel.Load(1)
			selectLabel(1).Visible = True
			selectLabel(1).BringToFront()
			DoApplicationEvents(1000)
			Call initialiseColours()
			Call initialiseArrays()
			Call initialisePatterns()
			Call disablemskbox()
			' The year list gets its first selection only here, after the calendar has already
			' been laid out for the current year.
			YearCbo.SelectedIndex = 0
			DoApplicationEvents(100)
			pulsatodate = False
			pulsadelete = False
			pulsafill = False
			locload = False
			locupdate = False
			locdelete = False
			frmLoadStatus.PgLoadingStartup.Value = 90
			DoApplicationEvents(100)
			Exit Sub

		Catch ex As Exception
			' The failure is recorded under "StartUp", and the Finally block below still loads the
			' database.
			Call Recordbug("StartUp", ex.Message)
			Exit Sub
		Finally
			ClearForm()
			frmLoadStatus.showStatus("Database...")
			LoadDatabase()
			frmLoadStatus.Close()
			frmLoadStatus.PgLoadingStartup.Value = 100
			DoApplicationEvents(1000)
		End Try
	End Sub
	''' <summary>
	''' Fill adds rows to whatever olocationDT already holds, merging them only if the table has a
	''' primary key. Any exception is swallowed, so on failure the table keeps whatever rows it had.
	''' </summary>
	Public Sub loadlocations()
		Try
			oledblocationAdapter.Fill(olocationDT)
		Catch ex As Exception
		End Try
	End Sub
	Sub initialiseCalendar(ByRef yearStr As String)
		Try
			Dim I As Short
			'initialise January labels
			For I = 1 To 30 'loop foor month selections
				JanLbl.Load(I)
				JanLbl(I).Visible = True
				' Str(I + 1) yields text with a leading space, such as " 2" for index 1, while
				' index 0 is set to plain "1".
				JanLbl(I).Text = Str(I + 1)
			Next 
			JanLbl(0).Text = "1"
			
			'initialise February labels
			For I = 1 To 28 'loop foor month selections
				FebLbl.Load(I)
				FebLbl(I).Visible = True
				FebLbl(I).Text = Str(I + 1)
			Next 
			FebLbl(0).Text = "1"
			
			'initialise March labels
			For I = 1 To 30 'loop foor month selections
				MarLbl.Load(I)
				MarLbl(I).Visible = True
				MarLbl(I).Text = Str(I + 1)
			Next 
			MarLbl(0).Text = "1"
			
			'initialise April labels
			For I = 1 To 29 'loop foor month selections
				AprLbl.Load(I)
				AprLbl(I).Visible = True
				AprLbl(I).Text = Str(I + 1)
			Next 
			
			AprLbl(0).Text = "1"
			
			'initialise May labels
			For I = 1 To 30 'loop for month selections
				MayLbl.Load(I)
				MayLbl(I).Visible = True
				MayLbl(I).Text = Str(I + 1)
				
			Next 
			MayLbl(0).Text = "1"
			
			'initialise June labels
			For I = 1 To 29 'loop for month selections
				JunLbl.Load(I)
				JunLbl(I).Visible = True
				JunLbl(I).Text = Str(I + 1)
			Next 
			JunLbl(0).Text = "1"
			
			'initialise July labels
			For I = 1 To 30 'loop for month selections
				JulLbl.Load(I)
				JulLbl(I).Visible = True
				JulLbl(I).Text = Str(I + 1)
			Next 
			JulLbl(0).Text = "1"
			
			'initialise August labels
			For I = 1 To 30 'loop for month selections
				AugLbl.Load(I)
				AugLbl(I).Visible = True
				AugLbl(I).Text = Str(I + 1)
			Next 
			AugLbl(0).Text = "1"
			'initialise Septmber labels
			 
			For I = 1 To 29 'loop for month selections
				SepLbl.Load(I)
				SepLbl(I).Visible = True
				SepLbl(I).Text = Str(I + 1)
			Next 
			SepLbl(0).Text = "1"
			'initialise October labels
			For I = 1 To 30 'loop for month selections
				OctLbl.Load(I)
				OctLbl(I).Visible = True
				OctLbl(I).Text = Str(I + 1)
			Next 
			OctLbl(0).Text = "1"
			For I = 1 To 29 'loop for month selections
				NovLbl.Load(I)
				NovLbl(I).Visible = True
				NovLbl(I).Text = Str(I + 1)
			Next 
			NovLbl(0).Text = "1"
			'initialise December labels
			For I = 1 To 30 'loop foor month selections
				DecLbl.Load(I)
				DecLbl(I).Visible = True
				DecLbl(I).Text = Str(I + 1)
			Next 
			DecLbl(0).Text = "1"
			Call setupCalendar(yearStr)
			
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' The loop bounds here must match the label counts created in initialiseCalendar: 0 to 30 for
	''' 31 days, 0 to 29 for 30 days, and 0 to 28 for February. Otherwise an index would refer to a
	''' label that was never loaded.
	''' </summary>
	Sub setupCalendar(ByRef yearStr As String)
		Dim xposition As Short
		Dim xcount As Short
		
		' Trimming removes the leading space that Str adds to the later YearCbo entries.
		yearStr = Trim(yearStr)
		' During startup this runs before YearCbo.SelectedIndex has been set, so the index passed
		' is -1 at that point.
		Call ApplyPatternAllocation(Me.YearCbo.SelectedIndex)
		Call fillInSelections()
		' getStartingPosition returns the twip x of day 1 for the month and year. Each later day
		' sits 280 twips further right. For example, a start of 1000 puts day 31 at 1000 + 30 *
		' 280 = 9400 twips, which is then converted to pixels.
		xposition = getStartingPosition("JAN", yearStr)
		For xcount = 0 To 30
			JanLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			JanLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("FEB", yearStr)
		For xcount = 0 To 28
			FebLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			FebLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		' Day 29 of February (index 28) is hidden unless the year divides by 4. For example, 2025
		' Mod 4 = 1 hides it, and 2024 Mod 4 = 0 keeps it.
		If Val(yearStr) Mod 4 > 0 Then FebLbl(28).Visible = False
		
		xposition = getStartingPosition("MAR", yearStr)
		
		For xcount = 0 To 30
			MarLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			MarLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("APR", yearStr)
		For xcount = 0 To 29
			AprLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			AprLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("MAY", yearStr)
		For xcount = 0 To 30
			MayLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			MayLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("JUN", yearStr)
		For xcount = 0 To 29
			JunLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			JunLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("JUL", yearStr)
		For xcount = 0 To 30
			JulLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			JulLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("AUG", yearStr)
		For xcount = 0 To 30
			AugLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			AugLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("SEP", yearStr)
		For xcount = 0 To 29
			SepLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			SepLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		
		xposition = getStartingPosition("OCT", yearStr)
		For xcount = 0 To 30
			OctLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			OctLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		xposition = getStartingPosition("NOV", yearStr)
		For xcount = 0 To 29
			NovLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			NovLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
		xposition = getStartingPosition("DEC", yearStr)
		
		For xcount = 0 To 30
			DecLbl(xcount).Left = VB6.TwipsToPixelsX(xposition)
			DecLbl(xcount).Visible = True
			xposition = xposition + 280
		Next 
	End Sub
	
	
	''' <summary>
	''' Pointer positions are converted to twips, the unit of the calendar layout. Down, move and up
	''' map in turn to the start, continue and end of one rubber-band drag.
	''' </summary>
	Private Sub mainWindow_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		startRubberBand(X, Y)
	End Sub
	
	Private Sub mainWindow_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		continueRubberBand(X, Y)
	End Sub
	
	Private Sub mainWindow_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		EndRubberBand(X, Y)
	End Sub
	
	Private Sub FebLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FebLbl.Click
		Dim Index As Short = FebLbl.GetIndex(eventSender)
		
		' Is compares object references, not text, so this branch runs only when Tag holds the
		' very same string object as the literal "S". The third argument to deselectThisLabel is
		' the month number, from 1 for January to 12 for December, and Index is the day minus one.
		If FebLbl(Index).Tag Is "S" Then
			deselectThisLabel(FebLbl(Index), Index, 2) 'deselect this label
		Else
			Call selectThisLabel(FebLbl(Index))
		End If
	End Sub
	
	''' <summary>
	''' The mouse position arrives relative to the Label3 label. Adding the label's Left and Top, in
	''' twips, turns it into form coordinates, so a drag that crosses these labels continues the
	''' same band as one over the form. For example, 5 px inside a label whose Left is 100 px is
	''' treated as 105 px on the form.
	''' </summary>
	Private Sub Label3_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = Label3.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(Label3(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(Label3(Index).Top)
		
		startRubberBand(X, Y)
	End Sub
	
	''' <summary>
	''' Uses the same offset as MouseDown, so continueRubberBand receives form coordinates
	''' throughout the drag.
	''' </summary>
	Private Sub Label3_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = Label3.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(Label3(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(Label3(Index).Top)
		
		continueRubberBand(X, Y)
	End Sub
	
	''' <summary>
	''' Ends the band at the form position under the pointer, using the same label offset.
	''' </summary>
	Private Sub Label3_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		Dim Index As Short = Label3.GetIndex(eventSender)
		X = X + VB6.PixelsToTwipsX(Label3(Index).Left)
		Y = Y + VB6.PixelsToTwipsY(Label3(Index).Top)
		
		EndRubberBand(X, Y)
	End Sub
	
	Private Sub MarLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MarLbl.Click
		Dim Index As Short = MarLbl.GetIndex(eventSender)
		
		If MarLbl(Index).Tag Is "S" Then
			' 3 is the month number for March and goes to deselectThisLabel together with the day
			' index.
			deselectThisLabel(MarLbl(Index), Index, 3) 'deselect this label
		Else
			Call selectThisLabel(MarLbl(Index))
		End If
	End Sub
	
	Private Sub AprLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AprLbl.Click
		Dim Index As Short = AprLbl.GetIndex(eventSender)
		
		If AprLbl(Index).Tag Is "S" Then
			deselectThisLabel(AprLbl(Index), Index, 4) 'deselect this label
		Else
			Call selectThisLabel(AprLbl(Index))
			
		End If
	End Sub
	
	Private Sub MayLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MayLbl.Click
		Dim Index As Short = MayLbl.GetIndex(eventSender)
		
		If MayLbl(Index).Tag Is "S" Then
			deselectThisLabel(MayLbl(Index), Index, 5) 'deselect this label
		Else
			Call selectThisLabel(MayLbl(Index))
		End If
	End Sub
	
	Private Sub JunLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles JunLbl.Click
		Dim Index As Short = JunLbl.GetIndex(eventSender)
		
		If JunLbl(Index).Tag Is "S" Then
			deselectThisLabel(JunLbl(Index), Index, 6) 'deselect this label
		Else
			Call selectThisLabel(JunLbl(Index))
		End If
	End Sub
	
	Private Sub JulLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles JulLbl.Click
		Dim Index As Short = JulLbl.GetIndex(eventSender)
		
		If JulLbl(Index).Tag Is "S" Then
			deselectThisLabel(JulLbl(Index), Index, 7) 'deselect this label
		Else
			Call selectThisLabel(JulLbl(Index))
		End If
	End Sub
	
	Private Sub AugLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AugLbl.Click
		Dim Index As Short = AugLbl.GetIndex(eventSender)
		
		If AugLbl(Index).Tag Is "S" Then
			deselectThisLabel(AugLbl(Index), Index, 8) 'deselect this label
		Else
			Call selectThisLabel(AugLbl(Index))
		End If
	End Sub
	
	Private Sub SepLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SepLbl.Click
		Dim Index As Short = SepLbl.GetIndex(eventSender)
		
		If SepLbl(Index).Tag Is "S" Then
			deselectThisLabel(SepLbl(Index), Index, 9) 'deselect this label
		Else
			Call selectThisLabel(SepLbl(Index))
		End If
	End Sub
	
	Private Sub OctLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OctLbl.Click
		Dim Index As Short = OctLbl.GetIndex(eventSender)
		
		If OctLbl(Index).Tag Is "S" Then
			deselectThisLabel(OctLbl(Index), Index, 10) 'deselect this label
		Else
			Call selectThisLabel(OctLbl(Index))
		End If
	End Sub
	
	Private Sub NovLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NovLbl.Click
		Dim Index As Short = NovLbl.GetIndex(eventSender)
		
		If NovLbl(Index).Tag Is "S" Then
			deselectThisLabel(NovLbl(Index), Index, 11) 'deselect this label
		Else
			Call selectThisLabel(NovLbl(Index))
		End If
	End Sub
	
	Private Sub DecLbl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DecLbl.Click
		Dim Index As Short = DecLbl.GetIndex(eventSender)
		
		If DecLbl(Index).Tag Is "S" Then
			' 12 is the month number for December and goes to deselectThisLabel together with the
			' day index.
			deselectThisLabel(DecLbl(Index), Index, 12) 'deselect this label
		Else
			Call selectThisLabel(DecLbl(Index))
		End If
	End Sub
	
	Private Sub JanLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanLbl.Click
		Dim Index As Short = JanLbl.GetIndex(sender)
		
		
		If JanLbl(Index).Tag Is "S" Then
			' 1 is the month number for January and goes to deselectThisLabel together with the
			' day index.
			deselectThisLabel(JanLbl(Index), Index, 1) 'deselect this label
		Else
			Call selectThisLabel(JanLbl(Index))
		End If
	End Sub
	
	Private Sub JanLbl_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JanLbl.DragDrop
	End Sub
	
	Private Sub JanLbl_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JanLbl.DragEnter
	End Sub
	
	''' <summary>
	''' Puts the 3D border back on the January day label when it raises Leave.
	''' </summary>
	Private Sub JanLbl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanLbl.Leave
		Dim Index As Short = JanLbl.GetIndex(sender)
		
		JanLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	Private Sub JanLbl_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JanLbl.MouseClick
	End Sub
End Class
