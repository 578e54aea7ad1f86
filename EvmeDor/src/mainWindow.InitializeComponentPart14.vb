Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainWindow))
		Me.Label53.Location = New System.Drawing.Point(16, 424)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(25, 17)
		Me.Label53.TabIndex = 22
		Me.Label53.Text = "16"
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(48, 256)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(153, 25)
		Me.Label54.TabIndex = 21
		Me.Label54.Text = "Label11"
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(216, 256)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(177, 25)
		Me.Label55.TabIndex = 20
		Me.Label55.Text = "Label12"
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(216, 280)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(177, 25)
		Me.Label56.TabIndex = 19
		Me.Label56.Text = "Label12"
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(216, 304)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(177, 25)
		Me.Label57.TabIndex = 18
		Me.Label57.Text = "Label12"
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(216, 328)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(177, 25)
		Me.Label58.TabIndex = 17
		Me.Label58.Text = "Label12"
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(216, 352)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(177, 25)
		Me.Label59.TabIndex = 16
		Me.Label59.Text = "Label12"
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(216, 376)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(177, 25)
		Me.Label60.TabIndex = 15
		Me.Label60.Text = "Label12"
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(216, 400)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(177, 25)
		Me.Label61.TabIndex = 14
		Me.Label61.Text = "Label12"
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.Location = New System.Drawing.Point(216, 424)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(177, 25)
		Me.Label62.TabIndex = 13
		Me.Label62.Text = "Label12"
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label63.Location = New System.Drawing.Point(48, 280)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(153, 25)
		Me.Label63.TabIndex = 12
		Me.Label63.Text = "Label11"
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(48, 304)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(153, 25)
		Me.Label64.TabIndex = 11
		Me.Label64.Text = "Label11"
		Me.Label65.BackColor = System.Drawing.SystemColors.Control
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label65.Location = New System.Drawing.Point(48, 328)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(153, 25)
		Me.Label65.TabIndex = 10
		Me.Label65.Text = "Label11"
		Me.Label66.BackColor = System.Drawing.SystemColors.Control
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label66.Location = New System.Drawing.Point(48, 352)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(153, 25)
		Me.Label66.TabIndex = 9
		Me.Label66.Text = "Label11"
		Me.Label67.BackColor = System.Drawing.SystemColors.Control
		Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.Location = New System.Drawing.Point(48, 376)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(153, 25)
		Me.Label67.TabIndex = 8
		Me.Label67.Text = "Label11"
		Me.Label68.BackColor = System.Drawing.SystemColors.Control
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label68.Location = New System.Drawing.Point(48, 400)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(153, 25)
		Me.Label68.TabIndex = 7
		Me.Label68.Text = "Label11"
		Me.Label69.BackColor = System.Drawing.SystemColors.Control
		Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label69.Location = New System.Drawing.Point(48, 424)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(153, 25)
		Me.Label69.TabIndex = 6
		Me.Label69.Text = "Label11"
		Me.ProgressBar1.Location = New System.Drawing.Point(16, 536)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(769, 25)
		Me.ProgressBar1.TabIndex = 57
		
		Me.TimerFV.Interval = 1000
		Me.timhangup.Interval = 120000
		Me.Timermenu.Interval = 1000
		Me.timeexit.Interval = 1
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.AutoSize = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(952, 511)
		Me.Controls.Add(Me.pbOuter)
		Me.Controls.Add(Me.MSComm1)
		Me.Controls.Add(Me.HScroll1)
		Me.Controls.Add(Me.VScroll1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(11, 57)
		Me.MinimizeBox = False
		Me.Name = "mainWindow"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "."
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me._pattern_0,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me._pattern_7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicError2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE1,System.ComponentModel.ISupportInitialize).EndInit
		Me.pbOuter.ResumeLayout(false)
		Me.SSTab1.ResumeLayout(false)
		Me._SSTab1_TabPage0.ResumeLayout(false)
		Me.GroupBox10.ResumeLayout(false)
		Me.Frame4.ResumeLayout(false)
		Me.Frame4.PerformLayout
		Me._SSTab1_TabPage1.ResumeLayout(false)
		Me.GroupBox9.ResumeLayout(false)
		Me.GroupBox8.ResumeLayout(false)
		Me.Frame3.ResumeLayout(false)
		Me.Frame7.ResumeLayout(false)
		Me.Plegend4.ResumeLayout(false)
		Me.Plegend4.PerformLayout
		Me.Plegend2.ResumeLayout(false)
		Me.Plegend2.PerformLayout
		Me.Plegend3.ResumeLayout(false)
		Me.Plegend3.PerformLayout
		Me.Plegend1.ResumeLayout(false)
		Me.Plegend1.PerformLayout
		Me.Plegend6.ResumeLayout(false)
		Me.Plegend6.PerformLayout
		Me.Plegend8.ResumeLayout(false)
		Me.Plegend8.PerformLayout
		Me.Plegend7.ResumeLayout(false)
		Me.Plegend7.PerformLayout
		Me.Plegend5.ResumeLayout(false)
		Me.Plegend5.PerformLayout
		Me.Frame1.ResumeLayout(false)
		Me.Frame2.ResumeLayout(false)
		Me.Frame2.PerformLayout
		Me._SSTab1_TabPage2.ResumeLayout(false)
		Me.Frame6.ResumeLayout(false)
		Me.Frame5.ResumeLayout(false)
		Me.Frame8.ResumeLayout(false)
		Me.Frame8.PerformLayout
		Me.Frame10.ResumeLayout(false)
		Me.Frame10.PerformLayout
		CType(Me.Image1,System.ComponentModel.ISupportInitialize).EndInit
		Me.Frame9.ResumeLayout(false)
		Me.TabModem.ResumeLayout(false)
		Me.GroupBox6.ResumeLayout(false)
		Me.GroupBox6.PerformLayout
		Me.GroupBox7.ResumeLayout(false)
		Me.GroupBox7.PerformLayout
		Me.GroupBox12.ResumeLayout(false)
		Me.GroupBox12.PerformLayout
		Me.GroupFilter.ResumeLayout(false)
		Me.GroupFilter.PerformLayout
		Me.Panel4.ResumeLayout(false)
		Me.Panel4.PerformLayout
		Me.GroupBox13.ResumeLayout(false)
		Me.GroupBox13.PerformLayout
		Me.Panelnav.ResumeLayout(false)
		Me.GroupBDeploy.ResumeLayout(false)
		Me.GroupBDeploy.PerformLayout
		Me.Grouptimer.ResumeLayout(false)
		Me.Grouptimer.PerformLayout
		Me.GroupBDest.ResumeLayout(false)
		Me.GroupBDest.PerformLayout
		Me.pInventory.ResumeLayout(false)
		Me.pInventory.PerformLayout
		CType(Me.SPic3i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic8i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic7i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic6i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic5i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic4i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic2i,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic1i,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panelsentto.ResumeLayout(false)
		Me.Panelsentto.PerformLayout
		Me.Panel5.ResumeLayout(false)
		Me.Panel5.PerformLayout
		Me.Panel2.ResumeLayout(false)
		Me.Panel2.PerformLayout
		Me.Panel8.ResumeLayout(false)
		Me.Panel8.PerformLayout
		Me.PanelPic.ResumeLayout(false)
		CType(Me.PicE8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicE2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PicT1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic7,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel14.ResumeLayout(false)
		Me.Panel14.PerformLayout
		Me.Panelstatus.ResumeLayout(false)
		Me.Panelstatus.PerformLayout
		CType(Me.SPic5v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic4v,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel9.ResumeLayout(false)
		Me.Panel9.PerformLayout
		CType(Me.SPic3v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic5,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel10.ResumeLayout(false)
		Me.Panel10.PerformLayout
		CType(Me.SPic2v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic4,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel7.ResumeLayout(false)
		Me.Panel7.PerformLayout
		CType(Me.SPic1v,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel3.ResumeLayout(false)
		Me.Panel3.PerformLayout
		CType(Me.SPic3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic6v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic7v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SPic8v,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MSComm1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.AprLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.AugLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.DecLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Description,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.FebLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.FileLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOff8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.HourOn8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ItemLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.JanLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.JulLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.JunLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Legend,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Line1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MarLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MayLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOff8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.MinOn8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ModeOpt,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.NovLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.OctLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PatternCover,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PatternLabelTxt,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.SepLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TimeLbl,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lbl1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lbl2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lbl3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pattern,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.selectLabel,System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox1.ResumeLayout(false)
		Me.GroupBox2.ResumeLayout(false)
		Me.GroupBox3.ResumeLayout(false)
		Me.GroupBox3.PerformLayout
		Me.GroupBox4.ResumeLayout(false)
		Me.GroupBox4.PerformLayout
		CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox5.ResumeLayout(false)
		Me.ResumeLayout(false)
		
	End Sub
#End Region 
End Class
