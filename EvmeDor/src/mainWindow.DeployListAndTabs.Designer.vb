Option Strict Off
Option Explicit On

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents _ItemLbl_2 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_2 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_2 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_3 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_3 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_3 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_4 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_4 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_4 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_5 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_5 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_5 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_6 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_6 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_6 As System.Windows.Forms.Label
    Public WithEvents _lbl1_7 As System.Windows.Forms.Label
    Public WithEvents _lbl2_7 As System.Windows.Forms.Label
    Public WithEvents _lbl3_7 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_7 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_7 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_7 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_8 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_9 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_10 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_11 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_12 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_13 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_14 As System.Windows.Forms.Label
    Public WithEvents _ItemLbl_15 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_8 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_8 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_9 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_10 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_11 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_12 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_13 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_14 As System.Windows.Forms.Label
    Public WithEvents _FileLbl_15 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_9 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_10 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_11 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_12 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_13 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_14 As System.Windows.Forms.Label
    Public WithEvents _TimeLbl_15 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents progress As System.Windows.Forms.ProgressBar
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents pbInner As System.Windows.Forms.Panel
    Public WithEvents pbOuter As System.Windows.Forms.Panel
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents MSComm1 As AxMSCommLib.AxMSComm
    Public WithEvents AprLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents AugLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents DecLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Description As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
