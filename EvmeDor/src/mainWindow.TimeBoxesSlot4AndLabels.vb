Option Strict Off
Option Explicit On

Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' This region belongs to the Windows Forms designer, which rewrites it when the form is
	''' edited, so hand changes here can be lost. Declaring the fields WithEvents means a Handles
	''' clause that names one is attached whenever the field is assigned. Putting a new control in
	''' the field moves those handlers off the old control and onto the new one. Renaming a field
	''' breaks every Handles clause and reference that uses the old name.
	''' </summary>
	Public WithEvents _MinOn7_4 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' Each MaskedTextBox field holds Nothing until a control is assigned to it, so code that reads
	''' one must run after that assignment or it will throw a NullReferenceException.
	''' </summary>
	Public WithEvents _HourOff7_4 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff7_4 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' What a MaskedTextBox returns as Text depends on its TextMaskFormat setting, which can
	''' include literal and prompt characters, so code that parses these values should check
	''' MaskCompleted or set TextMaskFormat rather than expect a bare number.
	''' </summary>
	Public WithEvents _HourOn8_4 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOn8_4 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _HourOff8_4 As System.Windows.Forms.MaskedTextBox
	Public WithEvents _MinOff8_4 As System.Windows.Forms.MaskedTextBox
	''' <summary>
	''' These labels are Public, so code outside the form can change their text or visibility.
	''' </summary>
	Public WithEvents Label2 As System.Windows.Forms.Label
	''' <summary>
	''' The Label1 fields are declared from _Label1_7 down to _Label1_0, but field order in the
	''' class does not affect where the labels appear or their tab or drawing order. Those come from
	''' each control's own properties and the order in which it is added to a container.
	''' </summary>
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	''' <summary>
	''' _Label6_0 through _Label6_61 are sixty-two separate fields, not an array, so code cannot
	''' loop over them by index. Each one must be named in full, and a new label needs its own field
	''' declared here.
	''' </summary>
	Public WithEvents _Label6_0 As System.Windows.Forms.Label
	Public WithEvents _Label6_1 As System.Windows.Forms.Label
	Public WithEvents _Label6_2 As System.Windows.Forms.Label
	Public WithEvents _Label6_3 As System.Windows.Forms.Label
	Public WithEvents _Label6_4 As System.Windows.Forms.Label
	Public WithEvents _Label6_5 As System.Windows.Forms.Label
	Public WithEvents _Label6_6 As System.Windows.Forms.Label
	Public WithEvents _Label6_7 As System.Windows.Forms.Label
	Public WithEvents _Label6_8 As System.Windows.Forms.Label
	Public WithEvents _Label6_9 As System.Windows.Forms.Label
	Public WithEvents _Label6_10 As System.Windows.Forms.Label
	''' <summary>
	''' Outside code can assign a different Label to one of these fields, but that only changes the
	''' field. The old label stays on the form until it is removed from its container, and the new
	''' one is shown only after it is added to one.
	''' </summary>
	Public WithEvents _Label6_11 As System.Windows.Forms.Label
	Public WithEvents _Label6_12 As System.Windows.Forms.Label
	Public WithEvents _Label6_13 As System.Windows.Forms.Label
	Public WithEvents _Label6_14 As System.Windows.Forms.Label
	Public WithEvents _Label6_15 As System.Windows.Forms.Label
	Public WithEvents _Label6_16 As System.Windows.Forms.Label
	Public WithEvents _Label6_17 As System.Windows.Forms.Label
	Public WithEvents _Label6_18 As System.Windows.Forms.Label
	Public WithEvents _Label6_19 As System.Windows.Forms.Label
	Public WithEvents _Label6_20 As System.Windows.Forms.Label
	Public WithEvents _Label6_21 As System.Windows.Forms.Label
	Public WithEvents _Label6_22 As System.Windows.Forms.Label
	Public WithEvents _Label6_23 As System.Windows.Forms.Label
	Public WithEvents _Label6_24 As System.Windows.Forms.Label
	Public WithEvents _Label6_25 As System.Windows.Forms.Label
	Public WithEvents _Label6_26 As System.Windows.Forms.Label
	Public WithEvents _Label6_27 As System.Windows.Forms.Label
	Public WithEvents _Label6_28 As System.Windows.Forms.Label
	Public WithEvents _Label6_29 As System.Windows.Forms.Label
	Public WithEvents _Label6_30 As System.Windows.Forms.Label
	Public WithEvents _Label6_31 As System.Windows.Forms.Label
	Public WithEvents _Label6_32 As System.Windows.Forms.Label
	Public WithEvents _Label6_33 As System.Windows.Forms.Label
	Public WithEvents _Label6_34 As System.Windows.Forms.Label
	Public WithEvents _Label6_35 As System.Windows.Forms.Label
	Public WithEvents _Label6_36 As System.Windows.Forms.Label
	Public WithEvents _Label6_37 As System.Windows.Forms.Label
	Public WithEvents _Label6_38 As System.Windows.Forms.Label
	Public WithEvents _Label6_39 As System.Windows.Forms.Label
	Public WithEvents _Label6_40 As System.Windows.Forms.Label
	Public WithEvents _Label6_41 As System.Windows.Forms.Label
	Public WithEvents _Label6_42 As System.Windows.Forms.Label
	Public WithEvents _Label6_43 As System.Windows.Forms.Label
	Public WithEvents _Label6_44 As System.Windows.Forms.Label
	Public WithEvents _Label6_45 As System.Windows.Forms.Label
	Public WithEvents _Label6_46 As System.Windows.Forms.Label
	Public WithEvents _Label6_47 As System.Windows.Forms.Label
	Public WithEvents _Label6_48 As System.Windows.Forms.Label
	Public WithEvents _Label6_49 As System.Windows.Forms.Label
	Public WithEvents _Label6_50 As System.Windows.Forms.Label
	Public WithEvents _Label6_51 As System.Windows.Forms.Label
	Public WithEvents _Label6_52 As System.Windows.Forms.Label
	Public WithEvents _Label6_53 As System.Windows.Forms.Label
	Public WithEvents _Label6_54 As System.Windows.Forms.Label
	Public WithEvents _Label6_55 As System.Windows.Forms.Label
	Public WithEvents _Label6_56 As System.Windows.Forms.Label
	Public WithEvents _Label6_57 As System.Windows.Forms.Label
	Public WithEvents _Label6_58 As System.Windows.Forms.Label
	Public WithEvents _Label6_59 As System.Windows.Forms.Label
	Public WithEvents _Label6_60 As System.Windows.Forms.Label
	Public WithEvents _Label6_61 As System.Windows.Forms.Label
#End Region
End Class
