Option Strict Off
Option Explicit On
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
#Region "Timers"

    ''' <summary>
    ''' Each timer slot uses four boxes, in the order on hour, on minute, off hour, off minute. The
    ''' digit after On or Off is the slot, and the suffix after the underscore separates the _0 set
    ''' from the _1 set.
    ''' </summary>
    Public WithEvents _HourOff3_0 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Completes slot 3 of the _0 set, whose off hour is the field just above; an on time of 6:30
    ''' in slot 4 would be split as 6 in _HourOn4_0 and 30 in _MinOn4_0.
    ''' </summary>
    Public WithEvents _MinOff3_0 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Slot 4 begins here; every field in this region is declared WithEvents, so a handler bound
    ''' with a Handles clause follows whatever control instance is assigned to the field, and the
    ''' field stays Nothing until one is.
    ''' </summary>
    Public WithEvents _HourOn4_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn4_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff4_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff4_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn5_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn5_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff5_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff5_0 As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' Slots 6 and 7 keep the same hour-then-minute, on-then-off order as the slots above.
    ''' </summary>
    Public WithEvents _HourOn6_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn6_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff6_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff6_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn7_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn7_0 As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' Off half of slot 7, then all four boxes of slot 8, the highest _0 slot declared here.
    ''' </summary>
    Public WithEvents _HourOff7_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff7_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn8_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn8_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff8_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff8_0 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' The _1 set starts here, with the same field layout as _0. Slots 2 to 6 of it are declared
    ''' here.
    ''' </summary>
    Public WithEvents _HourOn2_1 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Paired with _HourOn2_1 above; the hour and minute of one time always share the same slot
    ''' digit and suffix.
    ''' </summary>
    Public WithEvents _MinOn2_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff2_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff2_1 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Slot 3 of the _1 set matches _HourOn3_0 through _MinOff3_0 by name, so a box in one set maps
    ''' to its partner by changing only the suffix.
    ''' </summary>
    Public WithEvents _HourOn3_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn3_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff3_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff3_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn4_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn4_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff4_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff4_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn5_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn5_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff5_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff5_1 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Slot 6 of the _1 set; its boxes here end at the off hour.
    ''' </summary>
    Public WithEvents _HourOn6_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn6_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff6_1 As System.Windows.Forms.MaskedTextBox

#End Region

End Class
