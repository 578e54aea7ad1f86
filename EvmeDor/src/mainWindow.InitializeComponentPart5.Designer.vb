Partial Class mainWindow
	Inherits System.Windows.Forms.Form


	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart5()
		Me._HourOn3_0.HidePromptOnLeave = True
		Me.HourOn3.SetIndex(Me._HourOn3_0, CType(0, Short))
		Me._HourOn3_0.Location = New System.Drawing.Point(269, 138)
		Me._HourOn3_0.Mask = "99"
		Me._HourOn3_0.Name = "_HourOn3_0"
		Me._HourOn3_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn3_0.TabIndex = 44
		Me._HourOn3_0.Tag = "h"
		Me._HourOn3_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn3_0.AllowPromptAsInput = False
		Me._MinOn3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn3_0.HidePromptOnLeave = True
		Me.MinOn3.SetIndex(Me._MinOn3_0, CType(0, Short))
		Me._MinOn3_0.Location = New System.Drawing.Point(293, 138)
		Me._MinOn3_0.Mask = "99"
		Me._MinOn3_0.Name = "_MinOn3_0"
		Me._MinOn3_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn3_0.TabIndex = 45
		Me._MinOn3_0.Tag = "m"
		Me._MinOn3_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff3_0.AllowPromptAsInput = False
		Me._HourOff3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff3_0.HidePromptOnLeave = True
		Me.HourOff3.SetIndex(Me._HourOff3_0, CType(0, Short))
		Me._HourOff3_0.Location = New System.Drawing.Point(269, 160)
		Me._HourOff3_0.Mask = "99"
		Me._HourOff3_0.Name = "_HourOff3_0"
		Me._HourOff3_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff3_0.TabIndex = 46
		Me._HourOff3_0.Tag = "h"
		Me._HourOff3_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff3_0.AllowPromptAsInput = False
		Me._MinOff3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff3_0.HidePromptOnLeave = True
		Me.MinOff3.SetIndex(Me._MinOff3_0, CType(0, Short))
		Me._MinOff3_0.Location = New System.Drawing.Point(293, 160)
		Me._MinOff3_0.Mask = "99"
		Me._MinOff3_0.Name = "_MinOff3_0"
		Me._MinOff3_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff3_0.TabIndex = 47
		Me._MinOff3_0.Tag = "m"
		Me._MinOff3_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn4_0.AllowPromptAsInput = False
		Me._HourOn4_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOn4_0.HidePromptOnLeave = True
		Me.HourOn4.SetIndex(Me._HourOn4_0, CType(0, Short))
		Me._HourOn4_0.Location = New System.Drawing.Point(269, 187)
		Me._HourOn4_0.Mask = "99"
		Me._HourOn4_0.Name = "_HourOn4_0"
		Me._HourOn4_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn4_0.TabIndex = 65
		Me._HourOn4_0.Tag = "h"
		Me._HourOn4_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn4_0.AllowPromptAsInput = False
		Me._MinOn4_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn4_0.HidePromptOnLeave = True
		Me.MinOn4.SetIndex(Me._MinOn4_0, CType(0, Short))
		Me._MinOn4_0.Location = New System.Drawing.Point(293, 187)
		Me._MinOn4_0.Mask = "99"
		Me._MinOn4_0.Name = "_MinOn4_0"
		Me._MinOn4_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn4_0.TabIndex = 66
		Me._MinOn4_0.Tag = "m"
		Me._MinOn4_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff4_0.AllowPromptAsInput = False
		Me._HourOff4_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff4_0.HidePromptOnLeave = True
		Me.HourOff4.SetIndex(Me._HourOff4_0, CType(0, Short))
		Me._HourOff4_0.Location = New System.Drawing.Point(269, 209)
		Me._HourOff4_0.Mask = "99"
		Me._HourOff4_0.Name = "_HourOff4_0"
		Me._HourOff4_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff4_0.TabIndex = 67
		Me._HourOff4_0.Tag = "h"
		Me._HourOff4_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff4_0.AllowPromptAsInput = False
		Me._MinOff4_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff4_0.HidePromptOnLeave = True
		Me.MinOff4.SetIndex(Me._MinOff4_0, CType(0, Short))
		Me._MinOff4_0.Location = New System.Drawing.Point(293, 209)
		Me._MinOff4_0.Mask = "99"
		Me._MinOff4_0.Name = "_MinOff4_0"
		Me._MinOff4_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff4_0.TabIndex = 68
		Me._MinOff4_0.Tag = "m"
		Me._MinOff4_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn5_0.AllowPromptAsInput = False
		Me._HourOn5_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOn5_0.HidePromptOnLeave = True
		Me.HourOn5.SetIndex(Me._HourOn5_0, CType(0, Short))
		Me._HourOn5_0.Location = New System.Drawing.Point(269, 234)
		Me._HourOn5_0.Mask = "99"
		Me._HourOn5_0.Name = "_HourOn5_0"
		Me._HourOn5_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn5_0.TabIndex = 86
		Me._HourOn5_0.Tag = "h"
		Me._HourOn5_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn5_0.AllowPromptAsInput = False
		Me._MinOn5_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn5_0.HidePromptOnLeave = True
		Me.MinOn5.SetIndex(Me._MinOn5_0, CType(0, Short))
		Me._MinOn5_0.Location = New System.Drawing.Point(293, 234)
		Me._MinOn5_0.Mask = "99"
		Me._MinOn5_0.Name = "_MinOn5_0"
		Me._MinOn5_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn5_0.TabIndex = 87
		Me._MinOn5_0.Tag = "m"
		Me._MinOn5_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff5_0.AllowPromptAsInput = False
		Me._HourOff5_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff5_0.HidePromptOnLeave = True
		Me.HourOff5.SetIndex(Me._HourOff5_0, CType(0, Short))
		Me._HourOff5_0.Location = New System.Drawing.Point(269, 256)
		Me._HourOff5_0.Mask = "99"
		Me._HourOff5_0.Name = "_HourOff5_0"
		Me._HourOff5_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff5_0.TabIndex = 88
		Me._HourOff5_0.Tag = "h"
		Me._HourOff5_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff5_0.AllowPromptAsInput = False
		Me._MinOff5_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff5_0.HidePromptOnLeave = True
		Me.MinOff5.SetIndex(Me._MinOff5_0, CType(0, Short))
		Me._MinOff5_0.Location = New System.Drawing.Point(293, 256)
		Me._MinOff5_0.Mask = "99"
		Me._MinOff5_0.Name = "_MinOff5_0"
		Me._MinOff5_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff5_0.TabIndex = 89
		Me._MinOff5_0.Tag = "m"
		Me._MinOff5_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn6_0.AllowPromptAsInput = False
		Me._HourOn6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOn6_0.HidePromptOnLeave = True
		Me.HourOn6.SetIndex(Me._HourOn6_0, CType(0, Short))
		Me._HourOn6_0.Location = New System.Drawing.Point(269, 283)
		Me._HourOn6_0.Mask = "99"
		Me._HourOn6_0.Name = "_HourOn6_0"
		Me._HourOn6_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn6_0.TabIndex = 107
		Me._HourOn6_0.Tag = "h"
		Me._HourOn6_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn6_0.AllowPromptAsInput = False
		Me._MinOn6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn6_0.HidePromptOnLeave = True
		Me.MinOn6.SetIndex(Me._MinOn6_0, CType(0, Short))
		Me._MinOn6_0.Location = New System.Drawing.Point(293, 283)
		Me._MinOn6_0.Mask = "99"
		Me._MinOn6_0.Name = "_MinOn6_0"
		Me._MinOn6_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn6_0.TabIndex = 108
		Me._MinOn6_0.Tag = "m"
		Me._MinOn6_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff6_0.AllowPromptAsInput = False
		Me._HourOff6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff6_0.HidePromptOnLeave = True
		Me.HourOff6.SetIndex(Me._HourOff6_0, CType(0, Short))
		Me._HourOff6_0.Location = New System.Drawing.Point(269, 306)
		Me._HourOff6_0.Mask = "99"
		Me._HourOff6_0.Name = "_HourOff6_0"
		Me._HourOff6_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff6_0.TabIndex = 109
		Me._HourOff6_0.Tag = "h"
		Me._HourOff6_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff6_0.AllowPromptAsInput = False
		Me._MinOff6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff6_0.HidePromptOnLeave = True
		Me.MinOff6.SetIndex(Me._MinOff6_0, CType(0, Short))
		Me._MinOff6_0.Location = New System.Drawing.Point(293, 306)
		Me._MinOff6_0.Mask = "99"
		Me._MinOff6_0.Name = "_MinOff6_0"
		Me._MinOff6_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff6_0.TabIndex = 110
		Me._MinOff6_0.Tag = "m"
		Me._MinOff6_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn7_0.AllowPromptAsInput = False
		Me._HourOn7_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOn7_0.HidePromptOnLeave = True
		Me.HourOn7.SetIndex(Me._HourOn7_0, CType(0, Short))
		Me._HourOn7_0.Location = New System.Drawing.Point(269, 332)
		Me._HourOn7_0.Mask = "99"
		Me._HourOn7_0.Name = "_HourOn7_0"
		Me._HourOn7_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn7_0.TabIndex = 128
		Me._HourOn7_0.Tag = "h"
		Me._HourOn7_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn7_0.AllowPromptAsInput = False
		Me._MinOn7_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn7_0.HidePromptOnLeave = True
		Me.MinOn7.SetIndex(Me._MinOn7_0, CType(0, Short))
		Me._MinOn7_0.Location = New System.Drawing.Point(293, 332)
		Me._MinOn7_0.Mask = "99"
		Me._MinOn7_0.Name = "_MinOn7_0"
		Me._MinOn7_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn7_0.TabIndex = 129
		Me._MinOn7_0.Tag = "m"
		Me._MinOn7_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff7_0.AllowPromptAsInput = False
		Me._HourOff7_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff7_0.HidePromptOnLeave = True
		Me.HourOff7.SetIndex(Me._HourOff7_0, CType(0, Short))
		Me._HourOff7_0.Location = New System.Drawing.Point(269, 354)
		Me._HourOff7_0.Mask = "99"
		Me._HourOff7_0.Name = "_HourOff7_0"
		Me._HourOff7_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff7_0.TabIndex = 130
		Me._HourOff7_0.Tag = "h"
		Me._HourOff7_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff7_0.AllowPromptAsInput = False
		Me._MinOff7_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff7_0.HidePromptOnLeave = True
		Me.MinOff7.SetIndex(Me._MinOff7_0, CType(0, Short))
		Me._MinOff7_0.Location = New System.Drawing.Point(293, 354)
		Me._MinOff7_0.Mask = "99"
		Me._MinOff7_0.Name = "_MinOff7_0"
		Me._MinOff7_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff7_0.TabIndex = 131
		Me._MinOff7_0.Tag = "m"
		Me._MinOff7_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn8_0.AllowPromptAsInput = False
		Me._HourOn8_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOn8_0.HidePromptOnLeave = True
		Me.HourOn8.SetIndex(Me._HourOn8_0, CType(0, Short))
		Me._HourOn8_0.Location = New System.Drawing.Point(269, 381)
		Me._HourOn8_0.Mask = "99"
		Me._HourOn8_0.Name = "_HourOn8_0"
		Me._HourOn8_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOn8_0.TabIndex = 217
		Me._HourOn8_0.Tag = "h"
		Me._HourOn8_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn8_0.AllowPromptAsInput = False
		Me._MinOn8_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOn8_0.HidePromptOnLeave = True
		Me.MinOn8.SetIndex(Me._MinOn8_0, CType(0, Short))
		Me._MinOn8_0.Location = New System.Drawing.Point(293, 381)
		Me._MinOn8_0.Mask = "99"
		Me._MinOn8_0.Name = "_MinOn8_0"
		Me._MinOn8_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOn8_0.TabIndex = 218
		Me._MinOn8_0.Tag = "m"
		Me._MinOn8_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff8_0.AllowPromptAsInput = False
		Me._HourOff8_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._HourOff8_0.HidePromptOnLeave = True
		Me.HourOff8.SetIndex(Me._HourOff8_0, CType(0, Short))
		Me._HourOff8_0.Location = New System.Drawing.Point(269, 404)
		Me._HourOff8_0.Mask = "99"
		Me._HourOff8_0.Name = "_HourOff8_0"
		Me._HourOff8_0.Size = New System.Drawing.Size(21, 20)
		Me._HourOff8_0.TabIndex = 219
		Me._HourOff8_0.Tag = "h"
		Me._HourOff8_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff8_0.AllowPromptAsInput = False
		Me._MinOff8_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MinOff8_0.HidePromptOnLeave = True
		Me.MinOff8.SetIndex(Me._MinOff8_0, CType(0, Short))
		Me._MinOff8_0.Location = New System.Drawing.Point(293, 404)
		Me._MinOff8_0.Mask = "99"
		Me._MinOff8_0.Name = "_MinOff8_0"
		Me._MinOff8_0.Size = New System.Drawing.Size(21, 20)
		Me._MinOff8_0.TabIndex = 220
		Me._MinOff8_0.Tag = "m"
		Me._MinOff8_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn2_1.AllowPromptAsInput = False
		Me._HourOn2_1.HidePromptOnLeave = True
		Me.HourOn2.SetIndex(Me._HourOn2_1, CType(1, Short))
		Me._HourOn2_1.Location = New System.Drawing.Point(388, 89)
		Me._HourOn2_1.Mask = "99"
		Me._HourOn2_1.Name = "_HourOn2_1"
		Me._HourOn2_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn2_1.TabIndex = 27
		Me._HourOn2_1.Tag = "h"
		Me._HourOn2_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn2_1.AllowPromptAsInput = False
		Me._MinOn2_1.HidePromptOnLeave = True
		Me.MinOn2.SetIndex(Me._MinOn2_1, CType(1, Short))
		Me._MinOn2_1.Location = New System.Drawing.Point(412, 89)
		Me._MinOn2_1.Mask = "99"
		Me._MinOn2_1.Name = "_MinOn2_1"
		Me._MinOn2_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn2_1.TabIndex = 28
		Me._MinOn2_1.Tag = "m"
		Me._MinOn2_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff2_1.AllowPromptAsInput = False
		Me._HourOff2_1.HidePromptOnLeave = True
		Me.HourOff2.SetIndex(Me._HourOff2_1, CType(1, Short))
		Me._HourOff2_1.Location = New System.Drawing.Point(388, 112)
		Me._HourOff2_1.Mask = "99"
		Me._HourOff2_1.Name = "_HourOff2_1"
		Me._HourOff2_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff2_1.TabIndex = 29
		Me._HourOff2_1.Tag = "h"
		Me._HourOff2_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff2_1.AllowPromptAsInput = False
		Me._MinOff2_1.HidePromptOnLeave = True
		Me.MinOff2.SetIndex(Me._MinOff2_1, CType(1, Short))
		Me._MinOff2_1.Location = New System.Drawing.Point(412, 112)
		Me._MinOff2_1.Mask = "99"
		Me._MinOff2_1.Name = "_MinOff2_1"
		Me._MinOff2_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff2_1.TabIndex = 30
		Me._MinOff2_1.Tag = "m"
		Me._MinOff2_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn3_1.AllowPromptAsInput = False
		Me._HourOn3_1.HidePromptOnLeave = True
		Me.HourOn3.SetIndex(Me._HourOn3_1, CType(1, Short))
		Me._HourOn3_1.Location = New System.Drawing.Point(388, 138)
		Me._HourOn3_1.Mask = "99"
		Me._HourOn3_1.Name = "_HourOn3_1"
		Me._HourOn3_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn3_1.TabIndex = 48
		Me._HourOn3_1.Tag = "h"
		Me._HourOn3_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn3_1.AllowPromptAsInput = False
		Me._MinOn3_1.HidePromptOnLeave = True
		Me.MinOn3.SetIndex(Me._MinOn3_1, CType(1, Short))
		Me._MinOn3_1.Location = New System.Drawing.Point(412, 138)
		Me._MinOn3_1.Mask = "99"
		Me._MinOn3_1.Name = "_MinOn3_1"
		Me._MinOn3_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn3_1.TabIndex = 49
		Me._MinOn3_1.Tag = "m"
		Me._MinOn3_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff3_1.AllowPromptAsInput = False
		Me._HourOff3_1.HidePromptOnLeave = True
		Me.HourOff3.SetIndex(Me._HourOff3_1, CType(1, Short))
		Me._HourOff3_1.Location = New System.Drawing.Point(388, 160)
		Me._HourOff3_1.Mask = "99"
		Me._HourOff3_1.Name = "_HourOff3_1"
		Me._HourOff3_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff3_1.TabIndex = 50
		Me._HourOff3_1.Tag = "h"
		Me._HourOff3_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff3_1.AllowPromptAsInput = False
		Me._MinOff3_1.HidePromptOnLeave = True
		Me.MinOff3.SetIndex(Me._MinOff3_1, CType(1, Short))
		Me._MinOff3_1.Location = New System.Drawing.Point(412, 160)
		Me._MinOff3_1.Mask = "99"
		Me._MinOff3_1.Name = "_MinOff3_1"
		Me._MinOff3_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff3_1.TabIndex = 51
		Me._MinOff3_1.Tag = "m"
		Me._MinOff3_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn4_1.AllowPromptAsInput = False
		Me._HourOn4_1.HidePromptOnLeave = True
		Me.HourOn4.SetIndex(Me._HourOn4_1, CType(1, Short))
		Me._HourOn4_1.Location = New System.Drawing.Point(388, 187)
		Me._HourOn4_1.Mask = "99"
		Me._HourOn4_1.Name = "_HourOn4_1"
		Me._HourOn4_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn4_1.TabIndex = 69
		Me._HourOn4_1.Tag = "h"
		Me._HourOn4_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn4_1.AllowPromptAsInput = False
		Me._MinOn4_1.HidePromptOnLeave = True
		Me.MinOn4.SetIndex(Me._MinOn4_1, CType(1, Short))
		Me._MinOn4_1.Location = New System.Drawing.Point(412, 187)
		Me._MinOn4_1.Mask = "99"
		Me._MinOn4_1.Name = "_MinOn4_1"
		Me._MinOn4_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn4_1.TabIndex = 70
		Me._MinOn4_1.Tag = "m"
		Me._MinOn4_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff4_1.AllowPromptAsInput = False
		Me._HourOff4_1.HidePromptOnLeave = True
		Me.HourOff4.SetIndex(Me._HourOff4_1, CType(1, Short))
		Me._HourOff4_1.Location = New System.Drawing.Point(388, 209)
		Me._HourOff4_1.Mask = "99"
		Me._HourOff4_1.Name = "_HourOff4_1"
		Me._HourOff4_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff4_1.TabIndex = 71
		Me._HourOff4_1.Tag = "h"
		Me._HourOff4_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff4_1.AllowPromptAsInput = False
		Me._MinOff4_1.HidePromptOnLeave = True
		Me.MinOff4.SetIndex(Me._MinOff4_1, CType(1, Short))
		Me._MinOff4_1.Location = New System.Drawing.Point(412, 209)
		Me._MinOff4_1.Mask = "99"
		Me._MinOff4_1.Name = "_MinOff4_1"
		Me._MinOff4_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff4_1.TabIndex = 72
		Me._MinOff4_1.Tag = "m"
		Me._MinOff4_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn5_1.AllowPromptAsInput = False
		Me._HourOn5_1.HidePromptOnLeave = True
		Me.HourOn5.SetIndex(Me._HourOn5_1, CType(1, Short))
		Me._HourOn5_1.Location = New System.Drawing.Point(388, 234)
		Me._HourOn5_1.Mask = "99"
		Me._HourOn5_1.Name = "_HourOn5_1"
		Me._HourOn5_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn5_1.TabIndex = 90
		Me._HourOn5_1.Tag = "h"
		Me._HourOn5_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn5_1.AllowPromptAsInput = False
		Me._MinOn5_1.HidePromptOnLeave = True
		Me.MinOn5.SetIndex(Me._MinOn5_1, CType(1, Short))
		Me._MinOn5_1.Location = New System.Drawing.Point(412, 234)
		Me._MinOn5_1.Mask = "99"
		Me._MinOn5_1.Name = "_MinOn5_1"
		Me._MinOn5_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn5_1.TabIndex = 91
		Me._MinOn5_1.Tag = "m"
		Me._MinOn5_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff5_1.AllowPromptAsInput = False
		Me._HourOff5_1.HidePromptOnLeave = True
		Me.HourOff5.SetIndex(Me._HourOff5_1, CType(1, Short))
		Me._HourOff5_1.Location = New System.Drawing.Point(388, 256)
		Me._HourOff5_1.Mask = "99"
		Me._HourOff5_1.Name = "_HourOff5_1"
		Me._HourOff5_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff5_1.TabIndex = 92
		Me._HourOff5_1.Tag = "h"
		Me._HourOff5_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff5_1.AllowPromptAsInput = False
		Me._MinOff5_1.HidePromptOnLeave = True
		Me.MinOff5.SetIndex(Me._MinOff5_1, CType(1, Short))
		Me._MinOff5_1.Location = New System.Drawing.Point(412, 256)
		Me._MinOff5_1.Mask = "99"
		Me._MinOff5_1.Name = "_MinOff5_1"
		Me._MinOff5_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff5_1.TabIndex = 93
		Me._MinOff5_1.Tag = "m"
		Me._MinOff5_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn6_1.AllowPromptAsInput = False
		Me._HourOn6_1.HidePromptOnLeave = True
		Me.HourOn6.SetIndex(Me._HourOn6_1, CType(1, Short))
		Me._HourOn6_1.Location = New System.Drawing.Point(388, 283)
		Me._HourOn6_1.Mask = "99"
		Me._HourOn6_1.Name = "_HourOn6_1"
		Me._HourOn6_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn6_1.TabIndex = 111
		Me._HourOn6_1.Tag = "h"
		Me._HourOn6_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn6_1.AllowPromptAsInput = False
		Me._MinOn6_1.HidePromptOnLeave = True
		Me.MinOn6.SetIndex(Me._MinOn6_1, CType(1, Short))
		Me._MinOn6_1.Location = New System.Drawing.Point(412, 283)
		Me._MinOn6_1.Mask = "99"
		Me._MinOn6_1.Name = "_MinOn6_1"
		Me._MinOn6_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn6_1.TabIndex = 112
		Me._MinOn6_1.Tag = "m"
		Me._MinOn6_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff6_1.AllowPromptAsInput = False
		Me._HourOff6_1.HidePromptOnLeave = True
		Me.HourOff6.SetIndex(Me._HourOff6_1, CType(1, Short))
		Me._HourOff6_1.Location = New System.Drawing.Point(388, 306)
		Me._HourOff6_1.Mask = "99"
		Me._HourOff6_1.Name = "_HourOff6_1"
		Me._HourOff6_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff6_1.TabIndex = 113
		Me._HourOff6_1.Tag = "h"
		Me._HourOff6_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff6_1.AllowPromptAsInput = False
		Me._MinOff6_1.HidePromptOnLeave = True
		Me.MinOff6.SetIndex(Me._MinOff6_1, CType(1, Short))
		Me._MinOff6_1.Location = New System.Drawing.Point(412, 306)
		Me._MinOff6_1.Mask = "99"
		Me._MinOff6_1.Name = "_MinOff6_1"
		Me._MinOff6_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff6_1.TabIndex = 114
		Me._MinOff6_1.Tag = "m"
		Me._MinOff6_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn7_1.AllowPromptAsInput = False
		Me._HourOn7_1.HidePromptOnLeave = True
		Me.HourOn7.SetIndex(Me._HourOn7_1, CType(1, Short))
		Me._HourOn7_1.Location = New System.Drawing.Point(388, 332)
		Me._HourOn7_1.Mask = "99"
		Me._HourOn7_1.Name = "_HourOn7_1"
		Me._HourOn7_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn7_1.TabIndex = 132
		Me._HourOn7_1.Tag = "h"
		Me._HourOn7_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn7_1.AllowPromptAsInput = False
		Me._MinOn7_1.HidePromptOnLeave = True
		Me.MinOn7.SetIndex(Me._MinOn7_1, CType(1, Short))
		Me._MinOn7_1.Location = New System.Drawing.Point(412, 332)
		Me._MinOn7_1.Mask = "99"
		Me._MinOn7_1.Name = "_MinOn7_1"
		Me._MinOn7_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn7_1.TabIndex = 133
		Me._MinOn7_1.Tag = "m"
		Me._MinOn7_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff7_1.AllowPromptAsInput = False
		Me._HourOff7_1.HidePromptOnLeave = True
		Me.HourOff7.SetIndex(Me._HourOff7_1, CType(1, Short))
		Me._HourOff7_1.Location = New System.Drawing.Point(388, 354)
		Me._HourOff7_1.Mask = "99"
		Me._HourOff7_1.Name = "_HourOff7_1"
		Me._HourOff7_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff7_1.TabIndex = 134
		Me._HourOff7_1.Tag = "h"
		Me._HourOff7_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff7_1.AllowPromptAsInput = False
		Me._MinOff7_1.HidePromptOnLeave = True
		Me.MinOff7.SetIndex(Me._MinOff7_1, CType(1, Short))
		Me._MinOff7_1.Location = New System.Drawing.Point(412, 354)
		Me._MinOff7_1.Mask = "99"
		Me._MinOff7_1.Name = "_MinOff7_1"
		Me._MinOff7_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff7_1.TabIndex = 135
		Me._MinOff7_1.Tag = "m"
		Me._MinOff7_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn8_1.AllowPromptAsInput = False
		Me._HourOn8_1.HidePromptOnLeave = True
		Me.HourOn8.SetIndex(Me._HourOn8_1, CType(1, Short))
		Me._HourOn8_1.Location = New System.Drawing.Point(388, 381)
		Me._HourOn8_1.Mask = "99"
		Me._HourOn8_1.Name = "_HourOn8_1"
		Me._HourOn8_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOn8_1.TabIndex = 245
		Me._HourOn8_1.Tag = "h"
		Me._HourOn8_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn8_1.AllowPromptAsInput = False
		Me._MinOn8_1.HidePromptOnLeave = True
		Me.MinOn8.SetIndex(Me._MinOn8_1, CType(1, Short))
		Me._MinOn8_1.Location = New System.Drawing.Point(412, 381)
		Me._MinOn8_1.Mask = "99"
		Me._MinOn8_1.Name = "_MinOn8_1"
		Me._MinOn8_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOn8_1.TabIndex = 246
		Me._MinOn8_1.Tag = "m"
		Me._MinOn8_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff8_1.AllowPromptAsInput = False
		Me._HourOff8_1.HidePromptOnLeave = True
		Me.HourOff8.SetIndex(Me._HourOff8_1, CType(1, Short))
		Me._HourOff8_1.Location = New System.Drawing.Point(388, 404)
		Me._HourOff8_1.Mask = "99"
		Me._HourOff8_1.Name = "_HourOff8_1"
		Me._HourOff8_1.Size = New System.Drawing.Size(21, 20)
		Me._HourOff8_1.TabIndex = 247
		Me._HourOff8_1.Tag = "h"
		Me._HourOff8_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff8_1.AllowPromptAsInput = False
		Me._MinOff8_1.HidePromptOnLeave = True
		Me.MinOff8.SetIndex(Me._MinOff8_1, CType(1, Short))
		Me._MinOff8_1.Location = New System.Drawing.Point(412, 404)
		Me._MinOff8_1.Mask = "99"
		Me._MinOff8_1.Name = "_MinOff8_1"
		Me._MinOff8_1.Size = New System.Drawing.Size(21, 20)
		Me._MinOff8_1.TabIndex = 248
		Me._MinOff8_1.Tag = "m"
		Me._MinOff8_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn2_2.AllowPromptAsInput = False
		Me._HourOn2_2.HidePromptOnLeave = True
		Me.HourOn2.SetIndex(Me._HourOn2_2, CType(2, Short))
		Me._HourOn2_2.Location = New System.Drawing.Point(514, 89)
		Me._HourOn2_2.Mask = "99"
		Me._HourOn2_2.Name = "_HourOn2_2"
		Me._HourOn2_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn2_2.TabIndex = 31
		Me._HourOn2_2.Tag = "h"
		Me._HourOn2_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn2_2.AllowPromptAsInput = False
		Me._MinOn2_2.HidePromptOnLeave = True
		Me.MinOn2.SetIndex(Me._MinOn2_2, CType(2, Short))
		Me._MinOn2_2.Location = New System.Drawing.Point(538, 89)
		Me._MinOn2_2.Mask = "99"
		Me._MinOn2_2.Name = "_MinOn2_2"
		Me._MinOn2_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn2_2.TabIndex = 32
		Me._MinOn2_2.Tag = "m"
		Me._MinOn2_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff2_2.AllowPromptAsInput = False
		Me._HourOff2_2.HidePromptOnLeave = True
		Me.HourOff2.SetIndex(Me._HourOff2_2, CType(2, Short))
		Me._HourOff2_2.Location = New System.Drawing.Point(514, 112)
		Me._HourOff2_2.Mask = "99"
		Me._HourOff2_2.Name = "_HourOff2_2"
		Me._HourOff2_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff2_2.TabIndex = 33
		Me._HourOff2_2.Tag = "h"
		Me._HourOff2_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff2_2.AllowPromptAsInput = False
		Me._MinOff2_2.HidePromptOnLeave = True
		Me.MinOff2.SetIndex(Me._MinOff2_2, CType(2, Short))
		Me._MinOff2_2.Location = New System.Drawing.Point(538, 112)
		Me._MinOff2_2.Mask = "99"
		Me._MinOff2_2.Name = "_MinOff2_2"
		Me._MinOff2_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff2_2.TabIndex = 34
		Me._MinOff2_2.Tag = "m"
		Me._MinOff2_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn3_2.AllowPromptAsInput = False
		Me._HourOn3_2.HidePromptOnLeave = True
		Me.HourOn3.SetIndex(Me._HourOn3_2, CType(2, Short))
		Me._HourOn3_2.Location = New System.Drawing.Point(514, 138)
		Me._HourOn3_2.Mask = "99"
		Me._HourOn3_2.Name = "_HourOn3_2"
		Me._HourOn3_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn3_2.TabIndex = 52
		Me._HourOn3_2.Tag = "h"
		Me._HourOn3_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn3_2.AllowPromptAsInput = False
		Me._MinOn3_2.HidePromptOnLeave = True
		Me.MinOn3.SetIndex(Me._MinOn3_2, CType(2, Short))
		Me._MinOn3_2.Location = New System.Drawing.Point(538, 138)
		Me._MinOn3_2.Mask = "99"
		Me._MinOn3_2.Name = "_MinOn3_2"
		Me._MinOn3_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn3_2.TabIndex = 53
		Me._MinOn3_2.Tag = "m"
		Me._MinOn3_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff3_2.AllowPromptAsInput = False
		Me._HourOff3_2.HidePromptOnLeave = True
		Me.HourOff3.SetIndex(Me._HourOff3_2, CType(2, Short))
		Me._HourOff3_2.Location = New System.Drawing.Point(514, 160)
		Me._HourOff3_2.Mask = "99"
		Me._HourOff3_2.Name = "_HourOff3_2"
		Me._HourOff3_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff3_2.TabIndex = 54
		Me._HourOff3_2.Tag = "h"
		Me._HourOff3_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff3_2.AllowPromptAsInput = False
		Me._MinOff3_2.HidePromptOnLeave = True
		Me.MinOff3.SetIndex(Me._MinOff3_2, CType(2, Short))
		Me._MinOff3_2.Location = New System.Drawing.Point(538, 160)
		Me._MinOff3_2.Mask = "99"
		Me._MinOff3_2.Name = "_MinOff3_2"
		Me._MinOff3_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff3_2.TabIndex = 55
		Me._MinOff3_2.Tag = "m"
		Me._MinOff3_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn4_2.AllowPromptAsInput = False
		Me._HourOn4_2.HidePromptOnLeave = True
		Me.HourOn4.SetIndex(Me._HourOn4_2, CType(2, Short))
		Me._HourOn4_2.Location = New System.Drawing.Point(514, 187)
		Me._HourOn4_2.Mask = "99"
		Me._HourOn4_2.Name = "_HourOn4_2"
		Me._HourOn4_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn4_2.TabIndex = 73
		Me._HourOn4_2.Tag = "h"
		Me._HourOn4_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn4_2.AllowPromptAsInput = False
		Me._MinOn4_2.HidePromptOnLeave = True
		Me.MinOn4.SetIndex(Me._MinOn4_2, CType(2, Short))
		Me._MinOn4_2.Location = New System.Drawing.Point(538, 187)
		Me._MinOn4_2.Mask = "99"
		Me._MinOn4_2.Name = "_MinOn4_2"
		Me._MinOn4_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn4_2.TabIndex = 74
		Me._MinOn4_2.Tag = "m"
		Me._MinOn4_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff4_2.AllowPromptAsInput = False
		Me._HourOff4_2.HidePromptOnLeave = True
		Me.HourOff4.SetIndex(Me._HourOff4_2, CType(2, Short))
		Me._HourOff4_2.Location = New System.Drawing.Point(514, 209)
		Me._HourOff4_2.Mask = "99"
		Me._HourOff4_2.Name = "_HourOff4_2"
		Me._HourOff4_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff4_2.TabIndex = 75
		Me._HourOff4_2.Tag = "h"
		Me._HourOff4_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff4_2.AllowPromptAsInput = False
		Me._MinOff4_2.HidePromptOnLeave = True
		Me.MinOff4.SetIndex(Me._MinOff4_2, CType(2, Short))
		Me._MinOff4_2.Location = New System.Drawing.Point(538, 209)
		Me._MinOff4_2.Mask = "99"
		Me._MinOff4_2.Name = "_MinOff4_2"
		Me._MinOff4_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff4_2.TabIndex = 76
		Me._MinOff4_2.Tag = "m"
		Me._MinOff4_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn5_2.AllowPromptAsInput = False
		Me._HourOn5_2.HidePromptOnLeave = True
		Me.HourOn5.SetIndex(Me._HourOn5_2, CType(2, Short))
		Me._HourOn5_2.Location = New System.Drawing.Point(514, 234)
		Me._HourOn5_2.Mask = "99"
		Me._HourOn5_2.Name = "_HourOn5_2"
		Me._HourOn5_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn5_2.TabIndex = 94
		Me._HourOn5_2.Tag = "h"
		Me._HourOn5_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn5_2.AllowPromptAsInput = False
		Me._MinOn5_2.HidePromptOnLeave = True
		Me.MinOn5.SetIndex(Me._MinOn5_2, CType(2, Short))
		Me._MinOn5_2.Location = New System.Drawing.Point(538, 234)
		Me._MinOn5_2.Mask = "99"
		Me._MinOn5_2.Name = "_MinOn5_2"
		Me._MinOn5_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn5_2.TabIndex = 95
		Me._MinOn5_2.Tag = "m"
		Me._MinOn5_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff5_2.AllowPromptAsInput = False
		Me._HourOff5_2.HidePromptOnLeave = True
		Me.HourOff5.SetIndex(Me._HourOff5_2, CType(2, Short))
		Me._HourOff5_2.Location = New System.Drawing.Point(514, 256)
		Me._HourOff5_2.Mask = "99"
		Me._HourOff5_2.Name = "_HourOff5_2"
		Me._HourOff5_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff5_2.TabIndex = 96
		Me._HourOff5_2.Tag = "h"
		Me._HourOff5_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff5_2.AllowPromptAsInput = False
		Me._MinOff5_2.HidePromptOnLeave = True
		Me.MinOff5.SetIndex(Me._MinOff5_2, CType(2, Short))
		Me._MinOff5_2.Location = New System.Drawing.Point(538, 256)
		Me._MinOff5_2.Mask = "99"
		Me._MinOff5_2.Name = "_MinOff5_2"
		Me._MinOff5_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff5_2.TabIndex = 97
		Me._MinOff5_2.Tag = "m"
		Me._MinOff5_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn6_2.AllowPromptAsInput = False
		Me._HourOn6_2.HidePromptOnLeave = True
		Me.HourOn6.SetIndex(Me._HourOn6_2, CType(2, Short))
		Me._HourOn6_2.Location = New System.Drawing.Point(514, 283)
		Me._HourOn6_2.Mask = "99"
		Me._HourOn6_2.Name = "_HourOn6_2"
		Me._HourOn6_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn6_2.TabIndex = 115
		Me._HourOn6_2.Tag = "h"
		Me._HourOn6_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn6_2.AllowPromptAsInput = False
		Me._MinOn6_2.HidePromptOnLeave = True
		Me.MinOn6.SetIndex(Me._MinOn6_2, CType(2, Short))
		Me._MinOn6_2.Location = New System.Drawing.Point(538, 283)
		Me._MinOn6_2.Mask = "99"
		Me._MinOn6_2.Name = "_MinOn6_2"
		Me._MinOn6_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn6_2.TabIndex = 116
		Me._MinOn6_2.Tag = "m"
		Me._MinOn6_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff6_2.AllowPromptAsInput = False
		Me._HourOff6_2.HidePromptOnLeave = True
		Me.HourOff6.SetIndex(Me._HourOff6_2, CType(2, Short))
		Me._HourOff6_2.Location = New System.Drawing.Point(514, 306)
		Me._HourOff6_2.Mask = "99"
		Me._HourOff6_2.Name = "_HourOff6_2"
		Me._HourOff6_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff6_2.TabIndex = 117
		Me._HourOff6_2.Tag = "h"
		Me._HourOff6_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff6_2.AllowPromptAsInput = False
		Me._MinOff6_2.HidePromptOnLeave = True
		Me.MinOff6.SetIndex(Me._MinOff6_2, CType(2, Short))
		Me._MinOff6_2.Location = New System.Drawing.Point(538, 306)
		Me._MinOff6_2.Mask = "99"
		Me._MinOff6_2.Name = "_MinOff6_2"
		Me._MinOff6_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff6_2.TabIndex = 118
		Me._MinOff6_2.Tag = "m"
		Me._MinOff6_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn7_2.AllowPromptAsInput = False
		Me._HourOn7_2.HidePromptOnLeave = True
		Me.HourOn7.SetIndex(Me._HourOn7_2, CType(2, Short))
		Me._HourOn7_2.Location = New System.Drawing.Point(514, 332)
		Me._HourOn7_2.Mask = "99"
		Me._HourOn7_2.Name = "_HourOn7_2"
		Me._HourOn7_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn7_2.TabIndex = 136
		Me._HourOn7_2.Tag = "h"
		Me._HourOn7_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn7_2.AllowPromptAsInput = False
		Me._MinOn7_2.HidePromptOnLeave = True
		Me.MinOn7.SetIndex(Me._MinOn7_2, CType(2, Short))
		Me._MinOn7_2.Location = New System.Drawing.Point(538, 332)
		Me._MinOn7_2.Mask = "99"
		Me._MinOn7_2.Name = "_MinOn7_2"
		Me._MinOn7_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn7_2.TabIndex = 137
		Me._MinOn7_2.Tag = "m"
		Me._MinOn7_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff7_2.AllowPromptAsInput = False
		Me._HourOff7_2.HidePromptOnLeave = True
		Me.HourOff7.SetIndex(Me._HourOff7_2, CType(2, Short))
		Me._HourOff7_2.Location = New System.Drawing.Point(514, 354)
		Me._HourOff7_2.Mask = "99"
		Me._HourOff7_2.Name = "_HourOff7_2"
		Me._HourOff7_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff7_2.TabIndex = 138
		Me._HourOff7_2.Tag = "h"
		Me._HourOff7_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff7_2.AllowPromptAsInput = False
		Me._MinOff7_2.HidePromptOnLeave = True
		Me.MinOff7.SetIndex(Me._MinOff7_2, CType(2, Short))
		Me._MinOff7_2.Location = New System.Drawing.Point(538, 354)
		Me._MinOff7_2.Mask = "99"
		Me._MinOff7_2.Name = "_MinOff7_2"
		Me._MinOff7_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff7_2.TabIndex = 139
		Me._MinOff7_2.Tag = "m"
		Me._MinOff7_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn8_2.AllowPromptAsInput = False
		Me._HourOn8_2.HidePromptOnLeave = True
		Me.HourOn8.SetIndex(Me._HourOn8_2, CType(2, Short))
		Me._HourOn8_2.Location = New System.Drawing.Point(514, 381)
		Me._HourOn8_2.Mask = "99"
		Me._HourOn8_2.Name = "_HourOn8_2"
		Me._HourOn8_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOn8_2.TabIndex = 273
		Me._HourOn8_2.Tag = "h"
		Me._HourOn8_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn8_2.AllowPromptAsInput = False
		Me._MinOn8_2.HidePromptOnLeave = True
		Me.MinOn8.SetIndex(Me._MinOn8_2, CType(2, Short))
		Me._MinOn8_2.Location = New System.Drawing.Point(538, 381)
		Me._MinOn8_2.Mask = "99"
		Me._MinOn8_2.Name = "_MinOn8_2"
		Me._MinOn8_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOn8_2.TabIndex = 274
		Me._MinOn8_2.Tag = "m"
		Me._MinOn8_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff8_2.AllowPromptAsInput = False
		Me._HourOff8_2.HidePromptOnLeave = True
		Me.HourOff8.SetIndex(Me._HourOff8_2, CType(2, Short))
		Me._HourOff8_2.Location = New System.Drawing.Point(514, 404)
		Me._HourOff8_2.Mask = "99"
		Me._HourOff8_2.Name = "_HourOff8_2"
		Me._HourOff8_2.Size = New System.Drawing.Size(21, 20)
		Me._HourOff8_2.TabIndex = 275
		Me._HourOff8_2.Tag = "h"
		Me._HourOff8_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff8_2.AllowPromptAsInput = False
		Me._MinOff8_2.HidePromptOnLeave = True
		Me.MinOff8.SetIndex(Me._MinOff8_2, CType(2, Short))
		Me._MinOff8_2.Location = New System.Drawing.Point(538, 404)
		Me._MinOff8_2.Mask = "99"
		Me._MinOff8_2.Name = "_MinOff8_2"
		Me._MinOff8_2.Size = New System.Drawing.Size(21, 20)
		Me._MinOff8_2.TabIndex = 276
		Me._MinOff8_2.Tag = "m"
		Me._MinOff8_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn2_3.AllowPromptAsInput = False
		Me._HourOn2_3.HidePromptOnLeave = True
		Me.HourOn2.SetIndex(Me._HourOn2_3, CType(3, Short))
		Me._HourOn2_3.Location = New System.Drawing.Point(640, 89)
		Me._HourOn2_3.Mask = "99"
		Me._HourOn2_3.Name = "_HourOn2_3"
		Me._HourOn2_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn2_3.TabIndex = 35
		Me._HourOn2_3.Tag = "h"
		Me._HourOn2_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn2_3.AllowPromptAsInput = False
		Me._MinOn2_3.HidePromptOnLeave = True
		Me.MinOn2.SetIndex(Me._MinOn2_3, CType(3, Short))
		Me._MinOn2_3.Location = New System.Drawing.Point(664, 89)
		Me._MinOn2_3.Mask = "99"
		Me._MinOn2_3.Name = "_MinOn2_3"
		Me._MinOn2_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn2_3.TabIndex = 36
		Me._MinOn2_3.Tag = "m"
		Me._MinOn2_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff2_3.AllowPromptAsInput = False
		Me._HourOff2_3.HidePromptOnLeave = True
		Me.HourOff2.SetIndex(Me._HourOff2_3, CType(3, Short))
		Me._HourOff2_3.Location = New System.Drawing.Point(640, 112)
		Me._HourOff2_3.Mask = "99"
		Me._HourOff2_3.Name = "_HourOff2_3"
		Me._HourOff2_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff2_3.TabIndex = 37
		Me._HourOff2_3.Tag = "h"
		Me._HourOff2_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff2_3.AllowPromptAsInput = False
		Me._MinOff2_3.HidePromptOnLeave = True
		Me.MinOff2.SetIndex(Me._MinOff2_3, CType(3, Short))
		Me._MinOff2_3.Location = New System.Drawing.Point(664, 112)
		Me._MinOff2_3.Mask = "99"
		Me._MinOff2_3.Name = "_MinOff2_3"
		Me._MinOff2_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff2_3.TabIndex = 38
		Me._MinOff2_3.Tag = "m"
		Me._MinOff2_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn3_3.AllowPromptAsInput = False
		Me._HourOn3_3.HidePromptOnLeave = True
		Me.HourOn3.SetIndex(Me._HourOn3_3, CType(3, Short))
		Me._HourOn3_3.Location = New System.Drawing.Point(640, 138)
		Me._HourOn3_3.Mask = "99"
		Me._HourOn3_3.Name = "_HourOn3_3"
		Me._HourOn3_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn3_3.TabIndex = 56
		Me._HourOn3_3.Tag = "h"
		Me._HourOn3_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn3_3.AllowPromptAsInput = False
		Me._MinOn3_3.HidePromptOnLeave = True
		Me.MinOn3.SetIndex(Me._MinOn3_3, CType(3, Short))
		Me._MinOn3_3.Location = New System.Drawing.Point(664, 138)
		Me._MinOn3_3.Mask = "99"
		Me._MinOn3_3.Name = "_MinOn3_3"
		Me._MinOn3_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn3_3.TabIndex = 57
		Me._MinOn3_3.Tag = "m"
		Me._MinOn3_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff3_3.AllowPromptAsInput = False
		Me._HourOff3_3.HidePromptOnLeave = True
		Me.HourOff3.SetIndex(Me._HourOff3_3, CType(3, Short))
		Me._HourOff3_3.Location = New System.Drawing.Point(640, 160)
		Me._HourOff3_3.Mask = "99"
		Me._HourOff3_3.Name = "_HourOff3_3"
		Me._HourOff3_3.Size = New System.Drawing.Size(21, 20)

	End Sub
End Class
