' Declares, for the mainWindow form, a run of MaskedTextBox fields named in groups of four per
' number pair: an On hour and minute, then an Off hour and minute. The fields hold no controls
' until something assigns them, so any read before that gets Nothing. WithEvents lets methods with
' Handles clauses on these fields receive their events. Option Strict Off lets code in this class
' use late binding and implicit narrowing conversions without casts.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	Public WithEvents _MinOff6_1 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' Because the field is WithEvents, assigning a new control to it detaches Handles-bound
	''' handlers from the old control and attaches them to the new one.
	''' </summary>
	Public WithEvents _HourOn7_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn7_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff7_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff7_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn8_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn8_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff8_1 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff8_1 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' The second suffix moves from 1 to 2 here, and the first number restarts at 2 and climbs to 8
	''' again, four fields per number.
	''' </summary>
	Public WithEvents _HourOn2_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn2_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff2_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff2_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn3_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn3_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff3_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff3_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn4_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn4_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff4_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff4_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn5_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn5_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff5_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff5_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn6_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn6_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff6_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff6_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn7_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn7_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff7_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff7_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn8_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn8_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff8_2 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff8_2 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' Suffix 3 begins, again at first number 2; under this suffix the list stops after the On hour
	''' and minute of 3_3.
	''' </summary>
	Public WithEvents _HourOn2_3 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn2_3 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff2_3 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff2_3 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOn3_3 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn3_3 As System.Windows.Forms.MaskedTextBox
End Class
