<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDevices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDevices))
        Me.TxtDname = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.mskSwatts = New System.Windows.Forms.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.mskDwatts = New System.Windows.Forms.MaskedTextBox
        Me.btnNew = New System.Windows.Forms.Button
        Me.BtnAmend = New System.Windows.Forms.Button
        Me.Btndelete = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.btnexit = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblNoOfrecords = New System.Windows.Forms.Label
        Me.txtpositionNo = New System.Windows.Forms.TextBox
        Me.btnLrecord = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnFrecord = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Btnsave = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtDname
        '
        Me.TxtDname.Location = New System.Drawing.Point(100, 22)
        Me.TxtDname.MaxLength = 15
        Me.TxtDname.Name = "TxtDname"
        Me.TxtDname.ReadOnly = True
        Me.TxtDname.Size = New System.Drawing.Size(163, 20)
        Me.TxtDname.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Device Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Running (watts) :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mskSwatts)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.mskDwatts)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtDname)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 80)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'mskSwatts
        '
        Me.mskSwatts.AllowPromptAsInput = False
        Me.mskSwatts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskSwatts.HidePromptOnLeave = True
        Me.mskSwatts.Location = New System.Drawing.Point(224, 49)
        Me.mskSwatts.Mask = "0.0"
        Me.mskSwatts.Name = "mskSwatts"
        Me.mskSwatts.ReadOnly = True
        Me.mskSwatts.Size = New System.Drawing.Size(39, 20)
        Me.mskSwatts.TabIndex = 9
        Me.mskSwatts.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Standby (watts):"
        '
        'mskDwatts
        '
        Me.mskDwatts.AllowPromptAsInput = False
        Me.mskDwatts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskDwatts.HidePromptOnLeave = True
        Me.mskDwatts.Location = New System.Drawing.Point(100, 48)
        Me.mskDwatts.Mask = "0.0"
        Me.mskDwatts.Name = "mskDwatts"
        Me.mskDwatts.ReadOnly = True
        Me.mskDwatts.Size = New System.Drawing.Size(39, 20)
        Me.mskDwatts.TabIndex = 6
        Me.mskDwatts.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNew.Location = New System.Drawing.Point(15, 141)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 5
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'BtnAmend
        '
        Me.BtnAmend.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnAmend.Location = New System.Drawing.Point(96, 141)
        Me.BtnAmend.Name = "BtnAmend"
        Me.BtnAmend.Size = New System.Drawing.Size(75, 23)
        Me.BtnAmend.TabIndex = 6
        Me.BtnAmend.Text = "Amend"
        Me.BtnAmend.UseVisualStyleBackColor = False
        '
        'Btndelete
        '
        Me.Btndelete.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btndelete.Location = New System.Drawing.Point(177, 141)
        Me.Btndelete.Name = "Btndelete"
        Me.Btndelete.Size = New System.Drawing.Size(75, 23)
        Me.Btndelete.TabIndex = 7
        Me.Btndelete.Text = "Delete"
        Me.Btndelete.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnCancel.Enabled = False
        Me.BtnCancel.Location = New System.Drawing.Point(339, 141)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Location = New System.Drawing.Point(367, 170)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(47, 20)
        Me.btnexit.TabIndex = 10
        Me.btnexit.Text = "Exit"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.lblNoOfrecords)
        Me.Panel4.Controls.Add(Me.txtpositionNo)
        Me.Panel4.Controls.Add(Me.btnLrecord)
        Me.Panel4.Controls.Add(Me.btnNext)
        Me.Panel4.Controls.Add(Me.btnFrecord)
        Me.Panel4.Controls.Add(Me.btnBack)
        Me.Panel4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel4.Location = New System.Drawing.Point(15, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(326, 29)
        Me.Panel4.TabIndex = 84
        '
        'lblNoOfrecords
        '
        Me.lblNoOfrecords.AutoSize = True
        Me.lblNoOfrecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfrecords.Location = New System.Drawing.Point(221, 8)
        Me.lblNoOfrecords.Name = "lblNoOfrecords"
        Me.lblNoOfrecords.Size = New System.Drawing.Size(33, 13)
        Me.lblNoOfrecords.TabIndex = 7
        Me.lblNoOfrecords.Text = "of {0}"
        '
        'txtpositionNo
        '
        Me.txtpositionNo.BackColor = System.Drawing.SystemColors.Control
        Me.txtpositionNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpositionNo.Location = New System.Drawing.Point(79, 5)
        Me.txtpositionNo.Name = "txtpositionNo"
        Me.txtpositionNo.ReadOnly = True
        Me.txtpositionNo.Size = New System.Drawing.Size(59, 20)
        Me.txtpositionNo.TabIndex = 6
        Me.txtpositionNo.TabStop = False
        '
        'btnLrecord
        '
        Me.btnLrecord.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnLrecord.Image = My.Resources.Resources.DataContainer_MoveLastHS
        Me.btnLrecord.Location = New System.Drawing.Point(183, 3)
        Me.btnLrecord.Name = "btnLrecord"
        Me.btnLrecord.Size = New System.Drawing.Size(32, 23)
        Me.btnLrecord.TabIndex = 10
        Me.btnLrecord.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNext.Image = My.Resources.Resources.DataContainer_MoveNextHS
        Me.btnNext.Location = New System.Drawing.Point(144, 3)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(32, 23)
        Me.btnNext.TabIndex = 9
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnFrecord
        '
        Me.btnFrecord.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFrecord.Image = My.Resources.Resources.DataContainer_MoveFirstHS
        Me.btnFrecord.Location = New System.Drawing.Point(3, 3)
        Me.btnFrecord.Name = "btnFrecord"
        Me.btnFrecord.Size = New System.Drawing.Size(32, 23)
        Me.btnFrecord.TabIndex = 7
        Me.btnFrecord.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBack.Image = My.Resources.Resources.DataContainer_MovePreviousHS
        Me.btnBack.Location = New System.Drawing.Point(41, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(32, 23)
        Me.btnBack.TabIndex = 8
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btnsave)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.btnexit)
        Me.GroupBox2.Controls.Add(Me.Btndelete)
        Me.GroupBox2.Controls.Add(Me.BtnCancel)
        Me.GroupBox2.Controls.Add(Me.btnNew)
        Me.GroupBox2.Controls.Add(Me.BtnAmend)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(426, 196)
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.TabStop = False
        '
        'Btnsave
        '
        Me.Btnsave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btnsave.Enabled = False
        Me.Btnsave.Location = New System.Drawing.Point(258, 141)
        Me.Btnsave.Name = "Btnsave"
        Me.Btnsave.Size = New System.Drawing.Size(75, 23)
        Me.Btnsave.TabIndex = 85
        Me.Btnsave.Text = "Save"
        Me.Btnsave.UseVisualStyleBackColor = False
        '
        'FrmDevices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 217)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmDevices"
        Me.Text = "Devices"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtDname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents BtnAmend As System.Windows.Forms.Button
    Friend WithEvents Btndelete As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents mskDwatts As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblNoOfrecords As System.Windows.Forms.Label
    Friend WithEvents txtpositionNo As System.Windows.Forms.TextBox
    Friend WithEvents btnLrecord As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnFrecord As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btnsave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mskSwatts As System.Windows.Forms.MaskedTextBox
End Class
