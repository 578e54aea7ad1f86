Partial Class mainWindow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._HourOff3_3.TabIndex = 58
		Me._HourOff3_3.Tag = "h"
		Me._HourOff3_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff3_3.AllowPromptAsInput = False
		Me._MinOff3_3.HidePromptOnLeave = True
		Me.MinOff3.SetIndex(Me._MinOff3_3, CType(3, Short))
		Me._MinOff3_3.Location = New System.Drawing.Point(664, 160)
		Me._MinOff3_3.Mask = "99"
		Me._MinOff3_3.Name = "_MinOff3_3"
		Me._MinOff3_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff3_3.TabIndex = 59
		Me._MinOff3_3.Tag = "m"
		Me._MinOff3_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn4_3.AllowPromptAsInput = False
		Me._HourOn4_3.HidePromptOnLeave = True
		Me.HourOn4.SetIndex(Me._HourOn4_3, CType(3, Short))
		Me._HourOn4_3.Location = New System.Drawing.Point(640, 187)
		Me._HourOn4_3.Mask = "99"
		Me._HourOn4_3.Name = "_HourOn4_3"
		Me._HourOn4_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn4_3.TabIndex = 77
		Me._HourOn4_3.Tag = "h"
		Me._HourOn4_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn4_3.AllowPromptAsInput = False
		Me._MinOn4_3.HidePromptOnLeave = True
		Me.MinOn4.SetIndex(Me._MinOn4_3, CType(3, Short))
		Me._MinOn4_3.Location = New System.Drawing.Point(664, 187)
		Me._MinOn4_3.Mask = "99"
		Me._MinOn4_3.Name = "_MinOn4_3"
		Me._MinOn4_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn4_3.TabIndex = 78
		Me._MinOn4_3.Tag = "m"
		Me._MinOn4_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff4_3.AllowPromptAsInput = False
		Me._HourOff4_3.HidePromptOnLeave = True
		Me.HourOff4.SetIndex(Me._HourOff4_3, CType(3, Short))
		Me._HourOff4_3.Location = New System.Drawing.Point(640, 209)
		Me._HourOff4_3.Mask = "99"
		Me._HourOff4_3.Name = "_HourOff4_3"
		Me._HourOff4_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff4_3.TabIndex = 79
		Me._HourOff4_3.Tag = "h"
		Me._HourOff4_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff4_3.AllowPromptAsInput = False
		Me._MinOff4_3.HidePromptOnLeave = True
		Me.MinOff4.SetIndex(Me._MinOff4_3, CType(3, Short))
		Me._MinOff4_3.Location = New System.Drawing.Point(664, 209)
		Me._MinOff4_3.Mask = "99"
		Me._MinOff4_3.Name = "_MinOff4_3"
		Me._MinOff4_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff4_3.TabIndex = 80
		Me._MinOff4_3.Tag = "m"
		Me._MinOff4_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn5_3.AllowPromptAsInput = False
		Me._HourOn5_3.HidePromptOnLeave = True
		Me.HourOn5.SetIndex(Me._HourOn5_3, CType(3, Short))
		Me._HourOn5_3.Location = New System.Drawing.Point(640, 234)
		Me._HourOn5_3.Mask = "99"
		Me._HourOn5_3.Name = "_HourOn5_3"
		Me._HourOn5_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn5_3.TabIndex = 98
		Me._HourOn5_3.Tag = "h"
		Me._HourOn5_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn5_3.AllowPromptAsInput = False
		Me._MinOn5_3.HidePromptOnLeave = True
		Me.MinOn5.SetIndex(Me._MinOn5_3, CType(3, Short))
		Me._MinOn5_3.Location = New System.Drawing.Point(664, 234)
		Me._MinOn5_3.Mask = "99"
		Me._MinOn5_3.Name = "_MinOn5_3"
		Me._MinOn5_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn5_3.TabIndex = 99
		Me._MinOn5_3.Tag = "m"
		Me._MinOn5_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff5_3.AllowPromptAsInput = False
		Me._HourOff5_3.HidePromptOnLeave = True
		Me.HourOff5.SetIndex(Me._HourOff5_3, CType(3, Short))
		Me._HourOff5_3.Location = New System.Drawing.Point(640, 256)
		Me._HourOff5_3.Mask = "99"
		Me._HourOff5_3.Name = "_HourOff5_3"
		Me._HourOff5_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff5_3.TabIndex = 100
		Me._HourOff5_3.Tag = "h"
		Me._HourOff5_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff5_3.AllowPromptAsInput = False
		Me._MinOff5_3.HidePromptOnLeave = True
		Me.MinOff5.SetIndex(Me._MinOff5_3, CType(3, Short))
		Me._MinOff5_3.Location = New System.Drawing.Point(664, 256)
		Me._MinOff5_3.Mask = "99"
		Me._MinOff5_3.Name = "_MinOff5_3"
		Me._MinOff5_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff5_3.TabIndex = 101
		Me._MinOff5_3.Tag = "m"
		Me._MinOff5_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn6_3.AllowPromptAsInput = False
		Me._HourOn6_3.HidePromptOnLeave = True
		Me.HourOn6.SetIndex(Me._HourOn6_3, CType(3, Short))
		Me._HourOn6_3.Location = New System.Drawing.Point(640, 283)
		Me._HourOn6_3.Mask = "99"
		Me._HourOn6_3.Name = "_HourOn6_3"
		Me._HourOn6_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn6_3.TabIndex = 119
		Me._HourOn6_3.Tag = "h"
		Me._HourOn6_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn6_3.AllowPromptAsInput = False
		Me._MinOn6_3.HidePromptOnLeave = True
		Me.MinOn6.SetIndex(Me._MinOn6_3, CType(3, Short))
		Me._MinOn6_3.Location = New System.Drawing.Point(664, 283)
		Me._MinOn6_3.Mask = "99"
		Me._MinOn6_3.Name = "_MinOn6_3"
		Me._MinOn6_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn6_3.TabIndex = 120
		Me._MinOn6_3.Tag = "m"
		Me._MinOn6_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff6_3.AllowPromptAsInput = False
		Me._HourOff6_3.HidePromptOnLeave = True
		Me.HourOff6.SetIndex(Me._HourOff6_3, CType(3, Short))
		Me._HourOff6_3.Location = New System.Drawing.Point(640, 306)
		Me._HourOff6_3.Mask = "99"
		Me._HourOff6_3.Name = "_HourOff6_3"
		Me._HourOff6_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff6_3.TabIndex = 121
		Me._HourOff6_3.Tag = "h"
		Me._HourOff6_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff6_3.AllowPromptAsInput = False
		Me._MinOff6_3.HidePromptOnLeave = True
		Me.MinOff6.SetIndex(Me._MinOff6_3, CType(3, Short))
		Me._MinOff6_3.Location = New System.Drawing.Point(664, 306)
		Me._MinOff6_3.Mask = "99"
		Me._MinOff6_3.Name = "_MinOff6_3"
		Me._MinOff6_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff6_3.TabIndex = 122
		Me._MinOff6_3.Tag = "m"
		Me._MinOff6_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn7_3.AllowPromptAsInput = False
		Me._HourOn7_3.HidePromptOnLeave = True
		Me.HourOn7.SetIndex(Me._HourOn7_3, CType(3, Short))
		Me._HourOn7_3.Location = New System.Drawing.Point(640, 332)
		Me._HourOn7_3.Mask = "99"
		Me._HourOn7_3.Name = "_HourOn7_3"
		Me._HourOn7_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn7_3.TabIndex = 140
		Me._HourOn7_3.Tag = "h"
		Me._HourOn7_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn7_3.AllowPromptAsInput = False
		Me._MinOn7_3.HidePromptOnLeave = True
		Me.MinOn7.SetIndex(Me._MinOn7_3, CType(3, Short))
		Me._MinOn7_3.Location = New System.Drawing.Point(664, 332)
		Me._MinOn7_3.Mask = "99"
		Me._MinOn7_3.Name = "_MinOn7_3"
		Me._MinOn7_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn7_3.TabIndex = 141
		Me._MinOn7_3.Tag = "m"
		Me._MinOn7_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff7_3.AllowPromptAsInput = False
		Me._HourOff7_3.HidePromptOnLeave = True
		Me.HourOff7.SetIndex(Me._HourOff7_3, CType(3, Short))
		Me._HourOff7_3.Location = New System.Drawing.Point(640, 354)
		Me._HourOff7_3.Mask = "99"
		Me._HourOff7_3.Name = "_HourOff7_3"
		Me._HourOff7_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff7_3.TabIndex = 142
		Me._HourOff7_3.Tag = "h"
		Me._HourOff7_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff7_3.AllowPromptAsInput = False
		Me._MinOff7_3.HidePromptOnLeave = True
		Me.MinOff7.SetIndex(Me._MinOff7_3, CType(3, Short))
		Me._MinOff7_3.Location = New System.Drawing.Point(664, 354)
		Me._MinOff7_3.Mask = "99"
		Me._MinOff7_3.Name = "_MinOff7_3"
		Me._MinOff7_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff7_3.TabIndex = 143
		Me._MinOff7_3.Tag = "m"
		Me._MinOff7_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn8_3.AllowPromptAsInput = False
		Me._HourOn8_3.HidePromptOnLeave = True
		Me.HourOn8.SetIndex(Me._HourOn8_3, CType(3, Short))
		Me._HourOn8_3.Location = New System.Drawing.Point(640, 381)
		Me._HourOn8_3.Mask = "99"
		Me._HourOn8_3.Name = "_HourOn8_3"
		Me._HourOn8_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOn8_3.TabIndex = 301
		Me._HourOn8_3.Tag = "h"
		Me._HourOn8_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn8_3.AllowPromptAsInput = False
		Me._MinOn8_3.HidePromptOnLeave = True
		Me.MinOn8.SetIndex(Me._MinOn8_3, CType(3, Short))
		Me._MinOn8_3.Location = New System.Drawing.Point(664, 381)
		Me._MinOn8_3.Mask = "99"
		Me._MinOn8_3.Name = "_MinOn8_3"
		Me._MinOn8_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOn8_3.TabIndex = 302
		Me._MinOn8_3.Tag = "m"
		Me._MinOn8_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff8_3.AllowPromptAsInput = False
		Me._HourOff8_3.HidePromptOnLeave = True
		Me.HourOff8.SetIndex(Me._HourOff8_3, CType(3, Short))
		Me._HourOff8_3.Location = New System.Drawing.Point(640, 404)
		Me._HourOff8_3.Mask = "99"
		Me._HourOff8_3.Name = "_HourOff8_3"
		Me._HourOff8_3.Size = New System.Drawing.Size(21, 20)
		Me._HourOff8_3.TabIndex = 303
		Me._HourOff8_3.Tag = "h"
		Me._HourOff8_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff8_3.AllowPromptAsInput = False
		Me._MinOff8_3.HidePromptOnLeave = True
		Me.MinOff8.SetIndex(Me._MinOff8_3, CType(3, Short))
		Me._MinOff8_3.Location = New System.Drawing.Point(664, 404)
		Me._MinOff8_3.Mask = "99"
		Me._MinOff8_3.Name = "_MinOff8_3"
		Me._MinOff8_3.Size = New System.Drawing.Size(21, 20)
		Me._MinOff8_3.TabIndex = 304
		Me._MinOff8_3.Tag = "m"
		Me._MinOff8_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn2_4.AllowPromptAsInput = False
		Me._HourOn2_4.HidePromptOnLeave = True
		Me.HourOn2.SetIndex(Me._HourOn2_4, CType(4, Short))
		Me._HourOn2_4.Location = New System.Drawing.Point(764, 89)
		Me._HourOn2_4.Mask = "99"
		Me._HourOn2_4.Name = "_HourOn2_4"
		Me._HourOn2_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn2_4.TabIndex = 39
		Me._HourOn2_4.Tag = "h"
		Me._HourOn2_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn2_4.AllowPromptAsInput = False
		Me._MinOn2_4.HidePromptOnLeave = True
		Me.MinOn2.SetIndex(Me._MinOn2_4, CType(4, Short))
		Me._MinOn2_4.Location = New System.Drawing.Point(788, 89)
		Me._MinOn2_4.Mask = "99"
		Me._MinOn2_4.Name = "_MinOn2_4"
		Me._MinOn2_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn2_4.TabIndex = 40
		Me._MinOn2_4.Tag = "m"
		Me._MinOn2_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff2_4.AllowPromptAsInput = False
		Me._HourOff2_4.HidePromptOnLeave = True
		Me.HourOff2.SetIndex(Me._HourOff2_4, CType(4, Short))
		Me._HourOff2_4.Location = New System.Drawing.Point(764, 112)
		Me._HourOff2_4.Mask = "99"
		Me._HourOff2_4.Name = "_HourOff2_4"
		Me._HourOff2_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff2_4.TabIndex = 41
		Me._HourOff2_4.Tag = "h"
		Me._HourOff2_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff2_4.AllowPromptAsInput = False
		Me._MinOff2_4.HidePromptOnLeave = True
		Me.MinOff2.SetIndex(Me._MinOff2_4, CType(4, Short))
		Me._MinOff2_4.Location = New System.Drawing.Point(788, 112)
		Me._MinOff2_4.Mask = "99"
		Me._MinOff2_4.Name = "_MinOff2_4"
		Me._MinOff2_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff2_4.TabIndex = 42
		Me._MinOff2_4.Tag = "m"
		Me._MinOff2_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn3_4.AllowPromptAsInput = False
		Me._HourOn3_4.HidePromptOnLeave = True
		Me.HourOn3.SetIndex(Me._HourOn3_4, CType(4, Short))
		Me._HourOn3_4.Location = New System.Drawing.Point(764, 138)
		Me._HourOn3_4.Mask = "99"
		Me._HourOn3_4.Name = "_HourOn3_4"
		Me._HourOn3_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn3_4.TabIndex = 60
		Me._HourOn3_4.Tag = "h"
		Me._HourOn3_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn3_4.AllowPromptAsInput = False
		Me._MinOn3_4.HidePromptOnLeave = True
		Me.MinOn3.SetIndex(Me._MinOn3_4, CType(4, Short))
		Me._MinOn3_4.Location = New System.Drawing.Point(788, 138)
		Me._MinOn3_4.Mask = "99"
		Me._MinOn3_4.Name = "_MinOn3_4"
		Me._MinOn3_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn3_4.TabIndex = 61
		Me._MinOn3_4.Tag = "m"
		Me._MinOn3_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff3_4.AllowPromptAsInput = False
		Me._HourOff3_4.HidePromptOnLeave = True
		Me.HourOff3.SetIndex(Me._HourOff3_4, CType(4, Short))
		Me._HourOff3_4.Location = New System.Drawing.Point(764, 160)
		Me._HourOff3_4.Mask = "99"
		Me._HourOff3_4.Name = "_HourOff3_4"
		Me._HourOff3_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff3_4.TabIndex = 62
		Me._HourOff3_4.Tag = "h"
		Me._HourOff3_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff3_4.AllowPromptAsInput = False
		Me._MinOff3_4.HidePromptOnLeave = True
		Me.MinOff3.SetIndex(Me._MinOff3_4, CType(4, Short))
		Me._MinOff3_4.Location = New System.Drawing.Point(788, 160)
		Me._MinOff3_4.Mask = "99"
		Me._MinOff3_4.Name = "_MinOff3_4"
		Me._MinOff3_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff3_4.TabIndex = 63
		Me._MinOff3_4.Tag = "m"
		Me._MinOff3_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn4_4.AllowPromptAsInput = False
		Me._HourOn4_4.HidePromptOnLeave = True
		Me.HourOn4.SetIndex(Me._HourOn4_4, CType(4, Short))
		Me._HourOn4_4.Location = New System.Drawing.Point(764, 187)
		Me._HourOn4_4.Mask = "99"
		Me._HourOn4_4.Name = "_HourOn4_4"
		Me._HourOn4_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn4_4.TabIndex = 81
		Me._HourOn4_4.Tag = "h"
		Me._HourOn4_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn4_4.AllowPromptAsInput = False
		Me._MinOn4_4.HidePromptOnLeave = True
		Me.MinOn4.SetIndex(Me._MinOn4_4, CType(4, Short))
		Me._MinOn4_4.Location = New System.Drawing.Point(788, 187)
		Me._MinOn4_4.Mask = "99"
		Me._MinOn4_4.Name = "_MinOn4_4"
		Me._MinOn4_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn4_4.TabIndex = 82
		Me._MinOn4_4.Tag = "m"
		Me._MinOn4_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff4_4.AllowPromptAsInput = False
		Me._HourOff4_4.HidePromptOnLeave = True
		Me.HourOff4.SetIndex(Me._HourOff4_4, CType(4, Short))
		Me._HourOff4_4.Location = New System.Drawing.Point(764, 209)
		Me._HourOff4_4.Mask = "99"
		Me._HourOff4_4.Name = "_HourOff4_4"
		Me._HourOff4_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff4_4.TabIndex = 83
		Me._HourOff4_4.Tag = "h"
		Me._HourOff4_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff4_4.AllowPromptAsInput = False
		Me._MinOff4_4.HidePromptOnLeave = True
		Me.MinOff4.SetIndex(Me._MinOff4_4, CType(4, Short))
		Me._MinOff4_4.Location = New System.Drawing.Point(788, 209)
		Me._MinOff4_4.Mask = "99"
		Me._MinOff4_4.Name = "_MinOff4_4"
		Me._MinOff4_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff4_4.TabIndex = 84
		Me._MinOff4_4.Tag = "m"
		Me._MinOff4_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn5_4.AllowPromptAsInput = False
		Me._HourOn5_4.HidePromptOnLeave = True
		Me.HourOn5.SetIndex(Me._HourOn5_4, CType(4, Short))
		Me._HourOn5_4.Location = New System.Drawing.Point(764, 234)
		Me._HourOn5_4.Mask = "99"
		Me._HourOn5_4.Name = "_HourOn5_4"
		Me._HourOn5_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn5_4.TabIndex = 102
		Me._HourOn5_4.Tag = "h"
		Me._HourOn5_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn5_4.AllowPromptAsInput = False
		Me._MinOn5_4.HidePromptOnLeave = True
		Me.MinOn5.SetIndex(Me._MinOn5_4, CType(4, Short))
		Me._MinOn5_4.Location = New System.Drawing.Point(788, 234)
		Me._MinOn5_4.Mask = "99"
		Me._MinOn5_4.Name = "_MinOn5_4"
		Me._MinOn5_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn5_4.TabIndex = 103
		Me._MinOn5_4.Tag = "m"
		Me._MinOn5_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff5_4.AllowPromptAsInput = False
		Me._HourOff5_4.HidePromptOnLeave = True
		Me.HourOff5.SetIndex(Me._HourOff5_4, CType(4, Short))
		Me._HourOff5_4.Location = New System.Drawing.Point(764, 256)
		Me._HourOff5_4.Mask = "99"
		Me._HourOff5_4.Name = "_HourOff5_4"
		Me._HourOff5_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff5_4.TabIndex = 104
		Me._HourOff5_4.Tag = "h"
		Me._HourOff5_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff5_4.AllowPromptAsInput = False
		Me._MinOff5_4.HidePromptOnLeave = True
		Me.MinOff5.SetIndex(Me._MinOff5_4, CType(4, Short))
		Me._MinOff5_4.Location = New System.Drawing.Point(788, 256)
		Me._MinOff5_4.Mask = "99"
		Me._MinOff5_4.Name = "_MinOff5_4"
		Me._MinOff5_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff5_4.TabIndex = 105
		Me._MinOff5_4.Tag = "m"
		Me._MinOff5_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn6_4.AllowPromptAsInput = False
		Me._HourOn6_4.HidePromptOnLeave = True
		Me.HourOn6.SetIndex(Me._HourOn6_4, CType(4, Short))
		Me._HourOn6_4.Location = New System.Drawing.Point(764, 283)
		Me._HourOn6_4.Mask = "99"
		Me._HourOn6_4.Name = "_HourOn6_4"
		Me._HourOn6_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn6_4.TabIndex = 123
		Me._HourOn6_4.Tag = "h"
		Me._HourOn6_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn6_4.AllowPromptAsInput = False
		Me._MinOn6_4.HidePromptOnLeave = True
		Me.MinOn6.SetIndex(Me._MinOn6_4, CType(4, Short))
		Me._MinOn6_4.Location = New System.Drawing.Point(788, 283)
		Me._MinOn6_4.Mask = "99"
		Me._MinOn6_4.Name = "_MinOn6_4"
		Me._MinOn6_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn6_4.TabIndex = 124
		Me._MinOn6_4.Tag = "m"
		Me._MinOn6_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff6_4.AllowPromptAsInput = False
		Me._HourOff6_4.HidePromptOnLeave = True
		Me.HourOff6.SetIndex(Me._HourOff6_4, CType(4, Short))
		Me._HourOff6_4.Location = New System.Drawing.Point(764, 306)
		Me._HourOff6_4.Mask = "99"
		Me._HourOff6_4.Name = "_HourOff6_4"
		Me._HourOff6_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff6_4.TabIndex = 125
		Me._HourOff6_4.Tag = "h"
		Me._HourOff6_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff6_4.AllowPromptAsInput = False
		Me._MinOff6_4.HidePromptOnLeave = True
		Me.MinOff6.SetIndex(Me._MinOff6_4, CType(4, Short))
		Me._MinOff6_4.Location = New System.Drawing.Point(788, 306)
		Me._MinOff6_4.Mask = "99"
		Me._MinOff6_4.Name = "_MinOff6_4"
		Me._MinOff6_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff6_4.TabIndex = 126
		Me._MinOff6_4.Tag = "m"
		Me._MinOff6_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn7_4.AllowPromptAsInput = False
		Me._HourOn7_4.HidePromptOnLeave = True
		Me.HourOn7.SetIndex(Me._HourOn7_4, CType(4, Short))
		Me._HourOn7_4.Location = New System.Drawing.Point(764, 332)
		Me._HourOn7_4.Mask = "99"
		Me._HourOn7_4.Name = "_HourOn7_4"
		Me._HourOn7_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn7_4.TabIndex = 144
		Me._HourOn7_4.Tag = "h"
		Me._HourOn7_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn7_4.AllowPromptAsInput = False
		Me._MinOn7_4.HidePromptOnLeave = True
		Me.MinOn7.SetIndex(Me._MinOn7_4, CType(4, Short))
		Me._MinOn7_4.Location = New System.Drawing.Point(788, 332)
		Me._MinOn7_4.Mask = "99"
		Me._MinOn7_4.Name = "_MinOn7_4"
		Me._MinOn7_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn7_4.TabIndex = 145
		Me._MinOn7_4.Tag = "m"
		Me._MinOn7_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff7_4.AllowPromptAsInput = False
		Me._HourOff7_4.HidePromptOnLeave = True
		Me.HourOff7.SetIndex(Me._HourOff7_4, CType(4, Short))
		Me._HourOff7_4.Location = New System.Drawing.Point(764, 354)
		Me._HourOff7_4.Mask = "99"
		Me._HourOff7_4.Name = "_HourOff7_4"
		Me._HourOff7_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff7_4.TabIndex = 146
		Me._HourOff7_4.Tag = "h"
		Me._HourOff7_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff7_4.AllowPromptAsInput = False
		Me._MinOff7_4.HidePromptOnLeave = True
		Me.MinOff7.SetIndex(Me._MinOff7_4, CType(4, Short))
		Me._MinOff7_4.Location = New System.Drawing.Point(788, 354)
		Me._MinOff7_4.Mask = "99"
		Me._MinOff7_4.Name = "_MinOff7_4"
		Me._MinOff7_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff7_4.TabIndex = 147
		Me._MinOff7_4.Tag = "m"
		Me._MinOff7_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOn8_4.AllowPromptAsInput = False
		Me._HourOn8_4.HidePromptOnLeave = True
		Me.HourOn8.SetIndex(Me._HourOn8_4, CType(4, Short))
		Me._HourOn8_4.Location = New System.Drawing.Point(764, 381)
		Me._HourOn8_4.Mask = "99"
		Me._HourOn8_4.Name = "_HourOn8_4"
		Me._HourOn8_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOn8_4.TabIndex = 329
		Me._HourOn8_4.Tag = "h"
		Me._HourOn8_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOn8_4.AllowPromptAsInput = False
		Me._MinOn8_4.HidePromptOnLeave = True
		Me.MinOn8.SetIndex(Me._MinOn8_4, CType(4, Short))
		Me._MinOn8_4.Location = New System.Drawing.Point(788, 381)
		Me._MinOn8_4.Mask = "99"
		Me._MinOn8_4.Name = "_MinOn8_4"
		Me._MinOn8_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOn8_4.TabIndex = 330
		Me._MinOn8_4.Tag = "m"
		Me._MinOn8_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._HourOff8_4.AllowPromptAsInput = False
		Me._HourOff8_4.HidePromptOnLeave = True
		Me.HourOff8.SetIndex(Me._HourOff8_4, CType(4, Short))
		Me._HourOff8_4.Location = New System.Drawing.Point(764, 404)
		Me._HourOff8_4.Mask = "99"
		Me._HourOff8_4.Name = "_HourOff8_4"
		Me._HourOff8_4.Size = New System.Drawing.Size(21, 20)
		Me._HourOff8_4.TabIndex = 331
		Me._HourOff8_4.Tag = "h"
		Me._HourOff8_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me._MinOff8_4.AllowPromptAsInput = False
		Me._MinOff8_4.HidePromptOnLeave = True
		Me.MinOff8.SetIndex(Me._MinOff8_4, CType(4, Short))
		Me._MinOff8_4.Location = New System.Drawing.Point(788, 404)
		Me._MinOff8_4.Mask = "99"
		Me._MinOff8_4.Name = "_MinOff8_4"
		Me._MinOff8_4.Size = New System.Drawing.Size(21, 20)
		Me._MinOff8_4.TabIndex = 332
		Me._MinOff8_4.Tag = "m"
		Me._MinOff8_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(26, 34)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(113, 17)
		Me.Label2.TabIndex = 422
		Me.Label2.Text = "Description :"
		Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
		Me._Label6_0.Location = New System.Drawing.Point(245, 42)
		Me._Label6_0.Name = "_Label6_0"
		Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_0.Size = New System.Drawing.Size(26, 17)
		Me._Label6_0.TabIndex = 413
		Me._Label6_0.Text = "On"
		Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
		Me._Label6_1.Location = New System.Drawing.Point(245, 66)
		Me._Label6_1.Name = "_Label6_1"
		Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_1.Size = New System.Drawing.Size(26, 17)
		Me._Label6_1.TabIndex = 412
		Me._Label6_1.Text = "Off"
		Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
		Me._Label6_2.Location = New System.Drawing.Point(364, 66)
		Me._Label6_2.Name = "_Label6_2"
		Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_2.Size = New System.Drawing.Size(27, 17)
		Me._Label6_2.TabIndex = 411
		Me._Label6_2.Text = "Off"
		Me._Label6_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
		Me._Label6_3.Location = New System.Drawing.Point(364, 42)
		Me._Label6_3.Name = "_Label6_3"
		Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_3.Size = New System.Drawing.Size(27, 17)
		Me._Label6_3.TabIndex = 410
		Me._Label6_3.Text = "On"
		Me._Label6_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
		Me._Label6_4.Location = New System.Drawing.Point(490, 65)
		Me._Label6_4.Name = "_Label6_4"
		Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_4.Size = New System.Drawing.Size(25, 17)
		Me._Label6_4.TabIndex = 409
		Me._Label6_4.Text = "Off"
		Me._Label6_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
		Me._Label6_5.Location = New System.Drawing.Point(490, 42)
		Me._Label6_5.Name = "_Label6_5"
		Me._Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_5.Size = New System.Drawing.Size(25, 17)
		Me._Label6_5.TabIndex = 408
		Me._Label6_5.Text = "On"
		Me._Label6_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
		Me._Label6_6.Location = New System.Drawing.Point(616, 65)
		Me._Label6_6.Name = "_Label6_6"
		Me._Label6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_6.Size = New System.Drawing.Size(27, 17)
		Me._Label6_6.TabIndex = 407
		Me._Label6_6.Text = "Off"
		Me._Label6_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
		Me._Label6_7.Location = New System.Drawing.Point(616, 42)
		Me._Label6_7.Name = "_Label6_7"
		Me._Label6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_7.Size = New System.Drawing.Size(27, 17)
		Me._Label6_7.TabIndex = 406
		Me._Label6_7.Text = "On"
		Me._Label6_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_8, CType(8, Short))
		Me._Label6_8.Location = New System.Drawing.Point(740, 65)
		Me._Label6_8.Name = "_Label6_8"
		Me._Label6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_8.Size = New System.Drawing.Size(26, 17)
		Me._Label6_8.TabIndex = 405
		Me._Label6_8.Text = "Off"
		Me._Label6_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_9, CType(9, Short))
		Me._Label6_9.Location = New System.Drawing.Point(740, 42)
		Me._Label6_9.Name = "_Label6_9"
		Me._Label6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_9.Size = New System.Drawing.Size(26, 17)
		Me._Label6_9.TabIndex = 404
		Me._Label6_9.Text = "On"
		Me._Label6_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_10, CType(10, Short))
		Me._Label6_10.Location = New System.Drawing.Point(245, 117)
		Me._Label6_10.Name = "_Label6_10"
		Me._Label6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_10.Size = New System.Drawing.Size(26, 17)
		Me._Label6_10.TabIndex = 403
		Me._Label6_10.Text = "Off"
		Me._Label6_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_11, CType(11, Short))
		Me._Label6_11.Location = New System.Drawing.Point(245, 93)
		Me._Label6_11.Name = "_Label6_11"
		Me._Label6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_11.Size = New System.Drawing.Size(26, 17)
		Me._Label6_11.TabIndex = 402
		Me._Label6_11.Text = "On"
		Me._Label6_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_12, CType(12, Short))
		Me._Label6_12.Location = New System.Drawing.Point(245, 166)
		Me._Label6_12.Name = "_Label6_12"
		Me._Label6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_12.Size = New System.Drawing.Size(26, 13)
		Me._Label6_12.TabIndex = 401
		Me._Label6_12.Text = "Off"
		Me._Label6_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_13, CType(13, Short))
		Me._Label6_13.Location = New System.Drawing.Point(245, 142)
		Me._Label6_13.Name = "_Label6_13"
		Me._Label6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_13.Size = New System.Drawing.Size(26, 17)
		Me._Label6_13.TabIndex = 400
		Me._Label6_13.Text = "On"
		Me._Label6_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_14, CType(14, Short))
		Me._Label6_14.Location = New System.Drawing.Point(245, 213)
		Me._Label6_14.Name = "_Label6_14"
		Me._Label6_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_14.Size = New System.Drawing.Size(26, 17)
		Me._Label6_14.TabIndex = 399
		Me._Label6_14.Text = "Off"
		Me._Label6_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_15, CType(15, Short))
		Me._Label6_15.Location = New System.Drawing.Point(245, 189)
		Me._Label6_15.Name = "_Label6_15"
		Me._Label6_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_15.Size = New System.Drawing.Size(26, 17)
		Me._Label6_15.TabIndex = 398
		Me._Label6_15.Text = "On"
		Me._Label6_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_16, CType(16, Short))
		Me._Label6_16.Location = New System.Drawing.Point(245, 262)
		Me._Label6_16.Name = "_Label6_16"
		Me._Label6_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_16.Size = New System.Drawing.Size(26, 17)
		Me._Label6_16.TabIndex = 397
		Me._Label6_16.Text = "Off"
		Me._Label6_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_17, CType(17, Short))
		Me._Label6_17.Location = New System.Drawing.Point(245, 238)
		Me._Label6_17.Name = "_Label6_17"
		Me._Label6_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_17.Size = New System.Drawing.Size(26, 17)
		Me._Label6_17.TabIndex = 396
		Me._Label6_17.Text = "On"
		Me._Label6_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_18, CType(18, Short))
		Me._Label6_18.Location = New System.Drawing.Point(245, 312)
		Me._Label6_18.Name = "_Label6_18"
		Me._Label6_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_18.Size = New System.Drawing.Size(26, 17)
		Me._Label6_18.TabIndex = 395
		Me._Label6_18.Text = "Off"
		Me._Label6_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_19, CType(19, Short))
		Me._Label6_19.Location = New System.Drawing.Point(245, 288)
		Me._Label6_19.Name = "_Label6_19"
		Me._Label6_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_19.Size = New System.Drawing.Size(26, 17)
		Me._Label6_19.TabIndex = 394
		Me._Label6_19.Text = "On"
		Me._Label6_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_20, CType(20, Short))
		Me._Label6_20.Location = New System.Drawing.Point(245, 361)
		Me._Label6_20.Name = "_Label6_20"
		Me._Label6_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_20.Size = New System.Drawing.Size(26, 13)
		Me._Label6_20.TabIndex = 393
		Me._Label6_20.Text = "Off"
		Me._Label6_21.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_21, CType(21, Short))
		Me._Label6_21.Location = New System.Drawing.Point(245, 337)
		Me._Label6_21.Name = "_Label6_21"
		Me._Label6_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_21.Size = New System.Drawing.Size(26, 17)
		Me._Label6_21.TabIndex = 392
		Me._Label6_21.Text = "On"
		Me._Label6_22.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_22, CType(22, Short))
		Me._Label6_22.Location = New System.Drawing.Point(245, 409)
		Me._Label6_22.Name = "_Label6_22"
		Me._Label6_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_22.Size = New System.Drawing.Size(26, 17)
		Me._Label6_22.TabIndex = 391
		Me._Label6_22.Text = "Off"
		Me._Label6_23.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_23, CType(23, Short))
		Me._Label6_23.Location = New System.Drawing.Point(245, 382)
		Me._Label6_23.Name = "_Label6_23"
		Me._Label6_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_23.Size = New System.Drawing.Size(26, 17)
		Me._Label6_23.TabIndex = 390
		Me._Label6_23.Text = "On"
		Me._Label6_24.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_24, CType(24, Short))
		Me._Label6_24.Location = New System.Drawing.Point(364, 117)
		Me._Label6_24.Name = "_Label6_24"
		Me._Label6_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_24.Size = New System.Drawing.Size(27, 17)
		Me._Label6_24.TabIndex = 389
		Me._Label6_24.Text = "Off"
		Me._Label6_25.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_25, CType(25, Short))
		Me._Label6_25.Location = New System.Drawing.Point(364, 93)
		Me._Label6_25.Name = "_Label6_25"
		Me._Label6_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_25.Size = New System.Drawing.Size(27, 16)
		Me._Label6_25.TabIndex = 388
		Me._Label6_25.Text = "On"
		Me._Label6_26.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_26, CType(26, Short))
		Me._Label6_26.Location = New System.Drawing.Point(364, 166)
		Me._Label6_26.Name = "_Label6_26"
		Me._Label6_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_26.Size = New System.Drawing.Size(27, 13)
		Me._Label6_26.TabIndex = 387
		Me._Label6_26.Text = "Off"
		Me._Label6_27.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_27, CType(27, Short))
		Me._Label6_27.Location = New System.Drawing.Point(364, 142)
		Me._Label6_27.Name = "_Label6_27"
		Me._Label6_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_27.Size = New System.Drawing.Size(27, 17)
		Me._Label6_27.TabIndex = 386
		Me._Label6_27.Text = "On"
		Me._Label6_28.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_28, CType(28, Short))
		Me._Label6_28.Location = New System.Drawing.Point(364, 213)
		Me._Label6_28.Name = "_Label6_28"
		Me._Label6_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_28.Size = New System.Drawing.Size(27, 17)
		Me._Label6_28.TabIndex = 385
		Me._Label6_28.Text = "Off"
		Me._Label6_29.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_29, CType(29, Short))
		Me._Label6_29.Location = New System.Drawing.Point(364, 189)
		Me._Label6_29.Name = "_Label6_29"
		Me._Label6_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_29.Size = New System.Drawing.Size(27, 17)
		Me._Label6_29.TabIndex = 384
		Me._Label6_29.Text = "On"
		Me._Label6_30.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_30, CType(30, Short))
		Me._Label6_30.Location = New System.Drawing.Point(364, 262)
		Me._Label6_30.Name = "_Label6_30"
		Me._Label6_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_30.Size = New System.Drawing.Size(27, 17)
		Me._Label6_30.TabIndex = 383
		Me._Label6_30.Text = "Off"
		Me._Label6_31.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_31, CType(31, Short))
		Me._Label6_31.Location = New System.Drawing.Point(364, 238)
		Me._Label6_31.Name = "_Label6_31"
		Me._Label6_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_31.Size = New System.Drawing.Size(27, 17)
		Me._Label6_31.TabIndex = 382
		Me._Label6_31.Text = "On"
		Me._Label6_32.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_32, CType(32, Short))
		Me._Label6_32.Location = New System.Drawing.Point(364, 312)
		Me._Label6_32.Name = "_Label6_32"
		Me._Label6_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_32.Size = New System.Drawing.Size(27, 17)
		Me._Label6_32.TabIndex = 381
		Me._Label6_32.Text = "Off"
		Me._Label6_33.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_33, CType(33, Short))
		Me._Label6_33.Location = New System.Drawing.Point(364, 288)
		Me._Label6_33.Name = "_Label6_33"
		Me._Label6_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_33.Size = New System.Drawing.Size(27, 17)
		Me._Label6_33.TabIndex = 380
		Me._Label6_33.Text = "On"
		Me._Label6_34.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_34, CType(34, Short))
		Me._Label6_34.Location = New System.Drawing.Point(364, 361)
		Me._Label6_34.Name = "_Label6_34"
		Me._Label6_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_34.Size = New System.Drawing.Size(27, 14)
		Me._Label6_34.TabIndex = 379
		Me._Label6_34.Text = "Off"
		Me._Label6_35.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_35, CType(35, Short))
		Me._Label6_35.Location = New System.Drawing.Point(364, 337)
		Me._Label6_35.Name = "_Label6_35"
		Me._Label6_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_35.Size = New System.Drawing.Size(27, 17)
		Me._Label6_35.TabIndex = 378
		Me._Label6_35.Text = "On"
		Me._Label6_36.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_36, CType(36, Short))
		Me._Label6_36.Location = New System.Drawing.Point(364, 409)
		Me._Label6_36.Name = "_Label6_36"
		Me._Label6_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_36.Size = New System.Drawing.Size(27, 17)
		Me._Label6_36.TabIndex = 377
		Me._Label6_36.Text = "Off"
		Me._Label6_37.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_37, CType(37, Short))
		Me._Label6_37.Location = New System.Drawing.Point(364, 382)
		Me._Label6_37.Name = "_Label6_37"
		Me._Label6_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_37.Size = New System.Drawing.Size(27, 17)
		Me._Label6_37.TabIndex = 376
		Me._Label6_37.Text = "On"
		Me._Label6_38.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_38, CType(38, Short))
		Me._Label6_38.Location = New System.Drawing.Point(490, 116)
		Me._Label6_38.Name = "_Label6_38"
		Me._Label6_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_38.Size = New System.Drawing.Size(25, 17)
		Me._Label6_38.TabIndex = 375
	End Sub
#End Region 
End Class
