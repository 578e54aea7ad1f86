Partial Class mainWindow
	Inherits System.Windows.Forms.Form
	Public WithEvents MayLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents MinOff1 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff2 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff3 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff4 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff5 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff6 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff7 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOff8 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn1 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn2 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn3 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn4 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn5 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn6 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn7 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents MinOn8 As Microsoft.VisualBasic.Compatibility.VB6.MaskedTextBoxArray
	Public WithEvents ModeOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents NovLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents OctLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents PatternCover As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents PatternLabelTxt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents SepLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TimeLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lbl1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lbl2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lbl3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents pattern As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents selectLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
