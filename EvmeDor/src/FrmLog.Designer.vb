<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLog))
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAllRecordsToolStrip = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridLog = New System.Windows.Forms.DataGridView
        Me.btnlogS = New System.Windows.Forms.Button
        Me.btnViewall = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblposition = New System.Windows.Forms.Label
        Me.txtposition = New System.Windows.Forms.TextBox
        Me.btnlast = New System.Windows.Forms.Button
        Me.btnMoveFwd = New System.Windows.Forms.Button
        Me.btnfirst = New System.Windows.Forms.Button
        Me.btnMoveBck = New System.Windows.Forms.Button
        Me.lbltotalDura = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTelN = New System.Windows.Forms.TextBox
        Me.txtDura = New System.Windows.Forms.TextBox
        Me.txtfileN = New System.Windows.Forms.TextBox
        Me.txtTD = New System.Windows.Forms.TextBox
        Me.txttype = New System.Windows.Forms.TextBox
        Me.txtId = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.mskTelSearch = New System.Windows.Forms.MaskedTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnlogS2 = New System.Windows.Forms.Button
        Me.btnlogS1 = New System.Windows.Forms.Button
        Me.PickDate = New System.Windows.Forms.DateTimePicker
        Me.CboType = New System.Windows.Forms.ComboBox
        Me.lblnorecord = New System.Windows.Forms.Label
        Me.PrintDatalog = New System.Windows.Forms.PrintDialog
        Me.Printdatadoc = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnlogDel = New System.Windows.Forms.Button
        Me.BtnlogExit = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lbllogstatus = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Dim ftoolPrint As System.Windows.Forms.ToolStripMenuItem
        ftoolPrint = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.DataGridLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ftoolPrint
        '
        ftoolPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.DeleteAllRecordsToolStrip, Me.ExitToolStripMenuItem})
        ftoolPrint.Name = "ftoolPrint"
        ftoolPrint.Size = New System.Drawing.Size(35, 20)
        ftoolPrint.Text = "&File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = My.Resources.Resources.PrintPreviewHS
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintToolStripMenuItem.Text = "&Print Preview"
        '
        'DeleteAllRecordsToolStrip
        '
        Me.DeleteAllRecordsToolStrip.Name = "DeleteAllRecordsToolStrip"
        Me.DeleteAllRecordsToolStrip.Size = New System.Drawing.Size(186, 22)
        Me.DeleteAllRecordsToolStrip.Text = "Delete All Logs"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'DataGridLog
        '
        Me.DataGridLog.AllowUserToAddRows = False
        Me.DataGridLog.AllowUserToDeleteRows = False
        Me.DataGridLog.AllowUserToOrderColumns = True
        Me.DataGridLog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridLog.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.DataGridLog.Location = New System.Drawing.Point(225, 48)
        Me.DataGridLog.MultiSelect = False
        Me.DataGridLog.Name = "DataGridLog"
        Me.DataGridLog.ReadOnly = True
        Me.DataGridLog.Size = New System.Drawing.Size(555, 348)
        Me.DataGridLog.TabIndex = 1
        '
        'btnlogS
        '
        Me.btnlogS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnlogS.Location = New System.Drawing.Point(154, 25)
        Me.btnlogS.Name = "btnlogS"
        Me.btnlogS.Size = New System.Drawing.Size(52, 23)
        Me.btnlogS.TabIndex = 9
        Me.btnlogS.Text = "Filter"
        Me.btnlogS.UseVisualStyleBackColor = False
        '
        'btnViewall
        '
        Me.btnViewall.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnViewall.Location = New System.Drawing.Point(40, 110)
        Me.btnViewall.Name = "btnViewall"
        Me.btnViewall.Size = New System.Drawing.Size(154, 23)
        Me.btnViewall.TabIndex = 14
        Me.btnViewall.Text = "Clear filter/View all records"
        Me.btnViewall.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.lblposition)
        Me.Panel1.Controls.Add(Me.txtposition)
        Me.Panel1.Controls.Add(Me.btnlast)
        Me.Panel1.Controls.Add(Me.btnMoveFwd)
        Me.Panel1.Controls.Add(Me.btnfirst)
        Me.Panel1.Controls.Add(Me.btnMoveBck)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel1.Location = New System.Drawing.Point(64, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 30)
        Me.Panel1.TabIndex = 8
        '
        'lblposition
        '
        Me.lblposition.AutoSize = True
        Me.lblposition.Location = New System.Drawing.Point(220, 10)
        Me.lblposition.Name = "lblposition"
        Me.lblposition.Size = New System.Drawing.Size(33, 13)
        Me.lblposition.TabIndex = 7
        Me.lblposition.Text = "of {0}"
        '
        'txtposition
        '
        Me.txtposition.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtposition.Location = New System.Drawing.Point(79, 7)
        Me.txtposition.Name = "txtposition"
        Me.txtposition.Size = New System.Drawing.Size(59, 20)
        Me.txtposition.TabIndex = 17
        '
        'btnlast
        '
        Me.btnlast.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnlast.Image = My.Resources.Resources.DataContainer_MoveLastHS
        Me.btnlast.Location = New System.Drawing.Point(182, 5)
        Me.btnlast.Name = "btnlast"
        Me.btnlast.Size = New System.Drawing.Size(32, 23)
        Me.btnlast.TabIndex = 19
        Me.btnlast.UseVisualStyleBackColor = False
        '
        'btnMoveFwd
        '
        Me.btnMoveFwd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnMoveFwd.Image = My.Resources.Resources.DataContainer_MoveNextHS
        Me.btnMoveFwd.Location = New System.Drawing.Point(144, 5)
        Me.btnMoveFwd.Name = "btnMoveFwd"
        Me.btnMoveFwd.Size = New System.Drawing.Size(32, 23)
        Me.btnMoveFwd.TabIndex = 18
        Me.btnMoveFwd.UseVisualStyleBackColor = False
        '
        'btnfirst
        '
        Me.btnfirst.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnfirst.Image = My.Resources.Resources.DataContainer_MoveFirstHS
        Me.btnfirst.Location = New System.Drawing.Point(3, 5)
        Me.btnfirst.Name = "btnfirst"
        Me.btnfirst.Size = New System.Drawing.Size(32, 23)
        Me.btnfirst.TabIndex = 15
        Me.btnfirst.UseVisualStyleBackColor = False
        '
        'btnMoveBck
        '
        Me.btnMoveBck.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnMoveBck.Image = My.Resources.Resources.DataContainer_MovePreviousHS
        Me.btnMoveBck.Location = New System.Drawing.Point(41, 5)
        Me.btnMoveBck.Name = "btnMoveBck"
        Me.btnMoveBck.Size = New System.Drawing.Size(32, 23)
        Me.btnMoveBck.TabIndex = 16
        Me.btnMoveBck.UseVisualStyleBackColor = False
        '
        'lbltotalDura
        '
        Me.lbltotalDura.AutoSize = True
        Me.lbltotalDura.Location = New System.Drawing.Point(34, 16)
        Me.lbltotalDura.Name = "lbltotalDura"
        Me.lbltotalDura.Size = New System.Drawing.Size(49, 13)
        Me.lbltotalDura.TabIndex = 19
        Me.lbltotalDura.Text = "00:00:00"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ftoolPrint})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtTelN)
        Me.GroupBox1.Controls.Add(Me.txtDura)
        Me.GroupBox1.Controls.Add(Me.txtfileN)
        Me.GroupBox1.Controls.Add(Me.txtTD)
        Me.GroupBox1.Controls.Add(Me.txttype)
        Me.GroupBox1.Controls.Add(Me.txtId)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 257)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Log Details"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tel No:"
        '
        'txtTelN
        '
        Me.txtTelN.Location = New System.Drawing.Point(73, 224)
        Me.txtTelN.Name = "txtTelN"
        Me.txtTelN.ReadOnly = True
        Me.txtTelN.Size = New System.Drawing.Size(93, 20)
        Me.txtTelN.TabIndex = 6
        '
        'txtDura
        '
        Me.txtDura.Location = New System.Drawing.Point(73, 183)
        Me.txtDura.Name = "txtDura"
        Me.txtDura.ReadOnly = True
        Me.txtDura.Size = New System.Drawing.Size(93, 20)
        Me.txtDura.TabIndex = 5
        '
        'txtfileN
        '
        Me.txtfileN.Location = New System.Drawing.Point(73, 146)
        Me.txtfileN.Name = "txtfileN"
        Me.txtfileN.ReadOnly = True
        Me.txtfileN.Size = New System.Drawing.Size(121, 20)
        Me.txtfileN.TabIndex = 4
        '
        'txtTD
        '
        Me.txtTD.Location = New System.Drawing.Point(73, 107)
        Me.txtTD.Name = "txtTD"
        Me.txtTD.ReadOnly = True
        Me.txtTD.Size = New System.Drawing.Size(121, 20)
        Me.txtTD.TabIndex = 3
        '
        'txttype
        '
        Me.txttype.Location = New System.Drawing.Point(73, 68)
        Me.txttype.Name = "txttype"
        Me.txttype.ReadOnly = True
        Me.txttype.Size = New System.Drawing.Size(121, 20)
        Me.txttype.TabIndex = 2
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(73, 30)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(93, 20)
        Me.txtId.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Duration:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "FileName:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Date/Time:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Type:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ID:"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(226, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(553, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Click column title to sort columns in ascending or descending order ."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mskTelSearch)
        Me.GroupBox2.Controls.Add(Me.btnViewall)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.btnlogS2)
        Me.GroupBox2.Controls.Add(Me.btnlogS1)
        Me.GroupBox2.Controls.Add(Me.PickDate)
        Me.GroupBox2.Controls.Add(Me.CboType)
        Me.GroupBox2.Controls.Add(Me.btnlogS)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 343)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 138)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filter by"
        '
        'mskTelSearch
        '
        Me.mskTelSearch.AllowPromptAsInput = False
        Me.mskTelSearch.BackColor = System.Drawing.SystemColors.Window
        Me.mskTelSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskTelSearch.HidePromptOnLeave = True
        Me.mskTelSearch.Location = New System.Drawing.Point(48, 56)
        Me.mskTelSearch.Mask = "000000000000000"
        Me.mskTelSearch.Name = "mskTelSearch"
        Me.mskTelSearch.Size = New System.Drawing.Size(100, 20)
        Me.mskTelSearch.TabIndex = 10
        Me.mskTelSearch.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 159
        Me.Label10.Text = "Date:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 158
        Me.Label9.Text = "Tel No:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Type:"
        '
        'btnlogS2
        '
        Me.btnlogS2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnlogS2.Location = New System.Drawing.Point(154, 83)
        Me.btnlogS2.Name = "btnlogS2"
        Me.btnlogS2.Size = New System.Drawing.Size(52, 23)
        Me.btnlogS2.TabIndex = 13
        Me.btnlogS2.Text = "Filter"
        Me.btnlogS2.UseVisualStyleBackColor = False
        '
        'btnlogS1
        '
        Me.btnlogS1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnlogS1.Location = New System.Drawing.Point(154, 54)
        Me.btnlogS1.Name = "btnlogS1"
        Me.btnlogS1.Size = New System.Drawing.Size(52, 23)
        Me.btnlogS1.TabIndex = 11
        Me.btnlogS1.Text = "Filter"
        Me.btnlogS1.UseVisualStyleBackColor = False
        '
        'PickDate
        '
        Me.PickDate.CausesValidation = False
        Me.PickDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.PickDate.CustomFormat = ""
        Me.PickDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.PickDate.Location = New System.Drawing.Point(48, 84)
        Me.PickDate.MaxDate = New Date(9020, 12, 31, 0, 0, 0, 0)
        Me.PickDate.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.PickDate.Name = "PickDate"
        Me.PickDate.RightToLeftLayout = True
        Me.PickDate.Size = New System.Drawing.Size(100, 20)
        Me.PickDate.TabIndex = 12
        Me.PickDate.Value = New Date(2007, 10, 2, 11, 52, 0, 0)
        '
        'CboType
        '
        Me.CboType.FormattingEnabled = True
        Me.CboType.Items.AddRange(New Object() {"Interrogation", "Deployment", "Time Update", "Download"})
        Me.CboType.Location = New System.Drawing.Point(48, 27)
        Me.CboType.Name = "CboType"
        Me.CboType.Size = New System.Drawing.Size(100, 21)
        Me.CboType.TabIndex = 8
        '
        'lblnorecord
        '
        Me.lblnorecord.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblnorecord.Location = New System.Drawing.Point(429, 74)
        Me.lblnorecord.Name = "lblnorecord"
        Me.lblnorecord.Size = New System.Drawing.Size(121, 16)
        Me.lblnorecord.TabIndex = 13
        Me.lblnorecord.Text = "NO RECORD FOUND"
        Me.lblnorecord.Visible = False
        '
        'PrintDatalog
        '
        Me.PrintDatalog.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(ResourceManager.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'btnlogDel
        '
        Me.btnlogDel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnlogDel.Location = New System.Drawing.Point(79, 307)
        Me.btnlogDel.Name = "btnlogDel"
        Me.btnlogDel.Size = New System.Drawing.Size(93, 23)
        Me.btnlogDel.TabIndex = 7
        Me.btnlogDel.Text = "Delete"
        Me.btnlogDel.UseVisualStyleBackColor = False
        '
        'BtnlogExit
        '
        Me.BtnlogExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnlogExit.Location = New System.Drawing.Point(733, 470)
        Me.BtnlogExit.Name = "BtnlogExit"
        Me.BtnlogExit.Size = New System.Drawing.Size(47, 23)
        Me.BtnlogExit.TabIndex = 20
        Me.BtnlogExit.Text = "Exit"
        Me.BtnlogExit.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbltotalDura)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox3.Location = New System.Drawing.Point(630, 426)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(150, 37)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Total Duration [hh:mm:ss]"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Location = New System.Drawing.Point(225, 418)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(398, 47)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        '
        'lbllogstatus
        '
        Me.lbllogstatus.AutoSize = True
        Me.lbllogstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllogstatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbllogstatus.Location = New System.Drawing.Point(173, 5)
        Me.lbllogstatus.Name = "lbllogstatus"
        Me.lbllogstatus.Size = New System.Drawing.Size(114, 13)
        Me.lbllogstatus.TabIndex = 27
        Me.lbllogstatus.Text = "Viewing all records"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(127, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Status:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.lbllogstatus)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(225, 397)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(555, 23)
        Me.Panel2.TabIndex = 29
        '
        'FrmLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 496)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BtnlogExit)
        Me.Controls.Add(Me.lblnorecord)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnlogDel)
        Me.Controls.Add(Me.DataGridLog)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(ResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimizeBox = False
        Me.Name = "FrmLog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GSM Log"
        CType(Me.DataGridLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridLog As System.Windows.Forms.DataGridView
    Friend WithEvents btnlogS As System.Windows.Forms.Button
    Friend WithEvents btnViewall As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblposition As System.Windows.Forms.Label
    Friend WithEvents txtposition As System.Windows.Forms.TextBox
    Friend WithEvents btnlast As System.Windows.Forms.Button
    Friend WithEvents btnMoveFwd As System.Windows.Forms.Button
    Friend WithEvents btnfirst As System.Windows.Forms.Button
    Friend WithEvents btnMoveBck As System.Windows.Forms.Button
    Friend WithEvents btnlogDel As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDura As System.Windows.Forms.TextBox
    Friend WithEvents txtfileN As System.Windows.Forms.TextBox
    Friend WithEvents txtTD As System.Windows.Forms.TextBox
    Friend WithEvents txttype As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTelN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CboType As System.Windows.Forms.ComboBox
    Public WithEvents PickDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblnorecord As System.Windows.Forms.Label
    Friend WithEvents PrintDatalog As System.Windows.Forms.PrintDialog
    Friend WithEvents Printdatadoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnlogS2 As System.Windows.Forms.Button
    Friend WithEvents btnlogS1 As System.Windows.Forms.Button
    Friend WithEvents BtnlogExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents lbltotalDura As System.Windows.Forms.Label
    Friend WithEvents lbllogstatus As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents mskTelSearch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DeleteAllRecordsToolStrip As System.Windows.Forms.ToolStripMenuItem
End Class
