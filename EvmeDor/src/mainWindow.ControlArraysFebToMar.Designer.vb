Partial Class mainWindow
    Inherits System.Windows.Forms.Form

    Public WithEvents FebLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents FileLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents HourOff1 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff2 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff3 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff4 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff5 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff6 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff7 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOff8 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn1 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn2 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn3 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn4 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn5 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn6 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn7 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents HourOn8 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
    Public WithEvents ItemLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents JanLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents JulLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents JunLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Legend As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MarLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

End Class
