<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmhelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmhelp))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Tabhelp = New System.Windows.Forms.TabControl
        Me.TabDefinition = New System.Windows.Forms.TabPage
        Me.LstDef = New System.Windows.Forms.ListBox
        Me.TabAllocation = New System.Windows.Forms.TabPage
        Me.LstAlloc = New System.Windows.Forms.ListBox
        Me.TabAlmeZo = New System.Windows.Forms.TabPage
        Me.LstSim = New System.Windows.Forms.ListBox
        Me.TabGSM = New System.Windows.Forms.TabPage
        Me.LstGsm = New System.Windows.Forms.ListBox
        Me.TabError = New System.Windows.Forms.TabPage
        Me.LstError = New System.Windows.Forms.ListBox
        Me.Lblhelps = New System.Windows.Forms.Label
        Me.okerror1 = New System.Windows.Forms.PictureBox
        Me.Noerror1 = New System.Windows.Forms.PictureBox
        Me.Picerror1 = New System.Windows.Forms.PictureBox
        Me.Picerror2 = New System.Windows.Forms.PictureBox
        Me.Txtinfo = New System.Windows.Forms.TextBox
        Me.lblhelptitle = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Tabhelp.SuspendLayout()
        Me.TabDefinition.SuspendLayout()
        Me.TabAllocation.SuspendLayout()
        Me.TabAlmeZo.SuspendLayout()
        Me.TabGSM.SuspendLayout()
        Me.TabError.SuspendLayout()
        CType(Me.okerror1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Noerror1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picerror1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picerror2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(6, 19)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Tabhelp)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Silver
        Me.SplitContainer1.Panel2.Controls.Add(Me.Lblhelps)
        Me.SplitContainer1.Panel2.Controls.Add(Me.okerror1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Noerror1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Picerror1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Picerror2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Txtinfo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblhelptitle)
        Me.SplitContainer1.Size = New System.Drawing.Size(630, 404)
        Me.SplitContainer1.SplitterDistance = 192
        Me.SplitContainer1.TabIndex = 3
        '
        'Tabhelp
        '
        Me.Tabhelp.Controls.Add(Me.TabDefinition)
        Me.Tabhelp.Controls.Add(Me.TabAllocation)
        Me.Tabhelp.Controls.Add(Me.TabAlmeZo)
        Me.Tabhelp.Controls.Add(Me.TabGSM)
        Me.Tabhelp.Controls.Add(Me.TabError)
        Me.Tabhelp.HotTrack = True
        Me.Tabhelp.Location = New System.Drawing.Point(3, 0)
        Me.Tabhelp.Multiline = True
        Me.Tabhelp.Name = "Tabhelp"
        Me.Tabhelp.SelectedIndex = 0
        Me.Tabhelp.Size = New System.Drawing.Size(185, 404)
        Me.Tabhelp.TabIndex = 0
        '
        'TabDefinition
        '
        Me.TabDefinition.Controls.Add(Me.LstDef)
        Me.TabDefinition.Location = New System.Drawing.Point(4, 40)
        Me.TabDefinition.Name = "TabDefinition"
        Me.TabDefinition.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDefinition.Size = New System.Drawing.Size(177, 360)
        Me.TabDefinition.TabIndex = 0
        Me.TabDefinition.Text = "Definition"
        Me.TabDefinition.UseVisualStyleBackColor = True
        '
        'LstDef
        '
        Me.LstDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstDef.FormattingEnabled = True
        Me.LstDef.ItemHeight = 16
        Me.LstDef.Items.AddRange(New Object() {"Switching Pattern" & Global.Microsoft.VisualBasic.ChrW(9), "    Description", "Navigation"})
        Me.LstDef.Location = New System.Drawing.Point(0, 3)
        Me.LstDef.Name = "LstDef"
        Me.LstDef.Size = New System.Drawing.Size(174, 340)
        Me.LstDef.TabIndex = 0
        '
        'TabAllocation
        '
        Me.TabAllocation.Controls.Add(Me.LstAlloc)
        Me.TabAllocation.Location = New System.Drawing.Point(4, 40)
        Me.TabAllocation.Name = "TabAllocation"
        Me.TabAllocation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAllocation.Size = New System.Drawing.Size(177, 360)
        Me.TabAllocation.TabIndex = 1
        Me.TabAllocation.Text = "Allocation"
        Me.TabAllocation.UseVisualStyleBackColor = True
        '
        'LstAlloc
        '
        Me.LstAlloc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAlloc.FormattingEnabled = True
        Me.LstAlloc.ItemHeight = 16
        Me.LstAlloc.Items.AddRange(New Object() {"Calendar", "   Clear Calendar button", "   Clear Selected button", "   Cancel Selection button", "Date Selection", "Legend/Patterns", "Navigation"})
        Me.LstAlloc.Location = New System.Drawing.Point(6, 6)
        Me.LstAlloc.Name = "LstAlloc"
        Me.LstAlloc.Size = New System.Drawing.Size(174, 340)
        Me.LstAlloc.TabIndex = 1
        '
        'TabAlmeZo
        '
        Me.TabAlmeZo.Controls.Add(Me.LstSim)
        Me.TabAlmeZo.Location = New System.Drawing.Point(4, 40)
        Me.TabAlmeZo.Name = "TabAlmeZo"
        Me.TabAlmeZo.Size = New System.Drawing.Size(177, 360)
        Me.TabAlmeZo.TabIndex = 2
        Me.TabAlmeZo.Text = "AlmeZo"
        Me.TabAlmeZo.UseVisualStyleBackColor = True
        '
        'LstSim
        '
        Me.LstSim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstSim.FormattingEnabled = True
        Me.LstSim.ItemHeight = 16
        Me.LstSim.Items.AddRange(New Object() {"Deployment", "   Connecting AlmeZo", "   Scan and Connect button", "File Details box", "Date And Time dialog box", "Deploy button", "Existing file", "Refresh button", "AlmeZo", "   To Switch on", "   File Menu", "   AlmeZo Menu", "   Pulsa Menu ", "   To Switch off", "   Auto Switch off", "   Battery Change"})
        Me.LstSim.Location = New System.Drawing.Point(3, 3)
        Me.LstSim.Name = "LstSim"
        Me.LstSim.Size = New System.Drawing.Size(174, 340)
        Me.LstSim.TabIndex = 1
        '
        'TabGSM
        '
        Me.TabGSM.Controls.Add(Me.LstGsm)
        Me.TabGSM.Location = New System.Drawing.Point(4, 40)
        Me.TabGSM.Name = "TabGSM"
        Me.TabGSM.Size = New System.Drawing.Size(177, 360)
        Me.TabGSM.TabIndex = 3
        Me.TabGSM.Text = "GSM"
        Me.TabGSM.UseVisualStyleBackColor = True
        '
        'LstGsm
        '
        Me.LstGsm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstGsm.FormattingEnabled = True
        Me.LstGsm.ItemHeight = 16
        Me.LstGsm.Items.AddRange(New Object() {"Deployment", "Download", "Interrogation", "Locations", "Timer On", "Log"})
        Me.LstGsm.Location = New System.Drawing.Point(3, 3)
        Me.LstGsm.Name = "LstGsm"
        Me.LstGsm.Size = New System.Drawing.Size(174, 340)
        Me.LstGsm.TabIndex = 1
        '
        'TabError
        '
        Me.TabError.Controls.Add(Me.LstError)
        Me.TabError.Location = New System.Drawing.Point(4, 40)
        Me.TabError.Name = "TabError"
        Me.TabError.Size = New System.Drawing.Size(177, 360)
        Me.TabError.TabIndex = 5
        Me.TabError.Text = "Error  Lookup"
        Me.TabError.UseVisualStyleBackColor = True
        '
        'LstError
        '
        Me.LstError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstError.FormattingEnabled = True
        Me.LstError.ItemHeight = 16
        Me.LstError.Items.AddRange(New Object() {"SP1001", "SP1002", "SP1003", "SP1005", "SP1006", "SP1007", "SP1008", "SP1009", "SP10010", "SP10011", "SP10012", "SP10013", "SP10014", "SP10015", "SP10016", "SP10017", "SP10018", "SP10019", "SP10020", "SP10021", "S" & _
                    "P10022", "SP10023/SP10024"})
        Me.LstError.Location = New System.Drawing.Point(3, 3)
        Me.LstError.Name = "LstError"
        Me.LstError.Size = New System.Drawing.Size(174, 340)
        Me.LstError.TabIndex = 3
        '
        'Lblhelps
        '
        Me.Lblhelps.BackColor = System.Drawing.Color.Silver
        Me.Lblhelps.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblhelps.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Lblhelps.Image = My.Resources.Resources.simpodicon
        Me.Lblhelps.Location = New System.Drawing.Point(59, 33)
        Me.Lblhelps.Name = "Lblhelps"
        Me.Lblhelps.Size = New System.Drawing.Size(301, 292)
        Me.Lblhelps.TabIndex = 3
        Me.Lblhelps.Text = "Select from the Tabs on the left and  choose from the list."
        Me.Lblhelps.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'okerror1
        '
        Me.okerror1.BackColor = System.Drawing.Color.White
        Me.okerror1.Image = My.Resources.Resources.ConnectOk
        Me.okerror1.Location = New System.Drawing.Point(382, 318)
        Me.okerror1.Name = "okerror1"
        Me.okerror1.Size = New System.Drawing.Size(22, 23)
        Me.okerror1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.okerror1.TabIndex = 7
        Me.okerror1.TabStop = False
        '
        'Noerror1
        '
        Me.Noerror1.BackColor = System.Drawing.Color.White
        Me.Noerror1.Image = My.Resources.Resources.ConnectError
        Me.Noerror1.Location = New System.Drawing.Point(382, 255)
        Me.Noerror1.Name = "Noerror1"
        Me.Noerror1.Size = New System.Drawing.Size(22, 23)
        Me.Noerror1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Noerror1.TabIndex = 6
        Me.Noerror1.TabStop = False
        '
        'Picerror1
        '
        Me.Picerror1.Image = My.Resources.Resources.errorcode2
        Me.Picerror1.Location = New System.Drawing.Point(14, 245)
        Me.Picerror1.Name = "Picerror1"
        Me.Picerror1.Size = New System.Drawing.Size(362, 46)
        Me.Picerror1.TabIndex = 5
        Me.Picerror1.TabStop = False
        '
        'Picerror2
        '
        Me.Picerror2.Image = My.Resources.Resources.errorcode1
        Me.Picerror2.Location = New System.Drawing.Point(13, 308)
        Me.Picerror2.Name = "Picerror2"
        Me.Picerror2.Size = New System.Drawing.Size(363, 46)
        Me.Picerror2.TabIndex = 4
        Me.Picerror2.TabStop = False
        '
        'Txtinfo
        '
        Me.Txtinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtinfo.Location = New System.Drawing.Point(4, 33)
        Me.Txtinfo.Multiline = True
        Me.Txtinfo.Name = "Txtinfo"
        Me.Txtinfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txtinfo.Size = New System.Drawing.Size(427, 367)
        Me.Txtinfo.TabIndex = 2
        '
        'lblhelptitle
        '
        Me.lblhelptitle.AutoSize = True
        Me.lblhelptitle.BackColor = System.Drawing.Color.White
        Me.lblhelptitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhelptitle.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblhelptitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhelptitle.Location = New System.Drawing.Point(3, 4)
        Me.lblhelptitle.Name = "lblhelptitle"
        Me.lblhelptitle.Size = New System.Drawing.Size(2, 20)
        Me.lblhelptitle.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SplitContainer1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(642, 432)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Frmhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 458)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frmhelp"
        Me.Text = " Help Index"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Tabhelp.ResumeLayout(False)
        Me.TabDefinition.ResumeLayout(False)
        Me.TabAllocation.ResumeLayout(False)
        Me.TabAlmeZo.ResumeLayout(False)
        Me.TabGSM.ResumeLayout(False)
        Me.TabError.ResumeLayout(False)
        CType(Me.okerror1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Noerror1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picerror1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picerror2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Tabhelp As System.Windows.Forms.TabControl
    Friend WithEvents TabDefinition As System.Windows.Forms.TabPage
    Friend WithEvents TabAllocation As System.Windows.Forms.TabPage
    Friend WithEvents TabAlmeZo As System.Windows.Forms.TabPage
    Friend WithEvents TabGSM As System.Windows.Forms.TabPage
    Friend WithEvents LstDef As System.Windows.Forms.ListBox
    Friend WithEvents LstAlloc As System.Windows.Forms.ListBox
    Friend WithEvents LstSim As System.Windows.Forms.ListBox
    Friend WithEvents LstGsm As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblhelptitle As System.Windows.Forms.Label
    Friend WithEvents Txtinfo As System.Windows.Forms.TextBox
    Friend WithEvents TabError As System.Windows.Forms.TabPage
    Friend WithEvents LstError As System.Windows.Forms.ListBox
    Friend WithEvents Lblhelps As System.Windows.Forms.Label
    Friend WithEvents Picerror2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picerror1 As System.Windows.Forms.PictureBox
    Friend WithEvents Noerror1 As System.Windows.Forms.PictureBox
    Friend WithEvents okerror1 As System.Windows.Forms.PictureBox
End Class
