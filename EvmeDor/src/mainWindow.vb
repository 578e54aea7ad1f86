<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Windows Forms designer rewrites this file when the form is saved, so hand edits to these
    ''' declarations can be lost. ToolTip1 is Public, but the class is Friend, so it is reachable
    ''' only inside this assembly.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Each WithEvents field lets any method in this partial class attach to the control's events
    ''' with a Handles clause. Assigning a different control to the field moves those handlers from
    ''' the old control to the new one, and assigning Nothing detaches them. A control swapped in at
    ''' run time therefore keeps its handlers only if it is stored through this field.
    ''' </summary>
    Friend WithEvents ClearSelectionCbt As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, so another form or
    ''' module can read or change this button directly, and renaming one needs a search beyond this
    ''' class. A Button raises Click for a mouse click, for Space or Enter while it has focus, and
    ''' for PerformClick. It raises nothing while Enabled is False.
    ''' </summary>
    Friend WithEvents GotoDeployCBT As System.Windows.Forms.Button
    ''' <summary>
    ''' The trailing number in names such as _selectLabel_0 or _Label3_12 is only part of the
    ''' identifier. The compiler sees no link between these fields, so code that treats them as a
    ''' sequence has to gather them itself.
    ''' </summary>
    Friend WithEvents _selectLabel_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on the screen. Position, stacking order and
    ''' tab order come from each control's properties and from the order in which controls sit in
    ''' their parent's Controls collection. Listing the _Label3_ fields from 36 down to 0 therefore
    ''' carries no meaning, and each number from 0 to 36 has its own field.
    ''' </summary>
    Friend WithEvents _Label3_36 As System.Windows.Forms.Label
    Friend WithEvents _Label3_35 As System.Windows.Forms.Label
    Friend WithEvents _Label3_34 As System.Windows.Forms.Label
    Friend WithEvents _Label3_33 As System.Windows.Forms.Label
    Friend WithEvents _Label3_32 As System.Windows.Forms.Label
    Friend WithEvents _Label3_31 As System.Windows.Forms.Label
    Friend WithEvents _Label3_30 As System.Windows.Forms.Label
    Friend WithEvents _Label3_29 As System.Windows.Forms.Label
    Friend WithEvents _Label3_28 As System.Windows.Forms.Label
    Friend WithEvents _Label3_27 As System.Windows.Forms.Label
    Friend WithEvents _Label3_26 As System.Windows.Forms.Label
    Friend WithEvents _Label3_25 As System.Windows.Forms.Label
    Friend WithEvents _Label3_24 As System.Windows.Forms.Label
    Friend WithEvents _Label3_23 As System.Windows.Forms.Label
    Friend WithEvents _Label3_22 As System.Windows.Forms.Label
    Friend WithEvents _Label3_21 As System.Windows.Forms.Label
    Friend WithEvents _Label3_20 As System.Windows.Forms.Label
    Friend WithEvents _Label3_19 As System.Windows.Forms.Label
    Friend WithEvents _Label3_18 As System.Windows.Forms.Label
    Friend WithEvents _Label3_17 As System.Windows.Forms.Label
    Friend WithEvents _Label3_16 As System.Windows.Forms.Label
    Friend WithEvents _Label3_15 As System.Windows.Forms.Label
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents _Label3_13 As System.Windows.Forms.Label
    Friend WithEvents _Label3_12 As System.Windows.Forms.Label
    Friend WithEvents _Label3_11 As System.Windows.Forms.Label
    Friend WithEvents _Label3_10 As System.Windows.Forms.Label
    Friend WithEvents _Label3_9 As System.Windows.Forms.Label
    Friend WithEvents _Label3_8 As System.Windows.Forms.Label
    Friend WithEvents _Label3_7 As System.Windows.Forms.Label
    Friend WithEvents _Label3_6 As System.Windows.Forms.Label
    Friend WithEvents _Label3_5 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbers in the _Label_ names run from 12 down to 2 and then 0, skipping 1. A lookup
    ''' keyed on these numbers has nothing to return for 1.
    ''' </summary>
    Friend WithEvents _Label_12 As System.Windows.Forms.Label
    Friend WithEvents _Label_11 As System.Windows.Forms.Label
    Friend WithEvents _Label_10 As System.Windows.Forms.Label
    Friend WithEvents _Label_9 As System.Windows.Forms.Label
    Friend WithEvents _Label_8 As System.Windows.Forms.Label
    Friend WithEvents _Label_7 As System.Windows.Forms.Label
    Friend WithEvents _Label_6 As System.Windows.Forms.Label
    Friend WithEvents _Label_5 As System.Windows.Forms.Label
    Friend WithEvents _Label_4 As System.Windows.Forms.Label
    Friend WithEvents _Label_3 As System.Windows.Forms.Label
    Friend WithEvents _Label_2 As System.Windows.Forms.Label
    Friend WithEvents _Label_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' While UseMnemonic is True, which is its default, a Label treats an ampersand in its Text as
    ''' a mnemonic prefix, so "A&amp;B" shows as AB with the B underlined. Text that may contain an
    ''' ampersand has to double it, or UseMnemonic has to be False, for it to show as typed.
    ''' </summary>
    Friend WithEvents _FebLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _MarLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _AprLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _MayLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _JunLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _JulLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _AugLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _SepLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _OctLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _NovLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _DecLbl_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoSize False a Label keeps its set width and cuts off any text that does not fit.
    ''' With AutoSize True it grows to fit and can spread over neighbouring controls. Longer text
    ''' assigned at run time shows one effect or the other, depending on that setting.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container whose children take their Location from its corner, so moving the
    ''' group moves its contents. While the group is disabled or hidden, each child's Enabled or
    ''' Visible reads False. Each child returns to its own setting when the group is turned back on.
    ''' </summary>
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents DeployBackCbt As System.Windows.Forms.Button
    Friend WithEvents Command3 As System.Windows.Forms.Button
    ''' <summary>
    ''' ItemLbl, TimeLbl and FileLbl each hold entries indexed 0 to 15 through their arrays.
    ''' </summary>
    Friend WithEvents _ItemLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _TimeLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _FileLbl_0 As System.Windows.Forms.Label
    Friend WithEvents _ItemLbl_1 As System.Windows.Forms.Label
    Friend WithEvents _TimeLbl_1 As System.Windows.Forms.Label
    Friend WithEvents _FileLbl_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is declared without WithEvents, so no Handles clause can reach it and its events need
    ''' AddHandler. FileName keeps the last chosen path from one call to the next. dlgSave follows
    ''' the same rules.
    ''' </summary>
    Public dlgOpen As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' OverwritePrompt is True by default, so picking an existing file asks the user before that
    ''' file is replaced. ShowDialog returns DialogResult.OK only when the user confirms. Any other
    ''' result means no new file was chosen.
    ''' </summary>
    Public dlgSave As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' _JanLbl_0 is declared apart from _FebLbl_0 through _DecLbl_0. As with every field here, its
    ''' place in the list does not change where it appears or how code reaches it.
    ''' </summary>
    Friend WithEvents _JanLbl_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. Where these
    ''' pictures are swapped often, the old Image keeps its memory until the code that created it
    ''' disposes it. It must not be disposed while another control still shows the same object.
    ''' </summary>
    Friend WithEvents PicError1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError8 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError7 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError6 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicError2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page until the handler leaves e.HasMorePages
    ''' False. Print preview runs the same events, so any page counter or row position kept in
    ''' fields must be reset in BeginPrint. Without that reset, printing after a preview starts
    ''' where the preview stopped. Leaving HasMorePages True with nothing left to draw produces
    ''' pages without end.
    ''' </summary>
    Friend WithEvents PDSwitchPattern1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The preview shows whichever PrintDocument is in its Document property when ShowDialog is
    ''' called, so that property must be set to the wanted document first.
    ''' </summary>
    Friend WithEvents PDPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes. Text assigned from code can be longer
    ''' than that limit.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged is raised whenever Text changes, including when code assigns it. A handler
    ''' written for typing therefore also runs while code fills the box.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckedChanged is raised when Checked is set from code as well as by a click, and only when
    ''' the value actually changes. With ThreeState True the Indeterminate state also reads Checked
    ''' True. Code that must tell all three states apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' SizeMode decides how the picture fits. Normal draws the image unscaled from the top-left
    ''' corner and clips the rest. StretchImage fills the box and can distort the image, and Zoom
    ''' scales it while keeping its proportions.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents GroupBDeploy As System.Windows.Forms.GroupBox
    Friend WithEvents GroupFilter As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSearchAll As System.Windows.Forms.Button
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TxtSearchAll As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control placed partly outside a Panel's client area is clipped. With AutoScroll True the
    ''' panel shows scroll bars instead. Child locations are measured from the panel's corner, not
    ''' the form's.
    ''' </summary>
    Friend WithEvents Panelsentto As System.Windows.Forms.Panel
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents lblloc As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' When one check box's handler sets other check boxes and their handlers set it back, each
    ''' assignment raises CheckedChanged again, so the handlers keep calling one another. A Boolean
    ''' field that is tested at the start of the handler and set around those assignments stops the
    ''' loop.
    ''' </summary>
    Friend WithEvents ChkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents Chkext As System.Windows.Forms.CheckBox
    Friend WithEvents lblinterr As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no item is chosen, and also after
    ''' Items.Clear. SelectedIndexChanged fires for a selection made from code as well as by the
    ''' user. With DropDownStyle set to DropDown, Text can hold typed text that matches no item.
    ''' </summary>
    Friend WithEvents CboTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnTimer As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents lblon As System.Windows.Forms.Label
    Friend WithEvents Grouptimer As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly but blocks the window while it runs. Ticks never overlap, and ticks missed while a
    ''' handler runs longer than Interval are not replayed. Interval is in milliseconds and must be
    ''' at least 1, or ArgumentOutOfRangeException is raised. Calling Stop inside Tick prevents
    ''' further ticks.
    ''' </summary>
    Friend WithEvents TimerCount As System.Windows.Forms.Timer
    ''' <summary>
    ''' A LinkLabel reports a click on its link through LinkClicked, and that event's argument says
    ''' which link was hit. LinkVisited only changes the link's colour and is not set on its own
    ''' when the link is clicked.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' While a panel is hidden, the Visible property of each control inside it reads False even if
    ''' that child's own setting is True. The child returns to its own setting when the panel is
    ''' shown again. Code that tests a child's Visible to decide something has to allow for this.
    ''' </summary>
    Friend WithEvents Plegend1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each name from lbl00 to lbl79 has its own field. They are declared in mixed order, with
    ''' lbl56, lbl51 and lbl61 near the end, for example, and that order has no effect.
    ''' </summary>
    Friend WithEvents lbl09 As System.Windows.Forms.Label
    Friend WithEvents lbl06 As System.Windows.Forms.Label
    Friend WithEvents lbl07 As System.Windows.Forms.Label
    Friend WithEvents lbl08 As System.Windows.Forms.Label
    Friend WithEvents lbl05 As System.Windows.Forms.Label
    Friend WithEvents lbl04 As System.Windows.Forms.Label
    Friend WithEvents lbl03 As System.Windows.Forms.Label
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents lbl00 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Plegend2 As System.Windows.Forms.Panel
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents Plegend3 As System.Windows.Forms.Panel
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents lbl29 As System.Windows.Forms.Label
    Friend WithEvents lbl26 As System.Windows.Forms.Label
    Friend WithEvents lbl27 As System.Windows.Forms.Label
    Friend WithEvents lbl28 As System.Windows.Forms.Label
    Friend WithEvents lbl25 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents Plegend4 As System.Windows.Forms.Panel
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents lbl39 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl38 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents Plegend5 As System.Windows.Forms.Panel
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents Plegend7 As System.Windows.Forms.Panel
    Friend WithEvents lbl62 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents lbl69 As System.Windows.Forms.Label
    Friend WithEvents lbl66 As System.Windows.Forms.Label
    Friend WithEvents lbl67 As System.Windows.Forms.Label
    Friend WithEvents lbl68 As System.Windows.Forms.Label
    Friend WithEvents lbl65 As System.Windows.Forms.Label
    Friend WithEvents lbl64 As System.Windows.Forms.Label
    Friend WithEvents lbl63 As System.Windows.Forms.Label
    Friend WithEvents lbl60 As System.Windows.Forms.Label
    Friend WithEvents Plegend6 As System.Windows.Forms.Panel
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents lbl59 As System.Windows.Forms.Label
    Friend WithEvents lbl57 As System.Windows.Forms.Label
    Friend WithEvents lbl58 As System.Windows.Forms.Label
    Friend WithEvents lbl55 As System.Windows.Forms.Label
    Friend WithEvents lbl54 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents Plegend8 As System.Windows.Forms.Panel
    Friend WithEvents lbl72 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents lbl79 As System.Windows.Forms.Label
    Friend WithEvents lbl76 As System.Windows.Forms.Label
    Friend WithEvents lbl77 As System.Windows.Forms.Label
    Friend WithEvents lbl78 As System.Windows.Forms.Label
    Friend WithEvents lbl75 As System.Windows.Forms.Label
    Friend WithEvents lbl74 As System.Windows.Forms.Label
    Friend WithEvents lbl73 As System.Windows.Forms.Label
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents lbl70 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl61 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents DeployCbt As System.Windows.Forms.Button
    Friend WithEvents Help3 As System.Windows.Forms.Button
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text is always a string. Integer.TryParse returns False for text that is not a whole number
    ''' and sets its output to 0. CInt raises InvalidCastException for the same text, so the
    ''' conversion chosen decides whether bad input becomes an error or a zero.
    ''' </summary>
    Friend WithEvents TimeoutTxt As System.Windows.Forms.TextBox
    Friend WithEvents ScanCBT As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    Friend WithEvents FilenameTxt As System.Windows.Forms.TextBox
    Friend WithEvents FilenameLbl As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' An image opened with Image.FromFile keeps its file locked until that Image is disposed, so
    ''' the file cannot be replaced or deleted while the picture shows it. Copying it into a new
    ''' Bitmap and disposing the loaded one releases the file.
    ''' </summary>
    Friend WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The per-unit buttons, pictures, labels and text boxes numbered 1 to 8 are separate fields,
    ''' not control arrays. Code that walks through them by number has to name each field or map the
    ''' number to it.
    ''' </summary>
    Friend WithEvents btnDwload8 As System.Windows.Forms.Button
    ''' <summary>
    ''' One method can handle Click for several of these buttons by listing them all in its Handles
    ''' clause. Its sender argument then tells which button raised the event and has to be compared
    ''' with the fields to pick the unit.
    ''' </summary>
    Friend WithEvents btnDwload7 As System.Windows.Forms.Button
    Friend WithEvents btnDwload6 As System.Windows.Forms.Button
    Friend WithEvents btnDwload5 As System.Windows.Forms.Button
    Friend WithEvents btnDwload4 As System.Windows.Forms.Button
    Friend WithEvents btnDwload3 As System.Windows.Forms.Button
    Friend WithEvents btnDwload2 As System.Windows.Forms.Button
    Friend WithEvents btnDwload1 As System.Windows.Forms.Button
    ''' <summary>
    ''' btnIntero8 is declared apart from btnIntero1 to btnIntero7. To the compiler these are eight
    ''' unrelated buttons, so each needs its own entry in any Handles clause or lookup.
    ''' </summary>
    Friend WithEvents btnIntero8 As System.Windows.Forms.Button
    Friend WithEvents PanelPic As System.Windows.Forms.Panel
    Friend WithEvents PicE1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicT1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panelstatus As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls may be used only from the thread that created them. Setting a label's Text from a
    ''' worker thread raises InvalidOperationException under the debugger and can fail unpredictably
    ''' outside it. Such calls have to go through Invoke or BeginInvoke, but a Forms Timer handler
    ''' needs neither because it already runs on the UI thread.
    ''' </summary>
    Friend WithEvents lblStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblStatus3 As System.Windows.Forms.Label
    Friend WithEvents lblStatus4 As System.Windows.Forms.Label
    Friend WithEvents lblStatus5 As System.Windows.Forms.Label
    Friend WithEvents lblStatus6 As System.Windows.Forms.Label
    Friend WithEvents lblStatus7 As System.Windows.Forms.Label
    Friend WithEvents lblStatus8 As System.Windows.Forms.Label
    Friend WithEvents lblStatus1 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' With AutoEllipsis True, a label that cannot fit its text ends the visible part with an
    ''' ellipsis and shows the full text in a tooltip on hover. With AutoEllipsis False the extra
    ''' text is simply cut off.
    ''' </summary>
    Friend WithEvents lblfn8 As System.Windows.Forms.Label
    Friend WithEvents lblfn7 As System.Windows.Forms.Label
    Friend WithEvents lblfn6 As System.Windows.Forms.Label
    Friend WithEvents lblfn5 As System.Windows.Forms.Label
    Friend WithEvents lblfn3 As System.Windows.Forms.Label
    Friend WithEvents lblfn4 As System.Windows.Forms.Label
    Friend WithEvents lblfn2 As System.Windows.Forms.Label
    Friend WithEvents lblfn1 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents SPic8 As System.Windows.Forms.PictureBox
    Friend WithEvents SPic7 As System.Windows.Forms.PictureBox
    Friend WithEvents SPic6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' What a phone mask's Text holds depends on TextMaskFormat. With literals included it carries
    ''' the mask's separators, which must be removed before the digits are used or two numbers are
    ''' compared.
    ''' </summary>
    Friend WithEvents mskTel8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' MaskCompleted is True once every required position in the mask holds a valid character.
    ''' MaskFull is True only when all positions are filled, optional ones included. An entry that
    ''' leaves optional positions empty passes the first test but not the second.
    ''' </summary>
    Friend WithEvents mskTel7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskTel3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskTel2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox cannot take focus, so it receives no key events and Tab passes over it.
    ''' Anything started from one of these pictures can be reached only by mouse unless another
    ''' control offers the same action.
    ''' </summary>
    Friend WithEvents SPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblexp8 As System.Windows.Forms.Label
    Friend WithEvents lblexp7 As System.Windows.Forms.Label
    Friend WithEvents lblexp6 As System.Windows.Forms.Label
    Friend WithEvents lblexp5 As System.Windows.Forms.Label
    Friend WithEvents lblexp4 As System.Windows.Forms.Label
    Friend WithEvents lblexp3 As System.Windows.Forms.Label
    Friend WithEvents lblexp2 As System.Windows.Forms.Label
    Friend WithEvents lblexp1 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblup8 As System.Windows.Forms.Label
    Friend WithEvents lblup7 As System.Windows.Forms.Label
    Friend WithEvents lblup6 As System.Windows.Forms.Label
    Friend WithEvents lblup5 As System.Windows.Forms.Label
    Friend WithEvents lblup4 As System.Windows.Forms.Label
    Friend WithEvents lblup3 As System.Windows.Forms.Label
    Friend WithEvents lblup2 As System.Windows.Forms.Label
    Friend WithEvents lblup1 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblser8 As System.Windows.Forms.Label
    Friend WithEvents lblser1 As System.Windows.Forms.Label
    Friend WithEvents lblser7 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents lblser6 As System.Windows.Forms.Label
    Friend WithEvents lblser2 As System.Windows.Forms.Label
    Friend WithEvents lblser5 As System.Windows.Forms.Label
    Friend WithEvents lblser3 As System.Windows.Forms.Label
    Friend WithEvents lblser4 As System.Windows.Forms.Label
    Friend WithEvents btnIntero7 As System.Windows.Forms.Button
    Friend WithEvents btnIntero6 As System.Windows.Forms.Button
    Friend WithEvents btnIntero5 As System.Windows.Forms.Button
    Friend WithEvents btnIntero4 As System.Windows.Forms.Button
    Friend WithEvents btnIntero3 As System.Windows.Forms.Button
    Friend WithEvents btnIntero2 As System.Windows.Forms.Button
    Friend WithEvents btnIntero1 As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btnDmenu As System.Windows.Forms.Button
    ''' <summary>
    ''' Two Forms timers on the same thread never run their Tick handlers at the same time. The
    ''' order in which their ticks arrive is not fixed, though, so state that one handler sets for
    ''' the other may or may not be there yet.
    ''' </summary>
    Friend WithEvents timeexit As System.Windows.Forms.Timer
    Friend WithEvents btnpower As System.Windows.Forms.Button
    Friend WithEvents SPic8v As System.Windows.Forms.PictureBox
    Friend WithEvents SPic7v As System.Windows.Forms.PictureBox
    Friend WithEvents SPic6v As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The fields mskTel2v to mskTel8v, and mskTel1v below, are separate controls from mskTel2 to
    ''' mskTel8. Writing to one never updates the other of the pair, so keeping both equal takes an
    ''' explicit copy.
    ''' </summary>
    Friend WithEvents mskTel8v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic5v As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel7v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic4v As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel6v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic3v As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel5v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPic2v As System.Windows.Forms.PictureBox
    Friend WithEvents mskTel4v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskTel3v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskTel2v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents SPic1v As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblgps8 As System.Windows.Forms.Label
    Friend WithEvents lblgps7 As System.Windows.Forms.Label
    Friend WithEvents lblgps6 As System.Windows.Forms.Label
    Friend WithEvents lblgps5 As System.Windows.Forms.Label
    Friend WithEvents lblgps4 As System.Windows.Forms.Label
    Friend WithEvents lblgps3 As System.Windows.Forms.Label
    Friend WithEvents lblgps2 As System.Windows.Forms.Label
    Friend WithEvents lblgps1 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same TextMaskFormat rule applies to mskCTelno, MskExt and MskComm.
    ''' </summary>
    Friend WithEvents mskCTelno As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' For the number 1 this run uses the names mskTel1a and mskTel1v rather than a plain mskTel1.
    ''' Code that maps the numbers 1 to 8 onto these fields has to name those two for 1.
    ''' </summary>
    Friend WithEvents mskTel1a As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskTel1v As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnPrintloc As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a separate PrintDocument, so its page state is kept apart from the other two, and
    ''' its handlers must do their own reset.
    ''' </summary>
    Friend WithEvents Printlocdoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnMainloc As System.Windows.Forms.Button
    Friend WithEvents MskComm As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ChkComm As System.Windows.Forms.CheckBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    ''' <summary>
    ''' The txtid fields are declared in the order 1, 2, 8, 7, 6, 5, 4, 3, and that order has no
    ''' effect. ReadOnly on a TextBox stops typing but still lets code assign Text.
    ''' </summary>
    Friend WithEvents txtid1 As System.Windows.Forms.TextBox
    Friend WithEvents txtid2 As System.Windows.Forms.TextBox
    Friend WithEvents txtid8 As System.Windows.Forms.TextBox
    Friend WithEvents txtid7 As System.Windows.Forms.TextBox
    Friend WithEvents txtid6 As System.Windows.Forms.TextBox
    Friend WithEvents txtid5 As System.Windows.Forms.TextBox
    Friend WithEvents txtid4 As System.Windows.Forms.TextBox
    Friend WithEvents txtid3 As System.Windows.Forms.TextBox
    Friend WithEvents SPic8i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic7i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic6i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic5i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic4i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic3i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic2i As System.Windows.Forms.PictureBox
    Friend WithEvents SPic1i As System.Windows.Forms.PictureBox
    Friend WithEvents BtnSP As System.Windows.Forms.Button
    Friend WithEvents BtnMainSim As System.Windows.Forms.Button
    Friend WithEvents btnMainCal As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' While any event handler runs, the window does not repaint. Text given to a label partway
    ''' through a long operation is drawn only after the handler returns, unless Refresh is called
    ''' on the label or its form.
    ''' </summary>
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents pInventory As System.Windows.Forms.Panel

    ''' <summary>
    ''' Declared with Declare Auto against gdi32.dll. BitBlt takes no string arguments, so the Auto
    ''' character set changes nothing here. Both device contexts are raw handles. A handle taken
    ''' from Graphics.GetHdc must be given back with ReleaseHdc before that Graphics, or the Bitmap
    ''' behind it, is used again, or GDI+ throws. Offsets and sizes are in device pixels, and a
    ''' False return means nothing was copied.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As System.IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As System.IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' This is the raster operation passed as dwRop. It copies the source pixels straight onto the
    ''' destination without combining them with what is already there, and it only does so while the
    ''' value equals the Windows SRCCOPY code.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    ''' <summary>
    ''' wid and hei are Short too, so the same 32767 limit and the same OverflowException apply to
    ''' sizes stored here.
    ''' </summary>
    Private wid As Short
    Private hei As Short
    ''' <summary>
    ''' An Integer field starts at 0 when the form is created and keeps its value between calls. A
    ''' count meant to cover a single operation has to be set back to 0 at the start of each one.
    ''' </summary>
    Private countcolmn As Integer

    ''' <summary>
    ''' A String field starts as Nothing. Len(currentFile) returns 0 for it, but member calls such
    ''' as .Length or .Trim() raise NullReferenceException until a value is assigned.
    ''' </summary>
    Private currentFile As String

    ''' <summary>
    ''' ChosenCommPort is Short while miComPort and ModemPort are Integer. A value moved between
    ''' them is converted, and only the Short one is limited to 32767.
    ''' </summary>
    Private ChosenCommPort As Short

    ''' <summary>
    ''' Short holds -32768 to 32767. Converting a larger Integer, such as a pixel coordinate, into a
    ''' Short raises OverflowException, because Visual Basic checks integer overflow unless that
    ''' check is switched off for the project.
    ''' </summary>
    Private clickX As Short
    Private clickY As Short
    ''' <summary>
    ''' Currentdate is held as text. Comparing two such strings orders them character by character,
    ''' which matches date order only when every value has the same fixed, year-first layout. Parse
    ''' it to a Date before comparing or doing arithmetic otherwise.
    ''' </summary>
    Private Currentdate As String
    Private telno1 As String

    Private miComPort As Integer

    ''' <summary>
    ''' Dim at class level declares a Private field, so dr and the Dim fields after it are private
    ''' like the others. An OleDbDataReader starts before the first row, so Read must return True
    ''' before any column is read, and Read returns False after the last row. While the reader is
    ''' open, its connection can do nothing but close, and holding it in a field keeps it open until
    ''' Close is called.
    ''' </summary>
    Dim dr As System.Data.OleDb.OleDbDataReader

    Dim icountr As Integer
    Dim strg As String

    ''' <summary>
    ''' A CurrencyManager tracks the current row of one bound list. Position is -1 while that list
    ''' is empty. Setting Position past either end is held to the first or last row rather than
    ''' raising an error.
    ''' </summary>
    Dim Telvalidmanager As System.Windows.Forms.CurrencyManager
    Dim serialNumber As String
    ''' <summary>
    ''' endofdate and Maxyr are also text, so the same rule holds: parse them before doing date or
    ''' number arithmetic.
    ''' </summary>
    Dim endofdate As String
    Dim searchall As Boolean

    Private isdatasaved As Boolean

    Private Printfilename As String
    Dim Maxyr As String
    ''' <summary>
    ''' A Bitmap holds an unmanaged GDI object that is freed only by Dispose or finalization. Each
    ''' bitmap stored here and then replaced keeps its memory until it is disposed.
    ''' </summary>
    Dim m_PrintBitmap As Bitmap
    ''' <summary>
    ''' These Boolean fields start False when the form instance is created. Hiding and showing the
    ''' form does not reset them, so a flag left True by one action is still True for the next
    ''' unless code clears it.
    ''' </summary>
    Private pulsatodate As Boolean
    Private pulsadelete As Boolean
    Private pulsafill As Boolean

    ''' <summary>
    ''' These four flags are independent fields, and nothing here stops more than one of them being
    ''' True at once. Code that treats them as a single mode has to clear the others itself.
    ''' </summary>
    Private NewLocation As Boolean
    Private locload As Boolean
    Private locupdate As Boolean
    Private locdelete As Boolean
    Private icounti As Integer
    Private CommPortName As String
    Private populateyrcbo As Boolean
    ''' <summary>
    ''' Adding an Integer to TabCopy gives an Integer, so writing the sum back needs a narrowing
    ''' conversion. Option Strict On rejects that conversion at compile time, and at run time it
    ''' raises OverflowException once the value passes 32767.
    ''' </summary>
    Private TabCopy As Short
End Class
