' Gives each label in the month control arrays for January through September the same pointer
' behaviour: a hover highlight and a press, drag and release gesture that draws a rubber band.
' Every mouse handler turns the label-relative pixel point into twips in the label's container by
' adding the label's Left and Top. That way all months feed one coordinate space to
' startRubberBand, continueRubberBand and EndRubberBand. MouseDown records the start in the form
' fields clickX and clickY. MouseUp compares its point with them to tell a plain click, which only
' clears isDrag, from a drag, which ends the band.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Opens the gesture: the press point, in container twips, is stored in clickX and clickY and
	''' then passed to startRubberBand, so the matching MouseUp can recognise a release on the same
	''' spot.
	''' </summary>
	Private Sub JanLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JanLbl.MouseDown
		' VB6-style button code: MouseButtons.Left is &H100000, so integer division gives 1 for
		' left, 2 for right (&H200000) and 4 for middle (&H400000); Option Strict Off lets the
		' result narrow to Short.
		Dim Button As Short = eventArgs.Button \ &H100000
		' VB6-style shift mask: Shift (&H10000) gives 1, Control (&H20000) gives 2 and Alt
		' (&H40000) gives 4, and keys held together add, so Shift+Control gives 3.
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' The event's X and Y are pixels relative to the label itself; converting to twips puts
		' them in the unit the rubber-band routines receive.
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		' GetIndex finds which element of the JanLbl control array raised the event, so one
		' handler serves every January label.
		Dim Index As Short = JanLbl.GetIndex(eventSender)
		' Adding the label's Left and Top moves the point into its container's coordinates; at 15
		' twips per pixel, a press at X = 4 on a label whose Left is 100 gives 60 + 1500 = 1560
		' twips.
		x = x + VB6.PixelsToTwipsX(JanLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JanLbl(Index).Top)
		' Set only on a press; the MouseUp handlers compare their own point with these two fields
		' to detect a release with no movement.
		clickX = x
		clickY = y
		
		' Starts the band at the press point; the MouseMove handlers extend it and the MouseUp
		' handlers close it.
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Marks the label under the pointer as clickable with a hand cursor and a flat single-line
	''' border, which MouseLeave swaps back for the 3D border.
	''' </summary>
	Private Sub JanLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanLbl.MouseHover
		Dim Index As Short = JanLbl.GetIndex(sender)
		JanLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		JanLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Puts back the Fixed3D border so only the label under the pointer shows the single-line
	''' highlight.
	''' </summary>
	Private Sub JanLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanLbl.MouseLeave
		Dim Index As Short = JanLbl.GetIndex(sender)
		JanLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' WinForms raises MouseMove whether or not a button is held, so continueRubberBand is reached
	''' on plain hovering as well as during a drag.
	''' </summary>
	Private Sub JanLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JanLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JanLbl.GetIndex(eventSender)
		' The label that got MouseDown captures the mouse, so moves and the release keep arriving
		' at it even over another label; offsetting by this label's Left and Top keeps the point
		' in the shared container space.
		x = x + VB6.PixelsToTwipsX(JanLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JanLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Ends the gesture, first separating a plain click from a drag.
	''' </summary>
	Private Sub JanLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JanLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JanLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JanLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JanLbl(Index).Top)
		
		' Exact Single comparison holds because press and release go through the same conversion:
		' pressing and releasing at X = 4 on the same label yields 1560 both times. A pointer that
		' moves away and comes back to that very pixel also counts as a click.
		If x = clickX And y = clickY Then
			' Clears the drag flag and returns before EndRubberBand, so a click without movement
			' never completes a band.
			isDrag = False
			Exit Sub
		End If
		
		' Any other release point closes the band at the release position, in the same container
		' twips as the start.
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Runs no code when data is dropped on a February label; the rubber band works entirely
	''' through the mouse events.
	''' </summary>
	Private Sub FebLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FebLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' Sets no drop effect and takes no other action when a drag enters a February label.
	''' </summary>
	Private Sub FebLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FebLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Same start-of-gesture path as January, using the FebLbl array for the index and offset.
	''' </summary>
	Private Sub FebLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles FebLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		' The index is per array, so index 0 in FebLbl and index 0 in JanLbl are different labels
		' with their own Left and Top.
		Dim Index As Short = FebLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(FebLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(FebLbl(Index).Top)
		' Overwrites any origin left by an earlier press on any month's label; only the most
		' recent press is remembered.
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for February labels, identical in effect to the January one.
	''' </summary>
	Private Sub FebLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FebLbl.MouseHover
		Dim Index As Short = FebLbl.GetIndex(sender)
		FebLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		FebLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	Private Sub FebLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FebLbl.MouseLeave
		Dim Index As Short = FebLbl.GetIndex(sender)
		FebLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' Feeds each February move to continueRubberBand in container twips, like the other months.
	''' </summary>
	Private Sub FebLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles FebLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = FebLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(FebLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(FebLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' A release on a February label either cancels as a click or ends the band.
	''' </summary>
	Private Sub FebLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles FebLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = FebLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(FebLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(FebLbl(Index).Top)
		
		' Compares against the origin stored by the last MouseDown, whichever month's label it
		' came from.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping data on a March label runs no code.
	''' </summary>
	Private Sub MarLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MarLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering a March label changes nothing.
	''' </summary>
	Private Sub MarLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MarLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Apart from using MarLbl for the index and offset, this matches every other month, so a
	''' change to the gesture has to be repeated in each month's handlers to keep them alike.
	''' </summary>
	Private Sub MarLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MarLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		' The Handles clause limits these events to MarLbl elements, which is what GetIndex needs
		' to find a position.
		Dim Index As Short = MarLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MarLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MarLbl(Index).Top)
		' The stored origin is in container twips, not label pixels, so MouseUp must convert its
		' point the same way before comparing.
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for March labels.
	''' </summary>
	Private Sub MarLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarLbl.MouseHover
		Dim Index As Short = MarLbl.GetIndex(sender)
		MarLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		MarLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Border restore for March labels; the hand cursor set on hover stays on the label.
	''' </summary>
	Private Sub MarLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarLbl.MouseLeave
		Dim Index As Short = MarLbl.GetIndex(sender)
		MarLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' March move handler, forwarding the converted point to continueRubberBand.
	''' </summary>
	Private Sub MarLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MarLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = MarLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MarLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MarLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub MarLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MarLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = MarLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MarLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MarLbl(Index).Top)
		
		' And evaluates both comparisons and both must match, so a one-pixel vertical move alone
		' still ends the band.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping on an April label runs no code.
	''' </summary>
	Private Sub AprLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AprLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering an April label changes nothing.
	''' </summary>
	Private Sub AprLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AprLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Start of the gesture on an April label, recording the same origin fields as the other
	''' months.
	''' </summary>
	Private Sub AprLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AprLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = AprLbl.GetIndex(eventSender)
		' Left and Top are read from the array element that raised the event, so labels at
		' different positions give different container points for the same local X and Y.
		x = x + VB6.PixelsToTwipsX(AprLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AprLbl(Index).Top)
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for April labels.
	''' </summary>
	Private Sub AprLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AprLbl.MouseHover
		Dim Index As Short = AprLbl.GetIndex(sender)
		AprLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		AprLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Restores the raised border on an April label.
	''' </summary>
	Private Sub AprLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AprLbl.MouseLeave
		Dim Index As Short = AprLbl.GetIndex(sender)
		AprLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' April move handler; the coordinates passed on are relative to the container, not to the
	''' April label.
	''' </summary>
	Private Sub AprLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AprLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = AprLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(AprLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AprLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub AprLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AprLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		' The release is offset by the same label that received the press, because capture keeps
		' the events on that label.
		Dim Index As Short = AprLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(AprLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AprLbl(Index).Top)
		
		' Same click test as the other months: an unmoved release only clears isDrag.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping on a May label runs no code.
	''' </summary>
	Private Sub MayLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MayLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering a May label changes nothing.
	''' </summary>
	Private Sub MayLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MayLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Start of the gesture on a May label.
	''' </summary>
	Private Sub MayLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MayLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = MayLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MayLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MayLbl(Index).Top)
		clickX = x
		clickY = y
		
		' Begins the band from the May label's converted press point.
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for May labels.
	''' </summary>
	Private Sub MayLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MayLbl.MouseHover
		Dim Index As Short = MayLbl.GetIndex(sender)
		MayLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		MayLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Restores the raised border on a May label.
	''' </summary>
	Private Sub MayLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MayLbl.MouseLeave
		Dim Index As Short = MayLbl.GetIndex(sender)
		MayLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' May move handler.
	''' </summary>
	Private Sub MayLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MayLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = MayLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MayLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MayLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub MayLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MayLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = MayLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(MayLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(MayLbl(Index).Top)
		
		' A click on a May label leaves the band routines untouched apart from the earlier start
		' call.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping on a June label runs no code.
	''' </summary>
	Private Sub JunLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JunLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering a June label changes nothing.
	''' </summary>
	Private Sub JunLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JunLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Start of the gesture on a June label.
	''' </summary>
	Private Sub JunLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JunLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JunLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JunLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JunLbl(Index).Top)
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for June labels.
	''' </summary>
	Private Sub JunLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JunLbl.MouseHover
		Dim Index As Short = JunLbl.GetIndex(sender)
		JunLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		JunLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Restores the raised border on a June label.
	''' </summary>
	Private Sub JunLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JunLbl.MouseLeave
		Dim Index As Short = JunLbl.GetIndex(sender)
		JunLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' June move handler.
	''' </summary>
	Private Sub JunLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JunLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JunLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JunLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JunLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub JunLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JunLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JunLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JunLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JunLbl(Index).Top)
		
		' Click test for June; both coordinates must equal the stored origin.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping on a July label runs no code.
	''' </summary>
	Private Sub JulLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JulLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering a July label changes nothing.
	''' </summary>
	Private Sub JulLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JulLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Start of the gesture on a July label.
	''' </summary>
	Private Sub JulLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JulLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JulLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JulLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JulLbl(Index).Top)
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for July labels.
	''' </summary>
	Private Sub JulLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JulLbl.MouseHover
		Dim Index As Short = JulLbl.GetIndex(sender)
		JulLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		JulLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Restores the raised border on a July label.
	''' </summary>
	Private Sub JulLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JulLbl.MouseLeave
		Dim Index As Short = JulLbl.GetIndex(sender)
		JulLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' July move handler.
	''' </summary>
	Private Sub JulLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JulLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JulLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JulLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JulLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub JulLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles JulLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = JulLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(JulLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(JulLbl(Index).Top)
		
		' Click test for July.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping on an August label runs no code.
	''' </summary>
	Private Sub AugLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AugLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering an August label changes nothing.
	''' </summary>
	Private Sub AugLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AugLbl.DragEnter
		
	End Sub
	
	''' <summary>
	''' Start of the gesture on an August label.
	''' </summary>
	Private Sub AugLbl_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AugLbl.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = AugLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(AugLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AugLbl(Index).Top)
		clickX = x
		clickY = y
		
		Call startRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Hover highlight for August labels.
	''' </summary>
	Private Sub AugLbl_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AugLbl.MouseHover
		Dim Index As Short = AugLbl.GetIndex(sender)
		AugLbl(Index).Cursor = System.Windows.Forms.Cursors.Hand
		AugLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
	End Sub
	
	''' <summary>
	''' Restores the raised border on an August label.
	''' </summary>
	Private Sub AugLbl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AugLbl.MouseLeave
		Dim Index As Short = AugLbl.GetIndex(sender)
		AugLbl(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
	
	''' <summary>
	''' August move handler.
	''' </summary>
	Private Sub AugLbl_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AugLbl.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = AugLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(AugLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AugLbl(Index).Top)
		
		Call continueRubberBand(x, y)
	End Sub
	
	Private Sub AugLbl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AugLbl.MouseUp
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim x As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim Index As Short = AugLbl.GetIndex(eventSender)
		x = x + VB6.PixelsToTwipsX(AugLbl(Index).Left)
		y = y + VB6.PixelsToTwipsY(AugLbl(Index).Top)
		
		' Click test for August, against the origin from the latest press.
		If x = clickX And y = clickY Then
			isDrag = False
			Exit Sub
		End If
		
		' Closes the band at the August release point.
		EndRubberBand(x, y)
	End Sub
	
	''' <summary>
	''' Dropping data on a September label runs no code.
	''' </summary>
	Private Sub SepLbl_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SepLbl.DragDrop
		
	End Sub
	
	''' <summary>
	''' A drag entering a September label likewise sets no effect and changes nothing.
	''' </summary>
	Private Sub SepLbl_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SepLbl.DragEnter
		
	End Sub
End Class
