Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
        Me.btnFAULTtwo_LIVE_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_6.TabIndex = 100
        Me.btnFAULTtwo_LIVE_6.Text = "--"
        Me.btnFAULTtwo_LIVE_6.UseVisualStyleBackColor = false
        Me.btnFAULTtwo_LIVE_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_7.Location = New System.Drawing.Point(176, 37)
        Me.btnFAULTtwo_LIVE_7.Name = "btnFAULTtwo_LIVE_7"
        Me.btnFAULTtwo_LIVE_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_7.TabIndex = 99
        Me.btnFAULTtwo_LIVE_7.Text = "--"
        Me.btnFAULTtwo_LIVE_7.UseVisualStyleBackColor = false
        Me.btnRead106.Location = New System.Drawing.Point(263, 230)
        Me.btnRead106.Name = "btnRead106"
        Me.btnRead106.Size = New System.Drawing.Size(48, 21)
        Me.btnRead106.TabIndex = 98
        Me.btnRead106.Text = "Read"
        Me.btnRead106.UseVisualStyleBackColor = true
        Me.btnWrite106.Location = New System.Drawing.Point(263, 258)
        Me.btnWrite106.Name = "btnWrite106"
        Me.btnWrite106.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite106.TabIndex = 97
        Me.btnWrite106.Text = "Write"
        Me.btnWrite106.UseVisualStyleBackColor = true
        Me.cboFAULTtwo_CONFIG_7.Location = New System.Drawing.Point(249, 37)
        Me.cboFAULTtwo_CONFIG_7.Name = "cboFAULTtwo_CONFIG_7"
        Me.cboFAULTtwo_CONFIG_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_7.TabIndex = 96
        Me.cboFAULTtwo_CONFIG_0.Location = New System.Drawing.Point(249, 198)
        Me.cboFAULTtwo_CONFIG_0.Name = "cboFAULTtwo_CONFIG_0"
        Me.cboFAULTtwo_CONFIG_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_0.TabIndex = 95
        Me.cboFAULTtwo_CONFIG_1.Location = New System.Drawing.Point(249, 175)
        Me.cboFAULTtwo_CONFIG_1.Name = "cboFAULTtwo_CONFIG_1"
        Me.cboFAULTtwo_CONFIG_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_1.TabIndex = 94
        Me.cboFAULTtwo_CONFIG_2.Location = New System.Drawing.Point(249, 152)
        Me.cboFAULTtwo_CONFIG_2.Name = "cboFAULTtwo_CONFIG_2"
        Me.cboFAULTtwo_CONFIG_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_2.TabIndex = 93
        Me.cboFAULTtwo_CONFIG_3.Location = New System.Drawing.Point(249, 129)
        Me.cboFAULTtwo_CONFIG_3.Name = "cboFAULTtwo_CONFIG_3"
        Me.cboFAULTtwo_CONFIG_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_3.TabIndex = 92
        Me.cboFAULTtwo_CONFIG_4.Location = New System.Drawing.Point(249, 106)
        Me.cboFAULTtwo_CONFIG_4.Name = "cboFAULTtwo_CONFIG_4"
        Me.cboFAULTtwo_CONFIG_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_4.TabIndex = 91
        Me.cboFAULTtwo_CONFIG_5.Location = New System.Drawing.Point(249, 83)
        Me.cboFAULTtwo_CONFIG_5.Name = "cboFAULTtwo_CONFIG_5"
        Me.cboFAULTtwo_CONFIG_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_5.TabIndex = 90
        Me.cboFAULTtwo_CONFIG_6.Location = New System.Drawing.Point(249, 60)
        Me.cboFAULTtwo_CONFIG_6.Name = "cboFAULTtwo_CONFIG_6"
        Me.cboFAULTtwo_CONFIG_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_6.TabIndex = 89
        Me.Label272.AutoSize = true
        Me.Label272.Location = New System.Drawing.Point(246, 21)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(70, 13)
        Me.Label272.TabIndex = 88
        Me.Label272.Text = "Config (0x6A)"
        Me.btnRead101.Location = New System.Drawing.Point(342, 230)
        Me.btnRead101.Name = "btnRead101"
        Me.btnRead101.Size = New System.Drawing.Size(48, 21)
        Me.btnRead101.TabIndex = 76
        Me.btnRead101.Text = "Read"
        Me.btnRead101.UseVisualStyleBackColor = true
        Me.btnWrite101.Location = New System.Drawing.Point(342, 258)
        Me.btnWrite101.Name = "btnWrite101"
        Me.btnWrite101.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite101.TabIndex = 75
        Me.btnWrite101.Text = "Write"
        Me.btnWrite101.UseVisualStyleBackColor = true
        Me.cboFAULTtwo_MASK_7.Location = New System.Drawing.Point(328, 37)
        Me.cboFAULTtwo_MASK_7.Name = "cboFAULTtwo_MASK_7"
        Me.cboFAULTtwo_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_7.TabIndex = 74
        Me.cboFAULTtwo_MASK_0.Location = New System.Drawing.Point(328, 198)
        Me.cboFAULTtwo_MASK_0.Name = "cboFAULTtwo_MASK_0"
        Me.cboFAULTtwo_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_0.TabIndex = 73
        Me.cboFAULTtwo_MASK_1.Location = New System.Drawing.Point(328, 175)
        Me.cboFAULTtwo_MASK_1.Name = "cboFAULTtwo_MASK_1"
        Me.cboFAULTtwo_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_1.TabIndex = 72
        Me.cboFAULTtwo_MASK_2.Location = New System.Drawing.Point(328, 152)
        Me.cboFAULTtwo_MASK_2.Name = "cboFAULTtwo_MASK_2"
        Me.cboFAULTtwo_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_2.TabIndex = 71
        Me.cboFAULTtwo_MASK_3.Location = New System.Drawing.Point(328, 129)
        Me.cboFAULTtwo_MASK_3.Name = "cboFAULTtwo_MASK_3"
        Me.cboFAULTtwo_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_3.TabIndex = 70
        Me.cboFAULTtwo_MASK_4.Location = New System.Drawing.Point(328, 106)
        Me.cboFAULTtwo_MASK_4.Name = "cboFAULTtwo_MASK_4"
        Me.cboFAULTtwo_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_4.TabIndex = 69
        Me.cboFAULTtwo_MASK_5.Location = New System.Drawing.Point(328, 83)
        Me.cboFAULTtwo_MASK_5.Name = "cboFAULTtwo_MASK_5"
        Me.cboFAULTtwo_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_5.TabIndex = 68
        Me.cboFAULTtwo_MASK_6.Location = New System.Drawing.Point(328, 60)
        Me.cboFAULTtwo_MASK_6.Name = "cboFAULTtwo_MASK_6"
        Me.cboFAULTtwo_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_6.TabIndex = 67
        Me.Label273.AutoSize = true
        Me.Label273.Location = New System.Drawing.Point(327, 8)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(54, 26)
        Me.Label273.TabIndex = 66
        Me.Label273.Text = "INT Mask"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(0x65)"
        Me.Label274.AutoSize = true
        Me.Label274.Location = New System.Drawing.Point(113, 20)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(57, 13)
        Me.Label274.TabIndex = 65
        Me.Label274.Text = "LATCHED"
        Me.btnRead90.Location = New System.Drawing.Point(116, 229)
        Me.btnRead90.Name = "btnRead90"
        Me.btnRead90.Size = New System.Drawing.Size(48, 21)
        Me.btnRead90.TabIndex = 49
        Me.btnRead90.Text = "Read"
        Me.btnRead90.UseVisualStyleBackColor = true
        Me.btnWrite90.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite90.Name = "btnWrite90"
        Me.btnWrite90.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite90.TabIndex = 48
        Me.btnWrite90.Text = "Wr '1'"
        Me.btnWrite90.UseVisualStyleBackColor = true
        Me.Panel82.Controls.Add(Me.btnFAULTtwo_LATCH_0)
        Me.Panel82.Controls.Add(Me.TextBox81)
        Me.Panel82.Location = New System.Drawing.Point(5, 196)
        Me.Panel82.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(168, 24)
        Me.Panel82.TabIndex = 47
        Me.btnFAULTtwo_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_0.Name = "btnFAULTtwo_LATCH_0"
        Me.btnFAULTtwo_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_0.TabIndex = 23
        Me.btnFAULTtwo_LATCH_0.Text = "--"
        Me.btnFAULTtwo_LATCH_0.UseVisualStyleBackColor = false
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Location = New System.Drawing.Point(3, 6)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(90, 13)
        Me.TextBox81.TabIndex = 4
        Me.TextBox81.Text = "LDO1 UV"
        Me.Panel83.Controls.Add(Me.btnFAULTtwo_LATCH_1)
        Me.Panel83.Controls.Add(Me.TextBox82)
        Me.Panel83.Location = New System.Drawing.Point(5, 173)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(168, 24)
        Me.Panel83.TabIndex = 46
        Me.btnFAULTtwo_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_1.Name = "btnFAULTtwo_LATCH_1"
        Me.btnFAULTtwo_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_1.TabIndex = 23
        Me.btnFAULTtwo_LATCH_1.Text = "--"
        Me.btnFAULTtwo_LATCH_1.UseVisualStyleBackColor = false
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Location = New System.Drawing.Point(3, 6)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(90, 13)
        Me.TextBox82.TabIndex = 4
        Me.TextBox82.Text = "LDO2 UV"
        Me.Panel84.Controls.Add(Me.btnFAULTtwo_LATCH_2)
        Me.Panel84.Controls.Add(Me.TextBox83)
        Me.Panel84.Location = New System.Drawing.Point(5, 150)
        Me.Panel84.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(168, 24)
        Me.Panel84.TabIndex = 45
        Me.btnFAULTtwo_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_2.Name = "btnFAULTtwo_LATCH_2"
        Me.btnFAULTtwo_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_2.TabIndex = 23
        Me.btnFAULTtwo_LATCH_2.Text = "--"
        Me.btnFAULTtwo_LATCH_2.UseVisualStyleBackColor = false
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Location = New System.Drawing.Point(3, 6)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(90, 13)
        Me.TextBox83.TabIndex = 4
        Me.TextBox83.Text = "LDO3 UV"
        Me.Panel85.Controls.Add(Me.btnFAULTtwo_LATCH_3)
        Me.Panel85.Controls.Add(Me.TextBox84)
        Me.Panel85.Location = New System.Drawing.Point(5, 127)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(168, 24)
        Me.Panel85.TabIndex = 44
        Me.btnFAULTtwo_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_3.Name = "btnFAULTtwo_LATCH_3"
        Me.btnFAULTtwo_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_3.TabIndex = 23
        Me.btnFAULTtwo_LATCH_3.Text = "--"
        Me.btnFAULTtwo_LATCH_3.UseVisualStyleBackColor = false
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Location = New System.Drawing.Point(3, 6)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(90, 13)
        Me.TextBox84.TabIndex = 4
        Me.TextBox84.Text = "VIO Pgood"
        Me.Panel86.Controls.Add(Me.btnFAULTtwo_LATCH_4)
        Me.Panel86.Controls.Add(Me.TextBox85)
        Me.Panel86.Location = New System.Drawing.Point(5, 104)
        Me.Panel86.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(168, 24)
        Me.Panel86.TabIndex = 39
        Me.btnFAULTtwo_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_4.Name = "btnFAULTtwo_LATCH_4"
        Me.btnFAULTtwo_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_4.TabIndex = 23
        Me.btnFAULTtwo_LATCH_4.Text = "--"
        Me.btnFAULTtwo_LATCH_4.UseVisualStyleBackColor = false
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Location = New System.Drawing.Point(3, 6)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(90, 13)
        Me.TextBox85.TabIndex = 4
        Me.TextBox85.Text = "Reserved"
        Me.Panel87.Controls.Add(Me.btnFAULTtwo_LATCH_5)
        Me.Panel87.Controls.Add(Me.TextBox86)
        Me.Panel87.Location = New System.Drawing.Point(5, 81)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(168, 24)
        Me.Panel87.TabIndex = 38
        Me.btnFAULTtwo_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_5.Name = "btnFAULTtwo_LATCH_5"
        Me.btnFAULTtwo_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_5.TabIndex = 23
        Me.btnFAULTtwo_LATCH_5.Text = "--"
        Me.btnFAULTtwo_LATCH_5.UseVisualStyleBackColor = false
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Location = New System.Drawing.Point(3, 6)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(90, 13)
        Me.TextBox86.TabIndex = 4
        Me.TextBox86.Text = "Reserved"
        Me.Panel88.Controls.Add(Me.btnFAULTtwo_LATCH_6)
        Me.Panel88.Controls.Add(Me.TextBox87)
        Me.Panel88.Location = New System.Drawing.Point(5, 58)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(168, 24)
        Me.Panel88.TabIndex = 37
        Me.btnFAULTtwo_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_6.Name = "btnFAULTtwo_LATCH_6"
        Me.btnFAULTtwo_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_6.TabIndex = 23
        Me.btnFAULTtwo_LATCH_6.Text = "--"
        Me.btnFAULTtwo_LATCH_6.UseVisualStyleBackColor = false
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Location = New System.Drawing.Point(3, 6)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(90, 13)
        Me.TextBox87.TabIndex = 4
        Me.TextBox87.Text = "Reserved"
        Me.Panel89.Controls.Add(Me.btnFAULTtwo_LATCH_7)
        Me.Panel89.Controls.Add(Me.TextBox88)
        Me.Panel89.Location = New System.Drawing.Point(5, 35)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(168, 24)
        Me.Panel89.TabIndex = 36
        Me.btnFAULTtwo_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTtwo_LATCH_7.Name = "btnFAULTtwo_LATCH_7"
        Me.btnFAULTtwo_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LATCH_7.TabIndex = 23
        Me.btnFAULTtwo_LATCH_7.Text = "--"
        Me.btnFAULTtwo_LATCH_7.UseVisualStyleBackColor = false
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Location = New System.Drawing.Point(3, 6)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(90, 13)
        Me.TextBox88.TabIndex = 4
        Me.TextBox88.Text = "Reserved"
        Me.gboxFAULT1.Controls.Add(Me.Label263)
        Me.gboxFAULT1.Controls.Add(Me.Label264)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_quickset)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_quickset)
        Me.gboxFAULT1.Controls.Add(Me.btnRead95)
        Me.gboxFAULT1.Controls.Add(Me.Label265)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_0)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_1)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_2)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_3)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_4)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_5)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_6)
        Me.gboxFAULT1.Controls.Add(Me.btnFAULTone_LIVE_7)
        Me.gboxFAULT1.Controls.Add(Me.btnRead105)
        Me.gboxFAULT1.Controls.Add(Me.btnWrite105)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_7)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_0)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_1)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_2)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_3)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_4)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_5)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_CONFIG_6)
        Me.gboxFAULT1.Controls.Add(Me.Label266)
        Me.gboxFAULT1.Controls.Add(Me.btnRead100)
        Me.gboxFAULT1.Controls.Add(Me.btnWrite100)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_7)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_0)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_1)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_2)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_3)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_4)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_5)
        Me.gboxFAULT1.Controls.Add(Me.cboFAULTone_MASK_6)
        Me.gboxFAULT1.Controls.Add(Me.Label268)
        Me.gboxFAULT1.Controls.Add(Me.Label269)
        Me.gboxFAULT1.Controls.Add(Me.btnRead89)
        Me.gboxFAULT1.Controls.Add(Me.btnWrite89)
        Me.gboxFAULT1.Controls.Add(Me.Panel74)
        Me.gboxFAULT1.Controls.Add(Me.Panel75)
        Me.gboxFAULT1.Controls.Add(Me.Panel76)
        Me.gboxFAULT1.Controls.Add(Me.Panel77)
        Me.gboxFAULT1.Controls.Add(Me.Panel78)
        Me.gboxFAULT1.Controls.Add(Me.Panel79)
        Me.gboxFAULT1.Controls.Add(Me.Panel80)
        Me.gboxFAULT1.Controls.Add(Me.Panel81)
        Me.gboxFAULT1.Location = New System.Drawing.Point(20, 12)
        Me.gboxFAULT1.Name = "gboxFAULT1"
        Me.gboxFAULT1.Size = New System.Drawing.Size(398, 313)
        Me.gboxFAULT1.TabIndex = 42
        Me.gboxFAULT1.TabStop = false
        Me.gboxFAULT1.Text = "FAULT Latched Status 1 (Reg 0x59) :: Live Status 1 (Reg0x5F)"
        Me.Label263.AutoSize = true
        Me.Label263.Location = New System.Drawing.Point(7, 229)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(73, 26)
        Me.Label263.TabIndex = 113
        Me.Label263.Text = "Green='0'=OK"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Red='1'=Fault"
        Me.Label264.AutoSize = true
        Me.Label264.Location = New System.Drawing.Point(182, 293)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(54, 13)
        Me.Label264.TabIndex = 112
        Me.Label264.Text = "Quick Set"
        Me.cboFAULTone_MASK_quickset.Location = New System.Drawing.Point(328, 285)
        Me.cboFAULTone_MASK_quickset.Name = "cboFAULTone_MASK_quickset"
        Me.cboFAULTone_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_quickset.TabIndex = 110
        Me.cboFAULTone_CONFIG_quickset.Location = New System.Drawing.Point(249, 285)
        Me.cboFAULTone_CONFIG_quickset.Name = "cboFAULTone_CONFIG_quickset"
        Me.cboFAULTone_CONFIG_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_quickset.TabIndex = 109
        Me.btnRead95.Location = New System.Drawing.Point(183, 230)
        Me.btnRead95.Name = "btnRead95"
        Me.btnRead95.Size = New System.Drawing.Size(48, 21)
        Me.btnRead95.TabIndex = 108
        Me.btnRead95.Text = "Read"
        Me.btnRead95.UseVisualStyleBackColor = true
        Me.Label265.AutoSize = true
        Me.Label265.Location = New System.Drawing.Point(191, 21)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(30, 13)
        Me.Label265.TabIndex = 107
        Me.Label265.Text = "LIVE"
        Me.btnFAULTone_LIVE_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_0.Location = New System.Drawing.Point(176, 198)
        Me.btnFAULTone_LIVE_0.Name = "btnFAULTone_LIVE_0"
        Me.btnFAULTone_LIVE_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_0.TabIndex = 106
        Me.btnFAULTone_LIVE_0.Text = "--"
        Me.btnFAULTone_LIVE_0.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_1.Location = New System.Drawing.Point(176, 175)
        Me.btnFAULTone_LIVE_1.Name = "btnFAULTone_LIVE_1"
        Me.btnFAULTone_LIVE_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_1.TabIndex = 105
        Me.btnFAULTone_LIVE_1.Text = "--"
        Me.btnFAULTone_LIVE_1.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_2.Location = New System.Drawing.Point(176, 152)
        Me.btnFAULTone_LIVE_2.Name = "btnFAULTone_LIVE_2"
        Me.btnFAULTone_LIVE_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_2.TabIndex = 104
        Me.btnFAULTone_LIVE_2.Text = "--"
        Me.btnFAULTone_LIVE_2.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_3.Location = New System.Drawing.Point(176, 129)
        Me.btnFAULTone_LIVE_3.Name = "btnFAULTone_LIVE_3"
        Me.btnFAULTone_LIVE_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_3.TabIndex = 103
        Me.btnFAULTone_LIVE_3.Text = "--"
        Me.btnFAULTone_LIVE_3.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_4.Location = New System.Drawing.Point(176, 106)
        Me.btnFAULTone_LIVE_4.Name = "btnFAULTone_LIVE_4"
        Me.btnFAULTone_LIVE_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_4.TabIndex = 102
        Me.btnFAULTone_LIVE_4.Text = "--"
        Me.btnFAULTone_LIVE_4.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_5.Location = New System.Drawing.Point(176, 83)
        Me.btnFAULTone_LIVE_5.Name = "btnFAULTone_LIVE_5"
        Me.btnFAULTone_LIVE_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_5.TabIndex = 101
        Me.btnFAULTone_LIVE_5.Text = "--"
        Me.btnFAULTone_LIVE_5.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_6.Location = New System.Drawing.Point(176, 60)
        Me.btnFAULTone_LIVE_6.Name = "btnFAULTone_LIVE_6"
        Me.btnFAULTone_LIVE_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_6.TabIndex = 100
        Me.btnFAULTone_LIVE_6.Text = "--"
        Me.btnFAULTone_LIVE_6.UseVisualStyleBackColor = false
        Me.btnFAULTone_LIVE_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LIVE_7.Location = New System.Drawing.Point(176, 37)
        Me.btnFAULTone_LIVE_7.Name = "btnFAULTone_LIVE_7"
        Me.btnFAULTone_LIVE_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LIVE_7.TabIndex = 99
        Me.btnFAULTone_LIVE_7.Text = "--"
        Me.btnFAULTone_LIVE_7.UseVisualStyleBackColor = false
        Me.btnRead105.Location = New System.Drawing.Point(263, 230)
        Me.btnRead105.Name = "btnRead105"
        Me.btnRead105.Size = New System.Drawing.Size(48, 21)
        Me.btnRead105.TabIndex = 98
        Me.btnRead105.Text = "Read"
        Me.btnRead105.UseVisualStyleBackColor = true
        Me.btnWrite105.Location = New System.Drawing.Point(263, 258)
        Me.btnWrite105.Name = "btnWrite105"
        Me.btnWrite105.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite105.TabIndex = 97
        Me.btnWrite105.Text = "Write"
        Me.btnWrite105.UseVisualStyleBackColor = true
        Me.cboFAULTone_CONFIG_7.Location = New System.Drawing.Point(249, 37)
        Me.cboFAULTone_CONFIG_7.Name = "cboFAULTone_CONFIG_7"
        Me.cboFAULTone_CONFIG_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_7.TabIndex = 96
        Me.cboFAULTone_CONFIG_0.Location = New System.Drawing.Point(249, 198)
        Me.cboFAULTone_CONFIG_0.Name = "cboFAULTone_CONFIG_0"
        Me.cboFAULTone_CONFIG_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_0.TabIndex = 95
        Me.cboFAULTone_CONFIG_1.Location = New System.Drawing.Point(249, 175)
        Me.cboFAULTone_CONFIG_1.Name = "cboFAULTone_CONFIG_1"
        Me.cboFAULTone_CONFIG_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_1.TabIndex = 94
        Me.cboFAULTone_CONFIG_2.Location = New System.Drawing.Point(249, 152)
        Me.cboFAULTone_CONFIG_2.Name = "cboFAULTone_CONFIG_2"
        Me.cboFAULTone_CONFIG_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_2.TabIndex = 93
        Me.cboFAULTone_CONFIG_3.Location = New System.Drawing.Point(249, 129)
        Me.cboFAULTone_CONFIG_3.Name = "cboFAULTone_CONFIG_3"
        Me.cboFAULTone_CONFIG_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_3.TabIndex = 92
        Me.cboFAULTone_CONFIG_4.Location = New System.Drawing.Point(249, 106)
        Me.cboFAULTone_CONFIG_4.Name = "cboFAULTone_CONFIG_4"
        Me.cboFAULTone_CONFIG_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_4.TabIndex = 91
        Me.cboFAULTone_CONFIG_5.Location = New System.Drawing.Point(249, 83)
        Me.cboFAULTone_CONFIG_5.Name = "cboFAULTone_CONFIG_5"
        Me.cboFAULTone_CONFIG_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_5.TabIndex = 90
        Me.cboFAULTone_CONFIG_6.Location = New System.Drawing.Point(249, 60)
        Me.cboFAULTone_CONFIG_6.Name = "cboFAULTone_CONFIG_6"
        Me.cboFAULTone_CONFIG_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_CONFIG_6.TabIndex = 89
        Me.Label266.AutoSize = true
        Me.Label266.Location = New System.Drawing.Point(246, 21)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(69, 13)
        Me.Label266.TabIndex = 88
        Me.Label266.Text = "Config (0x69)"
        Me.btnRead100.Location = New System.Drawing.Point(342, 230)
        Me.btnRead100.Name = "btnRead100"
        Me.btnRead100.Size = New System.Drawing.Size(48, 21)
        Me.btnRead100.TabIndex = 76
        Me.btnRead100.Text = "Read"
        Me.btnRead100.UseVisualStyleBackColor = true
        Me.btnWrite100.Location = New System.Drawing.Point(342, 258)
        Me.btnWrite100.Name = "btnWrite100"
        Me.btnWrite100.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite100.TabIndex = 75
        Me.btnWrite100.Text = "Write"
        Me.btnWrite100.UseVisualStyleBackColor = true
        Me.cboFAULTone_MASK_7.Location = New System.Drawing.Point(328, 37)
        Me.cboFAULTone_MASK_7.Name = "cboFAULTone_MASK_7"
        Me.cboFAULTone_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_7.TabIndex = 74
        Me.cboFAULTone_MASK_0.Location = New System.Drawing.Point(328, 198)
        Me.cboFAULTone_MASK_0.Name = "cboFAULTone_MASK_0"
        Me.cboFAULTone_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_0.TabIndex = 73
        Me.cboFAULTone_MASK_1.Location = New System.Drawing.Point(328, 175)
        Me.cboFAULTone_MASK_1.Name = "cboFAULTone_MASK_1"
        Me.cboFAULTone_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_1.TabIndex = 72
        Me.cboFAULTone_MASK_2.Location = New System.Drawing.Point(328, 152)
        Me.cboFAULTone_MASK_2.Name = "cboFAULTone_MASK_2"
        Me.cboFAULTone_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_2.TabIndex = 71
        Me.cboFAULTone_MASK_3.Location = New System.Drawing.Point(328, 129)
        Me.cboFAULTone_MASK_3.Name = "cboFAULTone_MASK_3"
        Me.cboFAULTone_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_3.TabIndex = 70
        Me.cboFAULTone_MASK_4.Location = New System.Drawing.Point(328, 106)
        Me.cboFAULTone_MASK_4.Name = "cboFAULTone_MASK_4"
        Me.cboFAULTone_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_4.TabIndex = 69
        Me.cboFAULTone_MASK_5.Location = New System.Drawing.Point(328, 83)
        Me.cboFAULTone_MASK_5.Name = "cboFAULTone_MASK_5"
        Me.cboFAULTone_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_5.TabIndex = 68
        Me.cboFAULTone_MASK_6.Location = New System.Drawing.Point(328, 60)
        Me.cboFAULTone_MASK_6.Name = "cboFAULTone_MASK_6"
        Me.cboFAULTone_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTone_MASK_6.TabIndex = 67
        Me.Label268.AutoSize = true
        Me.Label268.Location = New System.Drawing.Point(327, 8)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(54, 26)
        Me.Label268.TabIndex = 66
        Me.Label268.Text = "INT Mask"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(0x64)"
        Me.Label269.AutoSize = true
        Me.Label269.Location = New System.Drawing.Point(113, 20)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(57, 13)
        Me.Label269.TabIndex = 65
        Me.Label269.Text = "LATCHED"
        Me.btnRead89.Location = New System.Drawing.Point(116, 229)
        Me.btnRead89.Name = "btnRead89"
        Me.btnRead89.Size = New System.Drawing.Size(48, 21)
        Me.btnRead89.TabIndex = 49
        Me.btnRead89.Text = "Read"
        Me.btnRead89.UseVisualStyleBackColor = true
        Me.btnWrite89.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite89.Name = "btnWrite89"
        Me.btnWrite89.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite89.TabIndex = 48
        Me.btnWrite89.Text = "Wr '1'"
        Me.btnWrite89.UseVisualStyleBackColor = true
        Me.Panel74.Controls.Add(Me.btnFAULTone_LATCH_0)
        Me.Panel74.Controls.Add(Me.TextBox73)
        Me.Panel74.Location = New System.Drawing.Point(5, 196)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(168, 24)
        Me.Panel74.TabIndex = 47
        Me.btnFAULTone_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_0.Name = "btnFAULTone_LATCH_0"
        Me.btnFAULTone_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_0.TabIndex = 23
        Me.btnFAULTone_LATCH_0.Text = "--"
        Me.btnFAULTone_LATCH_0.UseVisualStyleBackColor = false
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Location = New System.Drawing.Point(3, 6)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(90, 13)
        Me.TextBox73.TabIndex = 4
        Me.TextBox73.Text = "Buck1 UV"
        Me.Panel75.Controls.Add(Me.btnFAULTone_LATCH_1)
        Me.Panel75.Controls.Add(Me.TextBox74)
        Me.Panel75.Location = New System.Drawing.Point(5, 173)
        Me.Panel75.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(168, 24)
        Me.Panel75.TabIndex = 46
        Me.btnFAULTone_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_1.Name = "btnFAULTone_LATCH_1"
        Me.btnFAULTone_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_1.TabIndex = 23
        Me.btnFAULTone_LATCH_1.Text = "--"
        Me.btnFAULTone_LATCH_1.UseVisualStyleBackColor = false
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Location = New System.Drawing.Point(3, 6)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(90, 13)
        Me.TextBox74.TabIndex = 4
        Me.TextBox74.Text = "Buck2 UV"
        Me.Panel76.Controls.Add(Me.btnFAULTone_LATCH_2)
        Me.Panel76.Controls.Add(Me.TextBox75)
        Me.Panel76.Location = New System.Drawing.Point(5, 150)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(168, 24)
        Me.Panel76.TabIndex = 45
        Me.btnFAULTone_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_2.Name = "btnFAULTone_LATCH_2"
        Me.btnFAULTone_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_2.TabIndex = 23
        Me.btnFAULTone_LATCH_2.Text = "--"
        Me.btnFAULTone_LATCH_2.UseVisualStyleBackColor = false
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Location = New System.Drawing.Point(3, 6)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(90, 13)
        Me.TextBox75.TabIndex = 4
        Me.TextBox75.Text = "Buck3 UV"
        Me.Panel77.Controls.Add(Me.btnFAULTone_LATCH_3)
        Me.Panel77.Controls.Add(Me.TextBox76)
        Me.Panel77.Location = New System.Drawing.Point(5, 127)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(168, 24)
        Me.Panel77.TabIndex = 44
        Me.btnFAULTone_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_3.Name = "btnFAULTone_LATCH_3"
        Me.btnFAULTone_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_3.TabIndex = 23
        Me.btnFAULTone_LATCH_3.Text = "--"
        Me.btnFAULTone_LATCH_3.UseVisualStyleBackColor = false
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Location = New System.Drawing.Point(3, 6)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(90, 13)
        Me.TextBox76.TabIndex = 4
        Me.TextBox76.Text = "Buck4 UV"
        Me.Panel78.Controls.Add(Me.btnFAULTone_LATCH_4)
        Me.Panel78.Controls.Add(Me.TextBox77)
        Me.Panel78.Location = New System.Drawing.Point(5, 104)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(168, 24)
        Me.Panel78.TabIndex = 39
        Me.btnFAULTone_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_4.Name = "btnFAULTone_LATCH_4"
        Me.btnFAULTone_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_4.TabIndex = 23
        Me.btnFAULTone_LATCH_4.Text = "--"
        Me.btnFAULTone_LATCH_4.UseVisualStyleBackColor = false
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Location = New System.Drawing.Point(3, 6)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(90, 13)
        Me.TextBox77.TabIndex = 4
        Me.TextBox77.Text = "Buck5 UV"
        Me.Panel79.Controls.Add(Me.btnFAULTone_LATCH_5)
        Me.Panel79.Controls.Add(Me.TextBox78)
        Me.Panel79.Location = New System.Drawing.Point(5, 81)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(168, 24)
        Me.Panel79.TabIndex = 38
        Me.btnFAULTone_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_5.Name = "btnFAULTone_LATCH_5"
        Me.btnFAULTone_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_5.TabIndex = 23
        Me.btnFAULTone_LATCH_5.Text = "--"
        Me.btnFAULTone_LATCH_5.UseVisualStyleBackColor = false
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Location = New System.Drawing.Point(3, 6)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(90, 13)
        Me.TextBox78.TabIndex = 4
        Me.TextBox78.Text = "Buck6 UV"
        Me.Panel80.Controls.Add(Me.btnFAULTone_LATCH_6)
        Me.Panel80.Controls.Add(Me.TextBox79)
        Me.Panel80.Location = New System.Drawing.Point(5, 58)
        Me.Panel80.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(168, 24)
        Me.Panel80.TabIndex = 37
        Me.btnFAULTone_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_6.Name = "btnFAULTone_LATCH_6"
        Me.btnFAULTone_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_6.TabIndex = 23
        Me.btnFAULTone_LATCH_6.Text = "--"
        Me.btnFAULTone_LATCH_6.UseVisualStyleBackColor = false
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Location = New System.Drawing.Point(3, 6)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(90, 13)
        Me.TextBox79.TabIndex = 4
        Me.TextBox79.Text = "Reserved"
        Me.Panel81.Controls.Add(Me.btnFAULTone_LATCH_7)
        Me.Panel81.Controls.Add(Me.TextBox80)
        Me.Panel81.Location = New System.Drawing.Point(5, 35)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(168, 24)
        Me.Panel81.TabIndex = 36
        Me.btnFAULTone_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTone_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTone_LATCH_7.Name = "btnFAULTone_LATCH_7"
        Me.btnFAULTone_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTone_LATCH_7.TabIndex = 23
        Me.btnFAULTone_LATCH_7.Text = "--"
        Me.btnFAULTone_LATCH_7.UseVisualStyleBackColor = false
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Location = New System.Drawing.Point(3, 6)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(90, 13)
        Me.TextBox80.TabIndex = 4
        Me.TextBox80.Text = "Reserved"
        Me.TabPage12.Controls.Add(Me.gboxFAULT5)
        Me.TabPage12.Controls.Add(Me.gboxFAULT4)
        Me.TabPage12.Controls.Add(Me.gboxFAULT6)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage12.TabIndex = 40
        Me.TabPage12.Text = "Fault 4/5/6"
        Me.TabPage12.UseVisualStyleBackColor = true
        Me.gboxFAULT5.Controls.Add(Me.Label291)
        Me.gboxFAULT5.Controls.Add(Me.Label295)
        Me.gboxFAULT5.Controls.Add(Me.btnRead93)
        Me.gboxFAULT5.Controls.Add(Me.btnWrite93)
        Me.gboxFAULT5.Controls.Add(Me.Panel114)
        Me.gboxFAULT5.Controls.Add(Me.Panel115)
        Me.gboxFAULT5.Controls.Add(Me.Panel116)
        Me.gboxFAULT5.Controls.Add(Me.Panel117)
        Me.gboxFAULT5.Controls.Add(Me.Panel118)
        Me.gboxFAULT5.Controls.Add(Me.Panel119)
        Me.gboxFAULT5.Controls.Add(Me.Panel120)
        Me.gboxFAULT5.Controls.Add(Me.Panel121)
        Me.gboxFAULT5.Location = New System.Drawing.Point(484, 12)
        Me.gboxFAULT5.Name = "gboxFAULT5"
        Me.gboxFAULT5.Size = New System.Drawing.Size(198, 313)
        Me.gboxFAULT5.TabIndex = 47
        Me.gboxFAULT5.TabStop = false
        Me.gboxFAULT5.Text = "FAULT Latched Status 5 (Reg 0x5D)"
        Me.Label291.AutoSize = true
        Me.Label291.Location = New System.Drawing.Point(7, 229)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(73, 39)
        Me.Label291.TabIndex = 113
        Me.Label291.Text = "bit<0>:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Red='0'=Fault"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Green='1'=OK"
        Me.Label295.AutoSize = true
        Me.Label295.Location = New System.Drawing.Point(113, 20)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(57, 13)
        Me.Label295.TabIndex = 65
        Me.Label295.Text = "LATCHED"
        Me.btnRead93.Location = New System.Drawing.Point(116, 229)
        Me.btnRead93.Name = "btnRead93"
        Me.btnRead93.Size = New System.Drawing.Size(48, 21)
        Me.btnRead93.TabIndex = 49
        Me.btnRead93.Text = "Read"
        Me.btnRead93.UseVisualStyleBackColor = true
        Me.btnWrite93.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite93.Name = "btnWrite93"
        Me.btnWrite93.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite93.TabIndex = 48
        Me.btnWrite93.Text = "Wr '1'"
        Me.btnWrite93.UseVisualStyleBackColor = true
        Me.Panel114.Controls.Add(Me.btnFAULTfive_LATCH_0)
        Me.Panel114.Controls.Add(Me.TextBox113)
        Me.Panel114.Location = New System.Drawing.Point(5, 196)
        Me.Panel114.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(168, 24)
        Me.Panel114.TabIndex = 47
        Me.btnFAULTfive_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_0.Name = "btnFAULTfive_LATCH_0"
        Me.btnFAULTfive_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_0.TabIndex = 23
        Me.btnFAULTfive_LATCH_0.Text = "--"
        Me.btnFAULTfive_LATCH_0.UseVisualStyleBackColor = false
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Location = New System.Drawing.Point(3, 6)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(90, 13)
        Me.TextBox113.TabIndex = 4
        Me.TextBox113.Text = "NVM Read"
        Me.Panel115.Controls.Add(Me.btnFAULTfive_LATCH_1)
        Me.Panel115.Controls.Add(Me.TextBox114)
        Me.Panel115.Location = New System.Drawing.Point(5, 173)
        Me.Panel115.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(168, 24)
        Me.Panel115.TabIndex = 46
        Me.btnFAULTfive_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_1.Name = "btnFAULTfive_LATCH_1"
        Me.btnFAULTfive_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_1.TabIndex = 23
        Me.btnFAULTfive_LATCH_1.Text = "--"
        Me.btnFAULTfive_LATCH_1.UseVisualStyleBackColor = false
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Location = New System.Drawing.Point(3, 6)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(90, 13)
        Me.TextBox114.TabIndex = 4
        Me.TextBox114.Text = "Reserved"
        Me.Panel116.Controls.Add(Me.btnFAULTfive_LATCH_2)
        Me.Panel116.Controls.Add(Me.TextBox115)
        Me.Panel116.Location = New System.Drawing.Point(5, 150)
        Me.Panel116.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(168, 24)
        Me.Panel116.TabIndex = 45
        Me.btnFAULTfive_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_2.Name = "btnFAULTfive_LATCH_2"
        Me.btnFAULTfive_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_2.TabIndex = 23
        Me.btnFAULTfive_LATCH_2.Text = "--"
        Me.btnFAULTfive_LATCH_2.UseVisualStyleBackColor = false
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Location = New System.Drawing.Point(3, 6)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(90, 13)
        Me.TextBox115.TabIndex = 4
        Me.TextBox115.Text = "Reserved"
        Me.Panel117.Controls.Add(Me.btnFAULTfive_LATCH_3)
        Me.Panel117.Controls.Add(Me.TextBox116)
        Me.Panel117.Location = New System.Drawing.Point(5, 127)
        Me.Panel117.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(168, 24)
        Me.Panel117.TabIndex = 44
        Me.btnFAULTfive_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_3.Name = "btnFAULTfive_LATCH_3"
        Me.btnFAULTfive_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_3.TabIndex = 23
        Me.btnFAULTfive_LATCH_3.Text = "--"
        Me.btnFAULTfive_LATCH_3.UseVisualStyleBackColor = false
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Location = New System.Drawing.Point(3, 6)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(90, 13)
        Me.TextBox116.TabIndex = 4
        Me.TextBox116.Text = "Reserved"
        Me.Panel118.Controls.Add(Me.btnFAULTfive_LATCH_4)
        Me.Panel118.Controls.Add(Me.TextBox117)
        Me.Panel118.Location = New System.Drawing.Point(5, 104)
        Me.Panel118.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(168, 24)
        Me.Panel118.TabIndex = 39
        Me.btnFAULTfive_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_4.Name = "btnFAULTfive_LATCH_4"
        Me.btnFAULTfive_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_4.TabIndex = 23
        Me.btnFAULTfive_LATCH_4.Text = "--"
        Me.btnFAULTfive_LATCH_4.UseVisualStyleBackColor = false
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Location = New System.Drawing.Point(3, 6)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(90, 13)
        Me.TextBox117.TabIndex = 4
        Me.TextBox117.Text = "Reserved"
        Me.Panel119.Controls.Add(Me.btnFAULTfive_LATCH_5)
        Me.Panel119.Controls.Add(Me.TextBox118)
        Me.Panel119.Location = New System.Drawing.Point(5, 81)
        Me.Panel119.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(168, 24)
        Me.Panel119.TabIndex = 38
        Me.btnFAULTfive_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_5.Name = "btnFAULTfive_LATCH_5"
        Me.btnFAULTfive_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_5.TabIndex = 23
        Me.btnFAULTfive_LATCH_5.Text = "--"
        Me.btnFAULTfive_LATCH_5.UseVisualStyleBackColor = false
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Location = New System.Drawing.Point(3, 6)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(90, 13)
        Me.TextBox118.TabIndex = 4
        Me.TextBox118.Text = "Reserved"
        Me.Panel120.Controls.Add(Me.btnFAULTfive_LATCH_6)
        Me.Panel120.Controls.Add(Me.TextBox119)
        Me.Panel120.Location = New System.Drawing.Point(5, 58)
        Me.Panel120.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(168, 24)
        Me.Panel120.TabIndex = 37
        Me.btnFAULTfive_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_6.Name = "btnFAULTfive_LATCH_6"
        Me.btnFAULTfive_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_6.TabIndex = 23
        Me.btnFAULTfive_LATCH_6.Text = "--"
        Me.btnFAULTfive_LATCH_6.UseVisualStyleBackColor = false
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Location = New System.Drawing.Point(3, 6)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(90, 13)
        Me.TextBox119.TabIndex = 4
        Me.TextBox119.Text = "Reserved"
        Me.Panel121.Controls.Add(Me.btnFAULTfive_LATCH_7)
        Me.Panel121.Controls.Add(Me.TextBox120)
        Me.Panel121.Location = New System.Drawing.Point(5, 35)
        Me.Panel121.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(168, 24)
        Me.Panel121.TabIndex = 36
        Me.btnFAULTfive_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfive_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfive_LATCH_7.Name = "btnFAULTfive_LATCH_7"
        Me.btnFAULTfive_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfive_LATCH_7.TabIndex = 23
        Me.btnFAULTfive_LATCH_7.Text = "--"
        Me.btnFAULTfive_LATCH_7.UseVisualStyleBackColor = false
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Location = New System.Drawing.Point(3, 6)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(90, 13)
        Me.TextBox120.TabIndex = 4
        Me.TextBox120.Text = "Reserved"
        Me.gboxFAULT4.Controls.Add(Me.Label285)
        Me.gboxFAULT4.Controls.Add(Me.Label287)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_quickset)
        Me.gboxFAULT4.Controls.Add(Me.btnRead98)
        Me.gboxFAULT4.Controls.Add(Me.Label288)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_0)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_1)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_2)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_3)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_4)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_5)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_6)
        Me.gboxFAULT4.Controls.Add(Me.btnFAULTfour_LIVE_7)
        Me.gboxFAULT4.Controls.Add(Me.btnRead103)
        Me.gboxFAULT4.Controls.Add(Me.btnWrite103)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_7)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_0)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_1)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_2)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_3)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_4)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_5)
        Me.gboxFAULT4.Controls.Add(Me.cboFAULTfour_MASK_6)
        Me.gboxFAULT4.Controls.Add(Me.Label289)
        Me.gboxFAULT4.Controls.Add(Me.Label290)
        Me.gboxFAULT4.Controls.Add(Me.btnRead92)
        Me.gboxFAULT4.Controls.Add(Me.btnWrite92)
        Me.gboxFAULT4.Controls.Add(Me.Panel106)
        Me.gboxFAULT4.Controls.Add(Me.Panel107)
        Me.gboxFAULT4.Controls.Add(Me.Panel108)
        Me.gboxFAULT4.Controls.Add(Me.Panel109)
        Me.gboxFAULT4.Controls.Add(Me.Panel110)
        Me.gboxFAULT4.Controls.Add(Me.Panel111)
        Me.gboxFAULT4.Controls.Add(Me.Panel112)
        Me.gboxFAULT4.Controls.Add(Me.Panel113)
        Me.gboxFAULT4.Location = New System.Drawing.Point(101, 12)
        Me.gboxFAULT4.Name = "gboxFAULT4"
        Me.gboxFAULT4.Size = New System.Drawing.Size(321, 313)
        Me.gboxFAULT4.TabIndex = 46
        Me.gboxFAULT4.TabStop = false
        Me.gboxFAULT4.Text = "FAULT Latched Status 4 (Reg 0x5C) :: Live Status 4 (Reg0x62)"
        Me.Label285.AutoSize = true
        Me.Label285.Location = New System.Drawing.Point(7, 229)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(73, 26)
        Me.Label285.TabIndex = 113
        Me.Label285.Text = "Green='0'=OK"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Red='1'=Fault"
        Me.Label287.AutoSize = true
        Me.Label287.Location = New System.Drawing.Point(182, 293)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(54, 13)
        Me.Label287.TabIndex = 112
        Me.Label287.Text = "Quick Set"
    End Sub

End Class
