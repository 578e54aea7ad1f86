Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents _HourOff3_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff3_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn4_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn4_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff4_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff4_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn5_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn5_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff5_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff5_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn6_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn6_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff6_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff6_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn7_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn7_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff7_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff7_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn8_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn8_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff8_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff8_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn2_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn2_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff2_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff2_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn3_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn3_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff3_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff3_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn4_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn4_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff4_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff4_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn5_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn5_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff5_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff5_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn6_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn6_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff6_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff6_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn7_4 As System.Windows.Forms.MaskedTextBox
#End Region 
End Class
