Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.cboFAULTfour_MASK_quickset.Location = New System.Drawing.Point(249, 285)
        Me.cboFAULTfour_MASK_quickset.Name = "cboFAULTfour_MASK_quickset"
        Me.cboFAULTfour_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_quickset.TabIndex = 109
        '
        'btnRead98
        '
        Me.btnRead98.Location = New System.Drawing.Point(183, 230)
        Me.btnRead98.Name = "btnRead98"
        Me.btnRead98.Size = New System.Drawing.Size(48, 21)
        Me.btnRead98.TabIndex = 108
        Me.btnRead98.Text = "Read"
        Me.btnRead98.UseVisualStyleBackColor = True
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(191, 21)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(30, 13)
        Me.Label288.TabIndex = 107
        Me.Label288.Text = "LIVE"
        '
        'btnFAULTfour_LIVE_0
        '
        Me.btnFAULTfour_LIVE_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_0.Location = New System.Drawing.Point(176, 198)
        Me.btnFAULTfour_LIVE_0.Name = "btnFAULTfour_LIVE_0"
        Me.btnFAULTfour_LIVE_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_0.TabIndex = 106
        Me.btnFAULTfour_LIVE_0.Text = "--"
        Me.btnFAULTfour_LIVE_0.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_1
        '
        Me.btnFAULTfour_LIVE_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_1.Location = New System.Drawing.Point(176, 175)
        Me.btnFAULTfour_LIVE_1.Name = "btnFAULTfour_LIVE_1"
        Me.btnFAULTfour_LIVE_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_1.TabIndex = 105
        Me.btnFAULTfour_LIVE_1.Text = "--"
        Me.btnFAULTfour_LIVE_1.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_2
        '
        Me.btnFAULTfour_LIVE_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_2.Location = New System.Drawing.Point(176, 152)
        Me.btnFAULTfour_LIVE_2.Name = "btnFAULTfour_LIVE_2"
        Me.btnFAULTfour_LIVE_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_2.TabIndex = 104
        Me.btnFAULTfour_LIVE_2.Text = "--"
        Me.btnFAULTfour_LIVE_2.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_3
        '
        Me.btnFAULTfour_LIVE_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_3.Location = New System.Drawing.Point(176, 129)
        Me.btnFAULTfour_LIVE_3.Name = "btnFAULTfour_LIVE_3"
        Me.btnFAULTfour_LIVE_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_3.TabIndex = 103
        Me.btnFAULTfour_LIVE_3.Text = "--"
        Me.btnFAULTfour_LIVE_3.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_4
        '
        Me.btnFAULTfour_LIVE_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_4.Location = New System.Drawing.Point(176, 106)
        Me.btnFAULTfour_LIVE_4.Name = "btnFAULTfour_LIVE_4"
        Me.btnFAULTfour_LIVE_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_4.TabIndex = 102
        Me.btnFAULTfour_LIVE_4.Text = "--"
        Me.btnFAULTfour_LIVE_4.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_5
        '
        Me.btnFAULTfour_LIVE_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_5.Location = New System.Drawing.Point(176, 83)
        Me.btnFAULTfour_LIVE_5.Name = "btnFAULTfour_LIVE_5"
        Me.btnFAULTfour_LIVE_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_5.TabIndex = 101
        Me.btnFAULTfour_LIVE_5.Text = "--"
        Me.btnFAULTfour_LIVE_5.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_6
        '
        Me.btnFAULTfour_LIVE_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_6.Location = New System.Drawing.Point(176, 60)
        Me.btnFAULTfour_LIVE_6.Name = "btnFAULTfour_LIVE_6"
        Me.btnFAULTfour_LIVE_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_6.TabIndex = 100
        Me.btnFAULTfour_LIVE_6.Text = "--"
        Me.btnFAULTfour_LIVE_6.UseVisualStyleBackColor = False
        '
        'btnFAULTfour_LIVE_7
        '
        Me.btnFAULTfour_LIVE_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LIVE_7.Location = New System.Drawing.Point(176, 37)
        Me.btnFAULTfour_LIVE_7.Name = "btnFAULTfour_LIVE_7"
        Me.btnFAULTfour_LIVE_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LIVE_7.TabIndex = 99
        Me.btnFAULTfour_LIVE_7.Text = "--"
        Me.btnFAULTfour_LIVE_7.UseVisualStyleBackColor = False
        '
        'btnRead103
        '
        Me.btnRead103.Location = New System.Drawing.Point(263, 230)
        Me.btnRead103.Name = "btnRead103"
        Me.btnRead103.Size = New System.Drawing.Size(48, 21)
        Me.btnRead103.TabIndex = 98
        Me.btnRead103.Text = "Read"
        Me.btnRead103.UseVisualStyleBackColor = True
        '
        'btnWrite103
        '
        Me.btnWrite103.Location = New System.Drawing.Point(263, 258)
        Me.btnWrite103.Name = "btnWrite103"
        Me.btnWrite103.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite103.TabIndex = 97
        Me.btnWrite103.Text = "Write"
        Me.btnWrite103.UseVisualStyleBackColor = True
        '
        'cboFAULTfour_MASK_7
        '
        Me.cboFAULTfour_MASK_7.Location = New System.Drawing.Point(249, 37)
        Me.cboFAULTfour_MASK_7.Name = "cboFAULTfour_MASK_7"
        Me.cboFAULTfour_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_7.TabIndex = 96
        '
        'cboFAULTfour_MASK_0
        '
        Me.cboFAULTfour_MASK_0.Location = New System.Drawing.Point(249, 198)
        Me.cboFAULTfour_MASK_0.Name = "cboFAULTfour_MASK_0"
        Me.cboFAULTfour_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_0.TabIndex = 95
        '
        'cboFAULTfour_MASK_1
        '
        Me.cboFAULTfour_MASK_1.Location = New System.Drawing.Point(249, 175)
        Me.cboFAULTfour_MASK_1.Name = "cboFAULTfour_MASK_1"
        Me.cboFAULTfour_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_1.TabIndex = 94
        '
        'cboFAULTfour_MASK_2
        '
        Me.cboFAULTfour_MASK_2.Location = New System.Drawing.Point(249, 152)
        Me.cboFAULTfour_MASK_2.Name = "cboFAULTfour_MASK_2"
        Me.cboFAULTfour_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_2.TabIndex = 93
        '
        'cboFAULTfour_MASK_3
        '
        Me.cboFAULTfour_MASK_3.Location = New System.Drawing.Point(249, 129)
        Me.cboFAULTfour_MASK_3.Name = "cboFAULTfour_MASK_3"
        Me.cboFAULTfour_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_3.TabIndex = 92
        '
        'cboFAULTfour_MASK_4
        '
        Me.cboFAULTfour_MASK_4.Location = New System.Drawing.Point(249, 106)
        Me.cboFAULTfour_MASK_4.Name = "cboFAULTfour_MASK_4"
        Me.cboFAULTfour_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_4.TabIndex = 91
        '
        'cboFAULTfour_MASK_5
        '
        Me.cboFAULTfour_MASK_5.Location = New System.Drawing.Point(249, 83)
        Me.cboFAULTfour_MASK_5.Name = "cboFAULTfour_MASK_5"
        Me.cboFAULTfour_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_5.TabIndex = 90
        '
        'cboFAULTfour_MASK_6
        '
        Me.cboFAULTfour_MASK_6.Location = New System.Drawing.Point(249, 60)
        Me.cboFAULTfour_MASK_6.Name = "cboFAULTfour_MASK_6"
        Me.cboFAULTfour_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTfour_MASK_6.TabIndex = 89
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(235, 20)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(86, 13)
        Me.Label289.TabIndex = 88
        Me.Label289.Text = "INT Mask (0x67)"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(113, 20)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(57, 13)
        Me.Label290.TabIndex = 65
        Me.Label290.Text = "LATCHED"
        '
        'btnRead92
        '
        Me.btnRead92.Location = New System.Drawing.Point(116, 229)
        Me.btnRead92.Name = "btnRead92"
        Me.btnRead92.Size = New System.Drawing.Size(48, 21)
        Me.btnRead92.TabIndex = 49
        Me.btnRead92.Text = "Read"
        Me.btnRead92.UseVisualStyleBackColor = True
        '
        'btnWrite92
        '
        Me.btnWrite92.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite92.Name = "btnWrite92"
        Me.btnWrite92.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite92.TabIndex = 48
        Me.btnWrite92.Text = "Wr '1'"
        Me.btnWrite92.UseVisualStyleBackColor = True
        '
        'Panel106
        '
        Me.Panel106.Controls.Add(Me.btnFAULTfour_LATCH_0)
        Me.Panel106.Controls.Add(Me.TextBox105)
        Me.Panel106.Location = New System.Drawing.Point(5, 196)
        Me.Panel106.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(168, 24)
        Me.Panel106.TabIndex = 47
        '
        'btnFAULTfour_LATCH_0
        '
        Me.btnFAULTfour_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_0.Name = "btnFAULTfour_LATCH_0"
        Me.btnFAULTfour_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_0.TabIndex = 23
        Me.btnFAULTfour_LATCH_0.Text = "--"
        Me.btnFAULTfour_LATCH_0.UseVisualStyleBackColor = False
        '
        'TextBox105
        '
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Location = New System.Drawing.Point(3, 6)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(90, 13)
        Me.TextBox105.TabIndex = 4
        Me.TextBox105.Text = "Buck1 HC"
        '
        'Panel107
        '
        Me.Panel107.Controls.Add(Me.btnFAULTfour_LATCH_1)
        Me.Panel107.Controls.Add(Me.TextBox106)
        Me.Panel107.Location = New System.Drawing.Point(5, 173)
        Me.Panel107.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(168, 24)
        Me.Panel107.TabIndex = 46
        '
        'btnFAULTfour_LATCH_1
        '
        Me.btnFAULTfour_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_1.Name = "btnFAULTfour_LATCH_1"
        Me.btnFAULTfour_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_1.TabIndex = 23
        Me.btnFAULTfour_LATCH_1.Text = "--"
        Me.btnFAULTfour_LATCH_1.UseVisualStyleBackColor = False
        '
        'TextBox106
        '
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Location = New System.Drawing.Point(3, 6)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(90, 13)
        Me.TextBox106.TabIndex = 4
        Me.TextBox106.Text = "Reserved"
        '
        'Panel108
        '
        Me.Panel108.Controls.Add(Me.btnFAULTfour_LATCH_2)
        Me.Panel108.Controls.Add(Me.TextBox107)
        Me.Panel108.Location = New System.Drawing.Point(5, 150)
        Me.Panel108.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(168, 24)
        Me.Panel108.TabIndex = 45
        '
        'btnFAULTfour_LATCH_2
        '
        Me.btnFAULTfour_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_2.Name = "btnFAULTfour_LATCH_2"
        Me.btnFAULTfour_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_2.TabIndex = 23
        Me.btnFAULTfour_LATCH_2.Text = "--"
        Me.btnFAULTfour_LATCH_2.UseVisualStyleBackColor = False
        '
        'TextBox107
        '
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Location = New System.Drawing.Point(3, 6)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(90, 13)
        Me.TextBox107.TabIndex = 4
        Me.TextBox107.Text = "Reserved"
        '
        'Panel109
        '
        Me.Panel109.Controls.Add(Me.btnFAULTfour_LATCH_3)
        Me.Panel109.Controls.Add(Me.TextBox108)
        Me.Panel109.Location = New System.Drawing.Point(5, 127)
        Me.Panel109.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(168, 24)
        Me.Panel109.TabIndex = 44
        '
        'btnFAULTfour_LATCH_3
        '
        Me.btnFAULTfour_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_3.Name = "btnFAULTfour_LATCH_3"
        Me.btnFAULTfour_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_3.TabIndex = 23
        Me.btnFAULTfour_LATCH_3.Text = "--"
        Me.btnFAULTfour_LATCH_3.UseVisualStyleBackColor = False
        '
        'TextBox108
        '
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Location = New System.Drawing.Point(3, 6)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(90, 13)
        Me.TextBox108.TabIndex = 4
        Me.TextBox108.Text = "Reserved"
        '
        'Panel110
        '
        Me.Panel110.Controls.Add(Me.btnFAULTfour_LATCH_4)
        Me.Panel110.Controls.Add(Me.TextBox109)
        Me.Panel110.Location = New System.Drawing.Point(5, 104)
        Me.Panel110.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(168, 24)
        Me.Panel110.TabIndex = 39
        '
        'btnFAULTfour_LATCH_4
        '
        Me.btnFAULTfour_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_4.Name = "btnFAULTfour_LATCH_4"
        Me.btnFAULTfour_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_4.TabIndex = 23
        Me.btnFAULTfour_LATCH_4.Text = "--"
        Me.btnFAULTfour_LATCH_4.UseVisualStyleBackColor = False
        '
        'TextBox109
        '
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Location = New System.Drawing.Point(3, 6)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(90, 13)
        Me.TextBox109.TabIndex = 4
        Me.TextBox109.Text = "Reserved"
        '
        'Panel111
        '
        Me.Panel111.Controls.Add(Me.btnFAULTfour_LATCH_5)
        Me.Panel111.Controls.Add(Me.TextBox110)
        Me.Panel111.Location = New System.Drawing.Point(5, 81)
        Me.Panel111.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(168, 24)
        Me.Panel111.TabIndex = 38
        '
        'btnFAULTfour_LATCH_5
        '
        Me.btnFAULTfour_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_5.Name = "btnFAULTfour_LATCH_5"
        Me.btnFAULTfour_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_5.TabIndex = 23
        Me.btnFAULTfour_LATCH_5.Text = "--"
        Me.btnFAULTfour_LATCH_5.UseVisualStyleBackColor = False
        '
        'TextBox110
        '
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Location = New System.Drawing.Point(3, 6)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(90, 13)
        Me.TextBox110.TabIndex = 4
        Me.TextBox110.Text = "Reserved"
        '
        'Panel112
        '
        Me.Panel112.Controls.Add(Me.btnFAULTfour_LATCH_6)
        Me.Panel112.Controls.Add(Me.TextBox111)
        Me.Panel112.Location = New System.Drawing.Point(5, 58)
        Me.Panel112.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(168, 24)
        Me.Panel112.TabIndex = 37
        '
        'btnFAULTfour_LATCH_6
        '
        Me.btnFAULTfour_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_6.Name = "btnFAULTfour_LATCH_6"
        Me.btnFAULTfour_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_6.TabIndex = 23
        Me.btnFAULTfour_LATCH_6.Text = "--"
        Me.btnFAULTfour_LATCH_6.UseVisualStyleBackColor = False
        '
        'TextBox111
        '
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Location = New System.Drawing.Point(3, 6)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(90, 13)
        Me.TextBox111.TabIndex = 4
        Me.TextBox111.Text = "Reserved"
        '
        'Panel113
        '
        Me.Panel113.Controls.Add(Me.btnFAULTfour_LATCH_7)
        Me.Panel113.Controls.Add(Me.TextBox112)
        Me.Panel113.Location = New System.Drawing.Point(5, 35)
        Me.Panel113.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(168, 24)
        Me.Panel113.TabIndex = 36
        '
        'btnFAULTfour_LATCH_7
        '
        Me.btnFAULTfour_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTfour_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTfour_LATCH_7.Name = "btnFAULTfour_LATCH_7"
        Me.btnFAULTfour_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTfour_LATCH_7.TabIndex = 23
        Me.btnFAULTfour_LATCH_7.Text = "--"
        Me.btnFAULTfour_LATCH_7.UseVisualStyleBackColor = False
        '
        'TextBox112
        '
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Location = New System.Drawing.Point(3, 6)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(90, 13)
        Me.TextBox112.TabIndex = 4
        Me.TextBox112.Text = "Reserved"
        '
        'gboxFAULT6
        '
        Me.gboxFAULT6.Controls.Add(Me.Label281)
        Me.gboxFAULT6.Controls.Add(Me.Label282)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_quickset)
        Me.gboxFAULT6.Controls.Add(Me.btnRead99)
        Me.gboxFAULT6.Controls.Add(Me.Label283)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_0)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_1)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_2)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_3)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_4)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_5)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_6)
        Me.gboxFAULT6.Controls.Add(Me.btnFAULTsix_LIVE_7)
        Me.gboxFAULT6.Controls.Add(Me.btnRead104)
        Me.gboxFAULT6.Controls.Add(Me.btnWrite104)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_7)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_0)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_1)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_2)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_3)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_4)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_5)
        Me.gboxFAULT6.Controls.Add(Me.cboFAULTsix_MASK_6)
        Me.gboxFAULT6.Controls.Add(Me.Label284)
        Me.gboxFAULT6.Controls.Add(Me.Label286)
        Me.gboxFAULT6.Controls.Add(Me.btnRead94)
        Me.gboxFAULT6.Controls.Add(Me.btnWrite94)
        Me.gboxFAULT6.Controls.Add(Me.Panel98)
        Me.gboxFAULT6.Controls.Add(Me.Panel99)
        Me.gboxFAULT6.Controls.Add(Me.Panel100)
        Me.gboxFAULT6.Controls.Add(Me.Panel101)
        Me.gboxFAULT6.Controls.Add(Me.Panel102)
        Me.gboxFAULT6.Controls.Add(Me.Panel103)
        Me.gboxFAULT6.Controls.Add(Me.Panel104)
        Me.gboxFAULT6.Controls.Add(Me.Panel105)
        Me.gboxFAULT6.Location = New System.Drawing.Point(751, 12)
        Me.gboxFAULT6.Name = "gboxFAULT6"
        Me.gboxFAULT6.Size = New System.Drawing.Size(321, 313)
        Me.gboxFAULT6.TabIndex = 45
        Me.gboxFAULT6.TabStop = False
        Me.gboxFAULT6.Text = "FAULT Latched Status 6 (Reg 0x5E) :: Live Status 6 (Reg0x63)"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(7, 229)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(73, 26)
        Me.Label281.TabIndex = 113
        Me.Label281.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(182, 293)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(54, 13)
        Me.Label282.TabIndex = 112
        Me.Label282.Text = "Quick Set"
        '
        'cboFAULTsix_MASK_quickset
        '
        Me.cboFAULTsix_MASK_quickset.Location = New System.Drawing.Point(249, 285)
        Me.cboFAULTsix_MASK_quickset.Name = "cboFAULTsix_MASK_quickset"
        Me.cboFAULTsix_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_quickset.TabIndex = 109
        '
        'btnRead99
        '
        Me.btnRead99.Location = New System.Drawing.Point(183, 230)
        Me.btnRead99.Name = "btnRead99"
        Me.btnRead99.Size = New System.Drawing.Size(48, 21)
        Me.btnRead99.TabIndex = 108
        Me.btnRead99.Text = "Read"
        Me.btnRead99.UseVisualStyleBackColor = True
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(191, 21)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(30, 13)
        Me.Label283.TabIndex = 107
        Me.Label283.Text = "LIVE"
        '
        'btnFAULTsix_LIVE_0
        '
        Me.btnFAULTsix_LIVE_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_0.Location = New System.Drawing.Point(176, 198)
        Me.btnFAULTsix_LIVE_0.Name = "btnFAULTsix_LIVE_0"
        Me.btnFAULTsix_LIVE_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_0.TabIndex = 106
        Me.btnFAULTsix_LIVE_0.Text = "--"
        Me.btnFAULTsix_LIVE_0.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_1
        '
        Me.btnFAULTsix_LIVE_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_1.Location = New System.Drawing.Point(176, 175)
        Me.btnFAULTsix_LIVE_1.Name = "btnFAULTsix_LIVE_1"
        Me.btnFAULTsix_LIVE_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_1.TabIndex = 105
        Me.btnFAULTsix_LIVE_1.Text = "--"
        Me.btnFAULTsix_LIVE_1.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_2
        '
        Me.btnFAULTsix_LIVE_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_2.Location = New System.Drawing.Point(176, 152)
        Me.btnFAULTsix_LIVE_2.Name = "btnFAULTsix_LIVE_2"
        Me.btnFAULTsix_LIVE_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_2.TabIndex = 104
        Me.btnFAULTsix_LIVE_2.Text = "--"
        Me.btnFAULTsix_LIVE_2.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_3
        '
        Me.btnFAULTsix_LIVE_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_3.Location = New System.Drawing.Point(176, 129)
        Me.btnFAULTsix_LIVE_3.Name = "btnFAULTsix_LIVE_3"
        Me.btnFAULTsix_LIVE_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_3.TabIndex = 103
        Me.btnFAULTsix_LIVE_3.Text = "--"
        Me.btnFAULTsix_LIVE_3.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_4
        '
        Me.btnFAULTsix_LIVE_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_4.Location = New System.Drawing.Point(176, 106)
        Me.btnFAULTsix_LIVE_4.Name = "btnFAULTsix_LIVE_4"
        Me.btnFAULTsix_LIVE_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_4.TabIndex = 102
        Me.btnFAULTsix_LIVE_4.Text = "--"
        Me.btnFAULTsix_LIVE_4.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_5
        '
        Me.btnFAULTsix_LIVE_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_5.Location = New System.Drawing.Point(176, 83)
        Me.btnFAULTsix_LIVE_5.Name = "btnFAULTsix_LIVE_5"
        Me.btnFAULTsix_LIVE_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_5.TabIndex = 101
        Me.btnFAULTsix_LIVE_5.Text = "--"
        Me.btnFAULTsix_LIVE_5.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_6
        '
        Me.btnFAULTsix_LIVE_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_6.Location = New System.Drawing.Point(176, 60)
        Me.btnFAULTsix_LIVE_6.Name = "btnFAULTsix_LIVE_6"
        Me.btnFAULTsix_LIVE_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_6.TabIndex = 100
        Me.btnFAULTsix_LIVE_6.Text = "--"
        Me.btnFAULTsix_LIVE_6.UseVisualStyleBackColor = False
        '
        'btnFAULTsix_LIVE_7
        '
        Me.btnFAULTsix_LIVE_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LIVE_7.Location = New System.Drawing.Point(176, 37)
        Me.btnFAULTsix_LIVE_7.Name = "btnFAULTsix_LIVE_7"
        Me.btnFAULTsix_LIVE_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LIVE_7.TabIndex = 99
        Me.btnFAULTsix_LIVE_7.Text = "--"
        Me.btnFAULTsix_LIVE_7.UseVisualStyleBackColor = False
        '
        'btnRead104
        '
        Me.btnRead104.Location = New System.Drawing.Point(263, 230)
        Me.btnRead104.Name = "btnRead104"
        Me.btnRead104.Size = New System.Drawing.Size(48, 21)
        Me.btnRead104.TabIndex = 98
        Me.btnRead104.Text = "Read"
        Me.btnRead104.UseVisualStyleBackColor = True
        '
        'btnWrite104
        '
        Me.btnWrite104.Location = New System.Drawing.Point(263, 258)
        Me.btnWrite104.Name = "btnWrite104"
        Me.btnWrite104.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite104.TabIndex = 97
        Me.btnWrite104.Text = "Write"
        Me.btnWrite104.UseVisualStyleBackColor = True
        '
        'cboFAULTsix_MASK_7
        '
        Me.cboFAULTsix_MASK_7.Location = New System.Drawing.Point(249, 37)
        Me.cboFAULTsix_MASK_7.Name = "cboFAULTsix_MASK_7"
        Me.cboFAULTsix_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_7.TabIndex = 96
        '
        'cboFAULTsix_MASK_0
        '
        Me.cboFAULTsix_MASK_0.Location = New System.Drawing.Point(249, 198)
        Me.cboFAULTsix_MASK_0.Name = "cboFAULTsix_MASK_0"
        Me.cboFAULTsix_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_0.TabIndex = 95
        '
        'cboFAULTsix_MASK_1
        '
        Me.cboFAULTsix_MASK_1.Location = New System.Drawing.Point(249, 175)
        Me.cboFAULTsix_MASK_1.Name = "cboFAULTsix_MASK_1"
        Me.cboFAULTsix_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_1.TabIndex = 94
        '
        'cboFAULTsix_MASK_2
        '
        Me.cboFAULTsix_MASK_2.Location = New System.Drawing.Point(249, 152)
        Me.cboFAULTsix_MASK_2.Name = "cboFAULTsix_MASK_2"
        Me.cboFAULTsix_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_2.TabIndex = 93
        '
        'cboFAULTsix_MASK_3
        '
        Me.cboFAULTsix_MASK_3.Location = New System.Drawing.Point(249, 129)
        Me.cboFAULTsix_MASK_3.Name = "cboFAULTsix_MASK_3"
        Me.cboFAULTsix_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_3.TabIndex = 92
        '
        'cboFAULTsix_MASK_4
        '
        Me.cboFAULTsix_MASK_4.Location = New System.Drawing.Point(249, 106)
        Me.cboFAULTsix_MASK_4.Name = "cboFAULTsix_MASK_4"
        Me.cboFAULTsix_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_4.TabIndex = 91
        '
        'cboFAULTsix_MASK_5
        '
        Me.cboFAULTsix_MASK_5.Location = New System.Drawing.Point(249, 83)
        Me.cboFAULTsix_MASK_5.Name = "cboFAULTsix_MASK_5"
        Me.cboFAULTsix_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_5.TabIndex = 90
        '
        'cboFAULTsix_MASK_6
        '
        Me.cboFAULTsix_MASK_6.Location = New System.Drawing.Point(249, 60)
        Me.cboFAULTsix_MASK_6.Name = "cboFAULTsix_MASK_6"
        Me.cboFAULTsix_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTsix_MASK_6.TabIndex = 89
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(235, 20)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(86, 13)
        Me.Label284.TabIndex = 88
        Me.Label284.Text = "INT Mask (0x68)"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(113, 20)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(57, 13)
        Me.Label286.TabIndex = 65
        Me.Label286.Text = "LATCHED"
        '
        'btnRead94
        '
        Me.btnRead94.Location = New System.Drawing.Point(116, 229)
        Me.btnRead94.Name = "btnRead94"
        Me.btnRead94.Size = New System.Drawing.Size(48, 21)
        Me.btnRead94.TabIndex = 49
        Me.btnRead94.Text = "Read"
        Me.btnRead94.UseVisualStyleBackColor = True
        '
        'btnWrite94
        '
        Me.btnWrite94.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite94.Name = "btnWrite94"
        Me.btnWrite94.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite94.TabIndex = 48
        Me.btnWrite94.Text = "Wr '1'"
        Me.btnWrite94.UseVisualStyleBackColor = True
        '
        'Panel98
        '
        Me.Panel98.Controls.Add(Me.btnFAULTsix_LATCH_0)
        Me.Panel98.Controls.Add(Me.TextBox97)
        Me.Panel98.Location = New System.Drawing.Point(5, 196)
        Me.Panel98.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(168, 24)
        Me.Panel98.TabIndex = 47
        '
        'btnFAULTsix_LATCH_0
        '
        Me.btnFAULTsix_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_0.Name = "btnFAULTsix_LATCH_0"
        Me.btnFAULTsix_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_0.TabIndex = 23
        Me.btnFAULTsix_LATCH_0.Text = "--"
        Me.btnFAULTsix_LATCH_0.UseVisualStyleBackColor = False
        '
        'TextBox97
        '
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Location = New System.Drawing.Point(3, 6)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(90, 13)
        Me.TextBox97.TabIndex = 4
        Me.TextBox97.Text = "OTP Warn"
        '
        'Panel99
        '
        Me.Panel99.Controls.Add(Me.btnFAULTsix_LATCH_1)
        Me.Panel99.Controls.Add(Me.TextBox98)
        Me.Panel99.Location = New System.Drawing.Point(5, 173)
        Me.Panel99.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(168, 24)
        Me.Panel99.TabIndex = 46
        '
        'btnFAULTsix_LATCH_1
        '
        Me.btnFAULTsix_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_1.Name = "btnFAULTsix_LATCH_1"
        Me.btnFAULTsix_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_1.TabIndex = 23
        Me.btnFAULTsix_LATCH_1.Text = "--"
        Me.btnFAULTsix_LATCH_1.UseVisualStyleBackColor = False
        '
        'TextBox98
        '
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Location = New System.Drawing.Point(3, 6)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(90, 13)
        Me.TextBox98.TabIndex = 4
        Me.TextBox98.Text = "OTP"
        '
        'Panel100
        '
        Me.Panel100.Controls.Add(Me.btnFAULTsix_LATCH_2)
        Me.Panel100.Controls.Add(Me.TextBox99)
        Me.Panel100.Location = New System.Drawing.Point(5, 150)
        Me.Panel100.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(168, 24)
        Me.Panel100.TabIndex = 45
        '
        'btnFAULTsix_LATCH_2
        '
        Me.btnFAULTsix_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_2.Name = "btnFAULTsix_LATCH_2"
        Me.btnFAULTsix_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_2.TabIndex = 23
        Me.btnFAULTsix_LATCH_2.Text = "--"
        Me.btnFAULTsix_LATCH_2.UseVisualStyleBackColor = False
        '
        'TextBox99
        '
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Location = New System.Drawing.Point(3, 6)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(90, 13)
        Me.TextBox99.TabIndex = 4
        Me.TextBox99.Text = "WDT Error"
        '
        'Panel101
        '
        Me.Panel101.Controls.Add(Me.btnFAULTsix_LATCH_3)
        Me.Panel101.Controls.Add(Me.TextBox100)
        Me.Panel101.Location = New System.Drawing.Point(5, 127)
        Me.Panel101.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(168, 24)
        Me.Panel101.TabIndex = 44
        '
        'btnFAULTsix_LATCH_3
        '
        Me.btnFAULTsix_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_3.Name = "btnFAULTsix_LATCH_3"
        Me.btnFAULTsix_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_3.TabIndex = 23
        Me.btnFAULTsix_LATCH_3.Text = "--"
        Me.btnFAULTsix_LATCH_3.UseVisualStyleBackColor = False
        '
        'TextBox100
        '
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Location = New System.Drawing.Point(3, 6)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(90, 13)
        Me.TextBox100.TabIndex = 4
        Me.TextBox100.Text = "CRST Triggered"
        '
        'Panel102
        '
        Me.Panel102.Controls.Add(Me.btnFAULTsix_LATCH_4)
        Me.Panel102.Controls.Add(Me.TextBox101)
        Me.Panel102.Location = New System.Drawing.Point(5, 104)
        Me.Panel102.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(168, 24)
        Me.Panel102.TabIndex = 39
        '
        'btnFAULTsix_LATCH_4
        '
        Me.btnFAULTsix_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_4.Name = "btnFAULTsix_LATCH_4"
        Me.btnFAULTsix_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_4.TabIndex = 23
        Me.btnFAULTsix_LATCH_4.Text = "--"
        Me.btnFAULTsix_LATCH_4.UseVisualStyleBackColor = False
        '
        'TextBox101
        '
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Location = New System.Drawing.Point(3, 6)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(90, 13)
        Me.TextBox101.TabIndex = 4
        Me.TextBox101.Text = "NVM Error"
        '
        'Panel103
        '
        Me.Panel103.Controls.Add(Me.btnFAULTsix_LATCH_5)
        Me.Panel103.Controls.Add(Me.TextBox102)
        Me.Panel103.Location = New System.Drawing.Point(5, 81)
        Me.Panel103.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(168, 24)
        Me.Panel103.TabIndex = 38
        '
        'btnFAULTsix_LATCH_5
        '
        Me.btnFAULTsix_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_5.Name = "btnFAULTsix_LATCH_5"
        Me.btnFAULTsix_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_5.TabIndex = 23
        Me.btnFAULTsix_LATCH_5.Text = "--"
        Me.btnFAULTsix_LATCH_5.UseVisualStyleBackColor = False
        '
        'TextBox102
        '
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Location = New System.Drawing.Point(3, 6)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(90, 13)
        Me.TextBox102.TabIndex = 4
        Me.TextBox102.Text = "AVDD UVLO"
        '
        'Panel104
        '
        Me.Panel104.Controls.Add(Me.btnFAULTsix_LATCH_6)
        Me.Panel104.Controls.Add(Me.TextBox103)
        Me.Panel104.Location = New System.Drawing.Point(5, 58)
        Me.Panel104.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(168, 24)
        Me.Panel104.TabIndex = 37
        '
        'btnFAULTsix_LATCH_6
        '
        Me.btnFAULTsix_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_6.Name = "btnFAULTsix_LATCH_6"
        Me.btnFAULTsix_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_6.TabIndex = 23
        Me.btnFAULTsix_LATCH_6.Text = "--"
        Me.btnFAULTsix_LATCH_6.UseVisualStyleBackColor = False
        '
        'TextBox103
        '
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Location = New System.Drawing.Point(3, 6)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(90, 13)
        Me.TextBox103.TabIndex = 4
        Me.TextBox103.Text = "VREFIN UVLO"
        '
        'Panel105
        '
        Me.Panel105.Controls.Add(Me.btnFAULTsix_LATCH_7)
        Me.Panel105.Controls.Add(Me.TextBox104)
        Me.Panel105.Location = New System.Drawing.Point(5, 35)
        Me.Panel105.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(168, 24)
        Me.Panel105.TabIndex = 36
        '
        'btnFAULTsix_LATCH_7
        '
        Me.btnFAULTsix_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTsix_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTsix_LATCH_7.Name = "btnFAULTsix_LATCH_7"
        Me.btnFAULTsix_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTsix_LATCH_7.TabIndex = 23
        Me.btnFAULTsix_LATCH_7.Text = "--"
        Me.btnFAULTsix_LATCH_7.UseVisualStyleBackColor = False
        '
        'TextBox104
        '
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Location = New System.Drawing.Point(3, 6)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(90, 13)
        Me.TextBox104.TabIndex = 4
        Me.TextBox104.Text = "Pgood CCBAT"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.gboxEE_Fault)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage10.TabIndex = 36
        Me.TabPage10.Text = "Fault ECC"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.gboxMPIO_Assertion)
        Me.TabPage14.Controls.Add(Me.GroupBox94)
        Me.TabPage14.Controls.Add(Me.GroupBox95)
        Me.TabPage14.Controls.Add(Me.GroupBox96)
        Me.TabPage14.Controls.Add(Me.GroupBox91)
        Me.TabPage14.Controls.Add(Me.GroupBox92)
        Me.TabPage14.Controls.Add(Me.GroupBox93)
        Me.TabPage14.Controls.Add(Me.GroupBox88)
        Me.TabPage14.Controls.Add(Me.GroupBox89)
        Me.TabPage14.Controls.Add(Me.GroupBox90)
        Me.TabPage14.Controls.Add(Me.GroupBox85)
        Me.TabPage14.Controls.Add(Me.GroupBox82)
        Me.TabPage14.Controls.Add(Me.GroupBox86)
        Me.TabPage14.Controls.Add(Me.GroupBox87)
        Me.TabPage14.Controls.Add(Me.GroupBox83)
        Me.TabPage14.Controls.Add(Me.GroupBox84)
        Me.TabPage14.Controls.Add(Me.GroupBox81)
        Me.TabPage14.Controls.Add(Me.GroupBox23)
        Me.TabPage14.Controls.Add(Me.gboxMPIO0)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage14.TabIndex = 38
        Me.TabPage14.Text = "MPIO"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'gboxMPIO_Assertion
        '
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label262)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO4)
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label261)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO5)
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label260)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO3)
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label259)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO2)
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label258)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO1)
        Me.gboxMPIO_Assertion.Controls.Add(Me.Label257)
        Me.gboxMPIO_Assertion.Controls.Add(Me.cboAssertion_MPIO0)
        Me.gboxMPIO_Assertion.Controls.Add(Me.btnWrite128)
        Me.gboxMPIO_Assertion.Controls.Add(Me.btnRead128)
        Me.gboxMPIO_Assertion.Location = New System.Drawing.Point(1121, 3)
        Me.gboxMPIO_Assertion.Name = "gboxMPIO_Assertion"
        Me.gboxMPIO_Assertion.Size = New System.Drawing.Size(164, 331)
        Me.gboxMPIO_Assertion.TabIndex = 83
        Me.gboxMPIO_Assertion.TabStop = False
        Me.gboxMPIO_Assertion.Text = "MPIOx Assertion (Reg0x80)"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(7, 216)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(50, 26)
        Me.Label262.TabIndex = 75
        Me.Label262.Text = "MPIO4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO4
        '
        Me.cboAssertion_MPIO4.DropDownWidth = 91
        Me.cboAssertion_MPIO4.Location = New System.Drawing.Point(63, 218)
        Me.cboAssertion_MPIO4.Name = "cboAssertion_MPIO4"
        Me.cboAssertion_MPIO4.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO4.TabIndex = 76
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(7, 265)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(50, 26)
        Me.Label261.TabIndex = 73
        Me.Label261.Text = "MPIO5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO5
        '
        Me.cboAssertion_MPIO5.DropDownWidth = 91
        Me.cboAssertion_MPIO5.Location = New System.Drawing.Point(63, 267)
        Me.cboAssertion_MPIO5.Name = "cboAssertion_MPIO5"
        Me.cboAssertion_MPIO5.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO5.TabIndex = 74
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(6, 167)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(50, 26)
        Me.Label260.TabIndex = 71
        Me.Label260.Text = "MPIO3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO3
        '
        Me.cboAssertion_MPIO3.DropDownWidth = 91
        Me.cboAssertion_MPIO3.Location = New System.Drawing.Point(62, 169)
        Me.cboAssertion_MPIO3.Name = "cboAssertion_MPIO3"
        Me.cboAssertion_MPIO3.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO3.TabIndex = 72
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(6, 118)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(50, 26)
        Me.Label259.TabIndex = 69
        Me.Label259.Text = "MPIO2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO2
        '
        Me.cboAssertion_MPIO2.DropDownWidth = 91
        Me.cboAssertion_MPIO2.Location = New System.Drawing.Point(62, 120)
        Me.cboAssertion_MPIO2.Name = "cboAssertion_MPIO2"
        Me.cboAssertion_MPIO2.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO2.TabIndex = 70
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(6, 69)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(50, 26)
        Me.Label258.TabIndex = 67
        Me.Label258.Text = "MPIO1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO1
        '
        Me.cboAssertion_MPIO1.DropDownWidth = 91
        Me.cboAssertion_MPIO1.Location = New System.Drawing.Point(62, 71)
        Me.cboAssertion_MPIO1.Name = "cboAssertion_MPIO1"
        Me.cboAssertion_MPIO1.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO1.TabIndex = 68
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(6, 20)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(50, 26)
        Me.Label257.TabIndex = 65
        Me.Label257.Text = "MPIO0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAssertion_MPIO0
        '
        Me.cboAssertion_MPIO0.DropDownWidth = 91
        Me.cboAssertion_MPIO0.Location = New System.Drawing.Point(62, 22)
        Me.cboAssertion_MPIO0.Name = "cboAssertion_MPIO0"
        Me.cboAssertion_MPIO0.Size = New System.Drawing.Size(91, 21)
        Me.cboAssertion_MPIO0.TabIndex = 66
        '
        'btnWrite128
        '
        Me.btnWrite128.Location = New System.Drawing.Point(101, 304)
        Me.btnWrite128.Name = "btnWrite128"
        Me.btnWrite128.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite128.TabIndex = 63
        Me.btnWrite128.Text = "Write"
        Me.btnWrite128.UseVisualStyleBackColor = True
        '
        'btnRead128
        '
        Me.btnRead128.Location = New System.Drawing.Point(32, 304)
        Me.btnRead128.Name = "btnRead128"
        Me.btnRead128.Size = New System.Drawing.Size(44, 21)
        Me.btnRead128.TabIndex = 64
        Me.btnRead128.Text = "Read"
        Me.btnRead128.UseVisualStyleBackColor = True
        '
        'GroupBox94
        '
        Me.GroupBox94.Controls.Add(Me.Label252)
        Me.GroupBox94.Controls.Add(Me.cboPwrOff_MPIO5)
        Me.GroupBox94.Controls.Add(Me.btnWrite125)
        Me.GroupBox94.Controls.Add(Me.btnRead125)
        Me.GroupBox94.Location = New System.Drawing.Point(840, 273)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Size = New System.Drawing.Size(275, 50)
        Me.GroupBox94.TabIndex = 82
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "MPIO5 Power Off (Reg0x7D)"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(6, 20)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(42, 26)
        Me.Label252.TabIndex = 65
        Me.Label252.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPwrOff_MPIO5
        '
        Me.cboPwrOff_MPIO5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPwrOff_MPIO5.Location = New System.Drawing.Point(48, 23)
        Me.cboPwrOff_MPIO5.Name = "cboPwrOff_MPIO5"
        Me.cboPwrOff_MPIO5.Size = New System.Drawing.Size(91, 21)
        Me.cboPwrOff_MPIO5.TabIndex = 66
        '
        'btnWrite125
        '
        Me.btnWrite125.Location = New System.Drawing.Point(213, 23)
        Me.btnWrite125.Name = "btnWrite125"
        Me.btnWrite125.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite125.TabIndex = 63
        Me.btnWrite125.Text = "Write"
        Me.btnWrite125.UseVisualStyleBackColor = True
        '
        'btnRead125
        '
        Me.btnRead125.Location = New System.Drawing.Point(153, 23)
        Me.btnRead125.Name = "btnRead125"
        Me.btnRead125.Size = New System.Drawing.Size(44, 21)
        Me.btnRead125.TabIndex = 64
        Me.btnRead125.Text = "Read"
        Me.btnRead125.UseVisualStyleBackColor = True
        '
        'GroupBox95
        '
        Me.GroupBox95.Controls.Add(Me.Label253)
        Me.GroupBox95.Controls.Add(Me.cboPwrOn_MPIO5)
        Me.GroupBox95.Controls.Add(Me.btnWrite124)
        Me.GroupBox95.Controls.Add(Me.btnRead124)
        Me.GroupBox95.Location = New System.Drawing.Point(568, 273)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(265, 50)
        Me.GroupBox95.TabIndex = 81
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "MPIO5 Power On (Reg0x7C)"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(6, 18)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(42, 26)
        Me.Label253.TabIndex = 65
        Me.Label253.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPwrOn_MPIO5
        '
        Me.cboPwrOn_MPIO5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPwrOn_MPIO5.Location = New System.Drawing.Point(48, 23)
        Me.cboPwrOn_MPIO5.Name = "cboPwrOn_MPIO5"
        Me.cboPwrOn_MPIO5.Size = New System.Drawing.Size(91, 21)
        Me.cboPwrOn_MPIO5.TabIndex = 66
        '
        'btnWrite124
        '
        Me.btnWrite124.Location = New System.Drawing.Point(213, 23)
        Me.btnWrite124.Name = "btnWrite124"
        Me.btnWrite124.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite124.TabIndex = 63
        Me.btnWrite124.Text = "Write"
        Me.btnWrite124.UseVisualStyleBackColor = True
        '
        'btnRead124
        '
        Me.btnRead124.Location = New System.Drawing.Point(153, 23)
        Me.btnRead124.Name = "btnRead124"
        Me.btnRead124.Size = New System.Drawing.Size(44, 21)
        Me.btnRead124.TabIndex = 64
        Me.btnRead124.Text = "Read"
        Me.btnRead124.UseVisualStyleBackColor = True
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.Label254)
        Me.GroupBox96.Controls.Add(Me.cboFunction_MPIO5)
        Me.GroupBox96.Controls.Add(Me.Label255)
        Me.GroupBox96.Controls.Add(Me.cboType_MPIO5)
        Me.GroupBox96.Controls.Add(Me.Label256)
        Me.GroupBox96.Controls.Add(Me.cboInvert_MPIO5)
        Me.GroupBox96.Controls.Add(Me.btnWrite143)
        Me.GroupBox96.Controls.Add(Me.btnRead143)
        Me.GroupBox96.Location = New System.Drawing.Point(7, 273)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(555, 50)
        Me.GroupBox96.TabIndex = 80
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "MPIO5 Config (Reg0x8F)"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(280, 26)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(48, 13)
        Me.Label254.TabIndex = 69
        Me.Label254.Text = "Function"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFunction_MPIO5
        '
        Me.cboFunction_MPIO5.Location = New System.Drawing.Point(334, 23)
        Me.cboFunction_MPIO5.Name = "cboFunction_MPIO5"
        Me.cboFunction_MPIO5.Size = New System.Drawing.Size(91, 21)
        Me.cboFunction_MPIO5.TabIndex = 70
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(143, 25)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(31, 13)
        Me.Label255.TabIndex = 67
        Me.Label255.Text = "Type"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboType_MPIO5
        '
        Me.cboType_MPIO5.Location = New System.Drawing.Point(177, 24)
        Me.cboType_MPIO5.Name = "cboType_MPIO5"
        Me.cboType_MPIO5.Size = New System.Drawing.Size(91, 21)
        Me.cboType_MPIO5.TabIndex = 68
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(6, 26)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(34, 13)
        Me.Label256.TabIndex = 65
        Me.Label256.Text = "Invert"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboInvert_MPIO5
        '
        Me.cboInvert_MPIO5.Location = New System.Drawing.Point(48, 22)
        Me.cboInvert_MPIO5.Name = "cboInvert_MPIO5"
        Me.cboInvert_MPIO5.Size = New System.Drawing.Size(81, 21)
        Me.cboInvert_MPIO5.TabIndex = 66
        '
        'btnWrite143
        '
        Me.btnWrite143.Location = New System.Drawing.Point(502, 23)
        Me.btnWrite143.Name = "btnWrite143"
        Me.btnWrite143.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite143.TabIndex = 63
        Me.btnWrite143.Text = "Write"
        Me.btnWrite143.UseVisualStyleBackColor = True
        '
        'btnRead143
        '
        Me.btnRead143.Location = New System.Drawing.Point(442, 23)
        Me.btnRead143.Name = "btnRead143"
        Me.btnRead143.Size = New System.Drawing.Size(44, 21)
        Me.btnRead143.TabIndex = 64
        Me.btnRead143.Text = "Read"
        Me.btnRead143.UseVisualStyleBackColor = True
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.Label247)
        Me.GroupBox91.Controls.Add(Me.cboPwrOff_MPIO4)
        Me.GroupBox91.Controls.Add(Me.btnWrite123)
        Me.GroupBox91.Controls.Add(Me.btnRead123)
        Me.GroupBox91.Location = New System.Drawing.Point(840, 219)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(275, 50)
        Me.GroupBox91.TabIndex = 79
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "MPIO4 Power Off (Reg0x7B)"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 20)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(42, 26)
        Me.Label247.TabIndex = 65
        Me.Label247.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPwrOff_MPIO4
        '
        Me.cboPwrOff_MPIO4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPwrOff_MPIO4.Location = New System.Drawing.Point(48, 23)
        Me.cboPwrOff_MPIO4.Name = "cboPwrOff_MPIO4"
        Me.cboPwrOff_MPIO4.Size = New System.Drawing.Size(91, 21)
        Me.cboPwrOff_MPIO4.TabIndex = 66
        '
        'btnWrite123
        '
        Me.btnWrite123.Location = New System.Drawing.Point(213, 23)
        Me.btnWrite123.Name = "btnWrite123"
        Me.btnWrite123.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite123.TabIndex = 63
        Me.btnWrite123.Text = "Write"
        Me.btnWrite123.UseVisualStyleBackColor = True
        '
        'btnRead123
        '
        Me.btnRead123.Location = New System.Drawing.Point(153, 23)
        Me.btnRead123.Name = "btnRead123"
        Me.btnRead123.Size = New System.Drawing.Size(44, 21)
        Me.btnRead123.TabIndex = 64
        Me.btnRead123.Text = "Read"
        Me.btnRead123.UseVisualStyleBackColor = True
        '
        'GroupBox92
        '
        Me.GroupBox92.Controls.Add(Me.Label248)
        Me.GroupBox92.Controls.Add(Me.cboPwrOn_MPIO4)
        Me.GroupBox92.Controls.Add(Me.btnWrite122)
        Me.GroupBox92.Controls.Add(Me.btnRead122)
        Me.GroupBox92.Location = New System.Drawing.Point(568, 219)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(265, 50)
        Me.GroupBox92.TabIndex = 78
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "MPIO4 Power On (Reg0x7A)"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(6, 18)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(42, 26)
        Me.Label248.TabIndex = 65
        Me.Label248.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPwrOn_MPIO4
        '
        Me.cboPwrOn_MPIO4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPwrOn_MPIO4.Location = New System.Drawing.Point(48, 23)
        Me.cboPwrOn_MPIO4.Name = "cboPwrOn_MPIO4"
        Me.cboPwrOn_MPIO4.Size = New System.Drawing.Size(91, 21)
        Me.cboPwrOn_MPIO4.TabIndex = 66
        '
        'btnWrite122
        '
        Me.btnWrite122.Location = New System.Drawing.Point(213, 23)
        Me.btnWrite122.Name = "btnWrite122"
        Me.btnWrite122.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite122.TabIndex = 63
        Me.btnWrite122.Text = "Write"
        Me.btnWrite122.UseVisualStyleBackColor = True
        '
        'btnRead122
        '
        Me.btnRead122.Location = New System.Drawing.Point(153, 23)
        Me.btnRead122.Name = "btnRead122"
        Me.btnRead122.Size = New System.Drawing.Size(44, 21)
        Me.btnRead122.TabIndex = 64
        Me.btnRead122.Text = "Read"
        Me.btnRead122.UseVisualStyleBackColor = True
        '
        'GroupBox93
        '
        Me.GroupBox93.Controls.Add(Me.Label249)
        Me.GroupBox93.Controls.Add(Me.cboFunction_MPIO4)
        Me.GroupBox93.Controls.Add(Me.Label250)
        Me.GroupBox93.Controls.Add(Me.cboType_MPIO4)
        Me.GroupBox93.Controls.Add(Me.Label251)
        Me.GroupBox93.Controls.Add(Me.cboInvert_MPIO4)
        Me.GroupBox93.Controls.Add(Me.btnWrite142)
        Me.GroupBox93.Controls.Add(Me.btnRead142)
        Me.GroupBox93.Location = New System.Drawing.Point(7, 219)
        Me.GroupBox93.Name = "GroupBox93"
End Sub
End Class
