<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcKph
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
        Me.GrpBoxkph = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblnOfdays = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblmins = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblcalhr = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblcalsby = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboDevices = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTariff = New System.Windows.Forms.TextBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.lblCost = New System.Windows.Forms.Label
        Me.btnDevices = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GrpBoxkph.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrpBoxkph
        '
        Me.GrpBoxkph.Controls.Add(Me.Label1)
        Me.GrpBoxkph.Controls.Add(Me.lblnOfdays)
        Me.GrpBoxkph.Controls.Add(Me.Label2)
        Me.GrpBoxkph.Controls.Add(Me.lblmins)
        Me.GrpBoxkph.Controls.Add(Me.Label3)
        Me.GrpBoxkph.Controls.Add(Me.lblcalhr)
        Me.GrpBoxkph.Controls.Add(Me.Label4)
        Me.GrpBoxkph.Controls.Add(Me.lblcalsby)
        Me.GrpBoxkph.Location = New System.Drawing.Point(12, 12)
        Me.GrpBoxkph.Name = "GrpBoxkph"
        Me.GrpBoxkph.Size = New System.Drawing.Size(330, 120)
        Me.GrpBoxkph.TabIndex = 0
        Me.GrpBoxkph.TabStop = False
        Me.GrpBoxkph.Text = "Calendar Calculation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dates selected :"
        '
        'lblnOfdays
        '
        Me.lblnOfdays.AutoSize = True
        Me.lblnOfdays.Location = New System.Drawing.Point(130, 22)
        Me.lblnOfdays.Name = "lblnOfdays"
        Me.lblnOfdays.Size = New System.Drawing.Size(13, 13)
        Me.lblnOfdays.TabIndex = 1
        Me.lblnOfdays.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Running minutes :"
        '
        'lblmins
        '
        Me.lblmins.AutoSize = True
        Me.lblmins.Location = New System.Drawing.Point(130, 45)
        Me.lblmins.Name = "lblmins"
        Me.lblmins.Size = New System.Drawing.Size(13, 13)
        Me.lblmins.TabIndex = 3
        Me.lblmins.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Running hours :"
        '
        'lblcalhr
        '
        Me.lblcalhr.AutoSize = True
        Me.lblcalhr.Location = New System.Drawing.Point(130, 68)
        Me.lblcalhr.Name = "lblcalhr"
        Me.lblcalhr.Size = New System.Drawing.Size(13, 13)
        Me.lblcalhr.TabIndex = 5
        Me.lblcalhr.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Standby hours :"
        '
        'lblcalsby
        '
        Me.lblcalsby.AutoSize = True
        Me.lblcalsby.Location = New System.Drawing.Point(130, 91)
        Me.lblcalsby.Name = "lblcalsby"
        Me.lblcalsby.Size = New System.Drawing.Size(13, 13)
        Me.lblcalsby.TabIndex = 7
        Me.lblcalsby.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Device :"
        '
        'cboDevices
        '
        Me.cboDevices.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDevices.Location = New System.Drawing.Point(142, 142)
        Me.cboDevices.Name = "cboDevices"
        Me.cboDevices.Size = New System.Drawing.Size(200, 21)
        Me.cboDevices.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tariff (pence per kWh) :"
        '
        'txtTariff
        '
        Me.txtTariff.Location = New System.Drawing.Point(142, 171)
        Me.txtTariff.Name = "txtTariff"
        Me.txtTariff.Size = New System.Drawing.Size(60, 20)
        Me.txtTariff.TabIndex = 4
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(267, 169)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 5
        Me.btnCalculate.Text = "Calculate"
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(12, 202)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(330, 20)
        Me.lblCost.TabIndex = 6
        '
        'btnDevices
        '
        Me.btnDevices.Location = New System.Drawing.Point(186, 230)
        Me.btnDevices.Name = "btnDevices"
        Me.btnDevices.Size = New System.Drawing.Size(75, 23)
        Me.btnDevices.TabIndex = 7
        Me.btnDevices.Text = "Devices"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(267, 230)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        '
        'FrmCalcKph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 265)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDevices)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtTariff)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboDevices)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GrpBoxkph)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCalcKph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Power Consumption"
        Me.GrpBoxkph.ResumeLayout(False)
        Me.GrpBoxkph.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GrpBoxkph As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblnOfdays As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblmins As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblcalhr As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblcalsby As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboDevices As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTariff As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents btnDevices As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
