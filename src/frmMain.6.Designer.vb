Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead87.Location = New System.Drawing.Point(9, 171)
        Me.btnRead87.Name = "btnRead87"
        Me.btnRead87.Size = New System.Drawing.Size(44, 21)
        Me.btnRead87.TabIndex = 38
        Me.btnRead87.Text = "Read"
        Me.btnRead87.UseVisualStyleBackColor = True
        '
        'btnWrite87
        '
        Me.btnWrite87.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite87.Name = "btnWrite87"
        Me.btnWrite87.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite87.TabIndex = 37
        Me.btnWrite87.Text = "Write"
        Me.btnWrite87.UseVisualStyleBackColor = True
        '
        'cboSS_SR_LDO3
        '
        Me.cboSS_SR_LDO3.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_LDO3.Name = "cboSS_SR_LDO3"
        Me.cboSS_SR_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_LDO3.TabIndex = 63
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(6, 29)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(51, 26)
        Me.Label406.TabIndex = 10
        Me.Label406.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.Label407)
        Me.GroupBox133.Controls.Add(Me.cboDelay_PwrOff_LDO3)
        Me.GroupBox133.Controls.Add(Me.btnRead86)
        Me.GroupBox133.Controls.Add(Me.btnWrite86)
        Me.GroupBox133.Location = New System.Drawing.Point(949, 158)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox133.TabIndex = 102
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "Power-Off  (Reg 0x56)"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(6, 19)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(54, 26)
        Me.Label407.TabIndex = 40
        Me.Label407.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_LDO3
        '
        Me.cboDelay_PwrOff_LDO3.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_LDO3.Name = "cboDelay_PwrOff_LDO3"
        Me.cboDelay_PwrOff_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_LDO3.TabIndex = 62
        '
        'btnRead86
        '
        Me.btnRead86.Location = New System.Drawing.Point(10, 55)
        Me.btnRead86.Name = "btnRead86"
        Me.btnRead86.Size = New System.Drawing.Size(44, 21)
        Me.btnRead86.TabIndex = 38
        Me.btnRead86.Text = "Read"
        Me.btnRead86.UseVisualStyleBackColor = True
        '
        'btnWrite86
        '
        Me.btnWrite86.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite86.Name = "btnWrite86"
        Me.btnWrite86.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite86.TabIndex = 37
        Me.btnWrite86.Text = "Write"
        Me.btnWrite86.UseVisualStyleBackColor = True
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.Label408)
        Me.GroupBox134.Controls.Add(Me.cboDelay_PwrOn_LDO3)
        Me.GroupBox134.Controls.Add(Me.btnRead85)
        Me.GroupBox134.Controls.Add(Me.btnWrite85)
        Me.GroupBox134.Location = New System.Drawing.Point(949, 41)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox134.TabIndex = 101
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "Power-On  (Reg 0x55)"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(6, 19)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(54, 26)
        Me.Label408.TabIndex = 40
        Me.Label408.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_LDO3
        '
        Me.cboDelay_PwrOn_LDO3.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_LDO3.Name = "cboDelay_PwrOn_LDO3"
        Me.cboDelay_PwrOn_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_LDO3.TabIndex = 62
        '
        'btnRead85
        '
        Me.btnRead85.Location = New System.Drawing.Point(10, 55)
        Me.btnRead85.Name = "btnRead85"
        Me.btnRead85.Size = New System.Drawing.Size(44, 21)
        Me.btnRead85.TabIndex = 38
        Me.btnRead85.Text = "Read"
        Me.btnRead85.UseVisualStyleBackColor = True
        '
        'btnWrite85
        '
        Me.btnWrite85.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite85.Name = "btnWrite85"
        Me.btnWrite85.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite85.TabIndex = 37
        Me.btnWrite85.Text = "Write"
        Me.btnWrite85.UseVisualStyleBackColor = True
        '
        'GroupBox135
        '
        Me.GroupBox135.Controls.Add(Me.GroupBox137)
        Me.GroupBox135.Location = New System.Drawing.Point(769, 41)
        Me.GroupBox135.Name = "GroupBox135"
        Me.GroupBox135.Size = New System.Drawing.Size(168, 254)
        Me.GroupBox135.TabIndex = 100
        Me.GroupBox135.TabStop = False
        Me.GroupBox135.Text = "LDO3 Output"
        '
        'GroupBox137
        '
        Me.GroupBox137.Controls.Add(Me.cboVo0_Active_LDO3)
        Me.GroupBox137.Controls.Add(Me.Label411)
        Me.GroupBox137.Controls.Add(Me.cboVo0_Sleep_LDO3)
        Me.GroupBox137.Controls.Add(Me.Label412)
        Me.GroupBox137.Controls.Add(Me.cboEN_Active_LDO3)
        Me.GroupBox137.Controls.Add(Me.Label413)
        Me.GroupBox137.Controls.Add(Me.btnRead84)
        Me.GroupBox137.Controls.Add(Me.btnWrite84)
        Me.GroupBox137.Controls.Add(Me.cboEN_Sleep_LDO3)
        Me.GroupBox137.Controls.Add(Me.Label414)
        Me.GroupBox137.Location = New System.Drawing.Point(11, 29)
        Me.GroupBox137.Name = "GroupBox137"
        Me.GroupBox137.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox137.TabIndex = 96
        Me.GroupBox137.TabStop = False
        Me.GroupBox137.Text = "Active/Sleep (Reg 0x54)"
        '
        'cboVo0_Active_LDO3
        '
        Me.cboVo0_Active_LDO3.Location = New System.Drawing.Point(68, 131)
        Me.cboVo0_Active_LDO3.Name = "cboVo0_Active_LDO3"
        Me.cboVo0_Active_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Active_LDO3.TabIndex = 68
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(6, 134)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(53, 13)
        Me.Label411.TabIndex = 67
        Me.Label411.Text = "Vo Active"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVo0_Sleep_LDO3
        '
        Me.cboVo0_Sleep_LDO3.Location = New System.Drawing.Point(68, 97)
        Me.cboVo0_Sleep_LDO3.Name = "cboVo0_Sleep_LDO3"
        Me.cboVo0_Sleep_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Sleep_LDO3.TabIndex = 66
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(6, 101)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(50, 13)
        Me.Label412.TabIndex = 65
        Me.Label412.Text = "Vo Sleep"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_Active_LDO3
        '
        Me.cboEN_Active_LDO3.Location = New System.Drawing.Point(68, 63)
        Me.cboEN_Active_LDO3.Name = "cboEN_Active_LDO3"
        Me.cboEN_Active_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Active_LDO3.TabIndex = 64
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(6, 63)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(55, 13)
        Me.Label413.TabIndex = 40
        Me.Label413.Text = "EN Active"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead84
        '
        Me.btnRead84.Location = New System.Drawing.Point(9, 171)
        Me.btnRead84.Name = "btnRead84"
        Me.btnRead84.Size = New System.Drawing.Size(44, 21)
        Me.btnRead84.TabIndex = 38
        Me.btnRead84.Text = "Read"
        Me.btnRead84.UseVisualStyleBackColor = True
        '
        'btnWrite84
        '
        Me.btnWrite84.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite84.Name = "btnWrite84"
        Me.btnWrite84.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite84.TabIndex = 37
        Me.btnWrite84.Text = "Write"
        Me.btnWrite84.UseVisualStyleBackColor = True
        '
        'cboEN_Sleep_LDO3
        '
        Me.cboEN_Sleep_LDO3.Location = New System.Drawing.Point(68, 29)
        Me.cboEN_Sleep_LDO3.Name = "cboEN_Sleep_LDO3"
        Me.cboEN_Sleep_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Sleep_LDO3.TabIndex = 63
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(6, 29)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(52, 13)
        Me.Label414.TabIndex = 10
        Me.Label414.Text = "EN Sleep"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox125
        '
        Me.GroupBox125.Controls.Add(Me.cboDVS_SRdn_LDO2)
        Me.GroupBox125.Controls.Add(Me.Label391)
        Me.GroupBox125.Controls.Add(Me.cboDVS_SRup_LDO2)
        Me.GroupBox125.Controls.Add(Me.Label392)
        Me.GroupBox125.Controls.Add(Me.cboSD_SR_LDO2)
        Me.GroupBox125.Controls.Add(Me.Label393)
        Me.GroupBox125.Controls.Add(Me.btnRead83)
        Me.GroupBox125.Controls.Add(Me.btnWrite83)
        Me.GroupBox125.Controls.Add(Me.cboSS_SR_LDO2)
        Me.GroupBox125.Controls.Add(Me.Label394)
        Me.GroupBox125.Location = New System.Drawing.Point(563, 41)
        Me.GroupBox125.Name = "GroupBox125"
        Me.GroupBox125.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox125.TabIndex = 99
        Me.GroupBox125.TabStop = False
        Me.GroupBox125.Text = "Slew Rate (Reg 0x53)"
        '
        'cboDVS_SRdn_LDO2
        '
        Me.cboDVS_SRdn_LDO2.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_LDO2.Name = "cboDVS_SRdn_LDO2"
        Me.cboDVS_SRdn_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_LDO2.TabIndex = 68
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(6, 134)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(59, 13)
        Me.Label391.TabIndex = 67
        Me.Label391.Text = "DVS SRdn"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_LDO2
        '
        Me.cboDVS_SRup_LDO2.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_LDO2.Name = "cboDVS_SRup_LDO2"
        Me.cboDVS_SRup_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_LDO2.TabIndex = 66
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(6, 101)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(59, 13)
        Me.Label392.TabIndex = 65
        Me.Label392.Text = "DVS SRup"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_LDO2
        '
        Me.cboSD_SR_LDO2.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_LDO2.Name = "cboSD_SR_LDO2"
        Me.cboSD_SR_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_LDO2.TabIndex = 64
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(6, 63)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(60, 26)
        Me.Label393.TabIndex = 40
        Me.Label393.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead83
        '
        Me.btnRead83.Location = New System.Drawing.Point(9, 171)
        Me.btnRead83.Name = "btnRead83"
        Me.btnRead83.Size = New System.Drawing.Size(44, 21)
        Me.btnRead83.TabIndex = 38
        Me.btnRead83.Text = "Read"
        Me.btnRead83.UseVisualStyleBackColor = True
        '
        'btnWrite83
        '
        Me.btnWrite83.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite83.Name = "btnWrite83"
        Me.btnWrite83.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite83.TabIndex = 37
        Me.btnWrite83.Text = "Write"
        Me.btnWrite83.UseVisualStyleBackColor = True
        '
        'cboSS_SR_LDO2
        '
        Me.cboSS_SR_LDO2.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_LDO2.Name = "cboSS_SR_LDO2"
        Me.cboSS_SR_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_LDO2.TabIndex = 63
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(6, 29)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(51, 26)
        Me.Label394.TabIndex = 10
        Me.Label394.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox128
        '
        Me.GroupBox128.Controls.Add(Me.Label395)
        Me.GroupBox128.Controls.Add(Me.cboDelay_PwrOff_LDO2)
        Me.GroupBox128.Controls.Add(Me.btnRead82)
        Me.GroupBox128.Controls.Add(Me.btnWrite82)
        Me.GroupBox128.Location = New System.Drawing.Point(388, 158)
        Me.GroupBox128.Name = "GroupBox128"
        Me.GroupBox128.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox128.TabIndex = 98
        Me.GroupBox128.TabStop = False
        Me.GroupBox128.Text = "Power-Off  (Reg 0x52)"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(6, 19)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(54, 26)
        Me.Label395.TabIndex = 40
        Me.Label395.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_LDO2
        '
        Me.cboDelay_PwrOff_LDO2.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_LDO2.Name = "cboDelay_PwrOff_LDO2"
        Me.cboDelay_PwrOff_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_LDO2.TabIndex = 62
        '
        'btnRead82
        '
        Me.btnRead82.Location = New System.Drawing.Point(10, 55)
        Me.btnRead82.Name = "btnRead82"
        Me.btnRead82.Size = New System.Drawing.Size(44, 21)
        Me.btnRead82.TabIndex = 38
        Me.btnRead82.Text = "Read"
        Me.btnRead82.UseVisualStyleBackColor = True
        '
        'btnWrite82
        '
        Me.btnWrite82.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite82.Name = "btnWrite82"
        Me.btnWrite82.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite82.TabIndex = 37
        Me.btnWrite82.Text = "Write"
        Me.btnWrite82.UseVisualStyleBackColor = True
        '
        'GroupBox129
        '
        Me.GroupBox129.Controls.Add(Me.Label396)
        Me.GroupBox129.Controls.Add(Me.cboDelay_PwrOn_LDO2)
        Me.GroupBox129.Controls.Add(Me.btnRead81)
        Me.GroupBox129.Controls.Add(Me.btnWrite81)
        Me.GroupBox129.Location = New System.Drawing.Point(388, 41)
        Me.GroupBox129.Name = "GroupBox129"
        Me.GroupBox129.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox129.TabIndex = 97
        Me.GroupBox129.TabStop = False
        Me.GroupBox129.Text = "Power-On  (Reg 0x51)"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(6, 19)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(54, 26)
        Me.Label396.TabIndex = 40
        Me.Label396.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_LDO2
        '
        Me.cboDelay_PwrOn_LDO2.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_LDO2.Name = "cboDelay_PwrOn_LDO2"
        Me.cboDelay_PwrOn_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_LDO2.TabIndex = 62
        '
        'btnRead81
        '
        Me.btnRead81.Location = New System.Drawing.Point(10, 55)
        Me.btnRead81.Name = "btnRead81"
        Me.btnRead81.Size = New System.Drawing.Size(44, 21)
        Me.btnRead81.TabIndex = 38
        Me.btnRead81.Text = "Read"
        Me.btnRead81.UseVisualStyleBackColor = True
        '
        'btnWrite81
        '
        Me.btnWrite81.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite81.Name = "btnWrite81"
        Me.btnWrite81.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite81.TabIndex = 37
        Me.btnWrite81.Text = "Write"
        Me.btnWrite81.UseVisualStyleBackColor = True
        '
        'gboxVo_LDO2
        '
        Me.gboxVo_LDO2.Controls.Add(Me.GroupBox131)
        Me.gboxVo_LDO2.Controls.Add(Me.GroupBox132)
        Me.gboxVo_LDO2.Location = New System.Drawing.Point(19, 41)
        Me.gboxVo_LDO2.Name = "gboxVo_LDO2"
        Me.gboxVo_LDO2.Size = New System.Drawing.Size(352, 254)
        Me.gboxVo_LDO2.TabIndex = 96
        Me.gboxVo_LDO2.TabStop = False
        Me.gboxVo_LDO2.Text = "LDO2 Output"
        '
        'GroupBox131
        '
        Me.GroupBox131.Controls.Add(Me.cboVo0_Sleep_LDO2)
        Me.GroupBox131.Controls.Add(Me.Label397)
        Me.GroupBox131.Controls.Add(Me.cboEN_Sleep_LDO2)
        Me.GroupBox131.Controls.Add(Me.Label398)
        Me.GroupBox131.Controls.Add(Me.btnRead80)
        Me.GroupBox131.Controls.Add(Me.btnWrite80)
        Me.GroupBox131.Location = New System.Drawing.Point(193, 29)
        Me.GroupBox131.Name = "GroupBox131"
        Me.GroupBox131.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox131.TabIndex = 97
        Me.GroupBox131.TabStop = False
        Me.GroupBox131.Text = "Sleep (Reg 0x50)"
        '
        'cboVo0_Sleep_LDO2
        '
        Me.cboVo0_Sleep_LDO2.Location = New System.Drawing.Point(68, 131)
        Me.cboVo0_Sleep_LDO2.Name = "cboVo0_Sleep_LDO2"
        Me.cboVo0_Sleep_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Sleep_LDO2.TabIndex = 68
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(6, 134)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(56, 13)
        Me.Label397.TabIndex = 67
        Me.Label397.Text = "Vo0 Sleep"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_Sleep_LDO2
        '
        Me.cboEN_Sleep_LDO2.Location = New System.Drawing.Point(68, 63)
        Me.cboEN_Sleep_LDO2.Name = "cboEN_Sleep_LDO2"
        Me.cboEN_Sleep_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Sleep_LDO2.TabIndex = 64
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(6, 63)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(52, 13)
        Me.Label398.TabIndex = 40
        Me.Label398.Text = "EN Sleep"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead80
        '
        Me.btnRead80.Location = New System.Drawing.Point(9, 171)
        Me.btnRead80.Name = "btnRead80"
        Me.btnRead80.Size = New System.Drawing.Size(44, 21)
        Me.btnRead80.TabIndex = 38
        Me.btnRead80.Text = "Read"
        Me.btnRead80.UseVisualStyleBackColor = True
        '
        'btnWrite80
        '
        Me.btnWrite80.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite80.Name = "btnWrite80"
        Me.btnWrite80.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite80.TabIndex = 37
        Me.btnWrite80.Text = "Write"
        Me.btnWrite80.UseVisualStyleBackColor = True
        '
        'GroupBox132
        '
        Me.GroupBox132.Controls.Add(Me.cboVo0_Active_LDO2)
        Me.GroupBox132.Controls.Add(Me.Label399)
        Me.GroupBox132.Controls.Add(Me.cboVo1_Active_LDO2)
        Me.GroupBox132.Controls.Add(Me.Label400)
        Me.GroupBox132.Controls.Add(Me.cboEN_Active_LDO2)
        Me.GroupBox132.Controls.Add(Me.Label401)
        Me.GroupBox132.Controls.Add(Me.btnRead79)
        Me.GroupBox132.Controls.Add(Me.btnWrite79)
        Me.GroupBox132.Controls.Add(Me.cboBypass_Active_LDO2)
        Me.GroupBox132.Controls.Add(Me.Label402)
        Me.GroupBox132.Location = New System.Drawing.Point(11, 29)
        Me.GroupBox132.Name = "GroupBox132"
        Me.GroupBox132.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox132.TabIndex = 96
        Me.GroupBox132.TabStop = False
        Me.GroupBox132.Text = "Active (Reg 0x4F)"
        '
        'cboVo0_Active_LDO2
        '
        Me.cboVo0_Active_LDO2.Location = New System.Drawing.Point(68, 131)
        Me.cboVo0_Active_LDO2.Name = "cboVo0_Active_LDO2"
        Me.cboVo0_Active_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Active_LDO2.TabIndex = 68
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(6, 134)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(59, 13)
        Me.Label399.TabIndex = 67
        Me.Label399.Text = "Vo0 Active"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVo1_Active_LDO2
        '
        Me.cboVo1_Active_LDO2.Location = New System.Drawing.Point(68, 97)
        Me.cboVo1_Active_LDO2.Name = "cboVo1_Active_LDO2"
        Me.cboVo1_Active_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboVo1_Active_LDO2.TabIndex = 66
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(6, 101)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(59, 13)
        Me.Label400.TabIndex = 65
        Me.Label400.Text = "Vo1 Active"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_Active_LDO2
        '
        Me.cboEN_Active_LDO2.Location = New System.Drawing.Point(68, 63)
        Me.cboEN_Active_LDO2.Name = "cboEN_Active_LDO2"
        Me.cboEN_Active_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Active_LDO2.TabIndex = 64
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(6, 63)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(55, 13)
        Me.Label401.TabIndex = 40
        Me.Label401.Text = "EN Active"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead79
        '
        Me.btnRead79.Location = New System.Drawing.Point(9, 171)
        Me.btnRead79.Name = "btnRead79"
        Me.btnRead79.Size = New System.Drawing.Size(44, 21)
        Me.btnRead79.TabIndex = 38
        Me.btnRead79.Text = "Read"
        Me.btnRead79.UseVisualStyleBackColor = True
        '
        'btnWrite79
        '
        Me.btnWrite79.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite79.Name = "btnWrite79"
        Me.btnWrite79.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite79.TabIndex = 37
        Me.btnWrite79.Text = "Write"
        Me.btnWrite79.UseVisualStyleBackColor = True
        '
        'cboBypass_Active_LDO2
        '
        Me.cboBypass_Active_LDO2.Location = New System.Drawing.Point(68, 29)
        Me.cboBypass_Active_LDO2.Name = "cboBypass_Active_LDO2"
        Me.cboBypass_Active_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboBypass_Active_LDO2.TabIndex = 63
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(6, 29)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(41, 13)
        Me.Label402.TabIndex = 10
        Me.Label402.Text = "Bypass"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.gboxFAULT3)
        Me.TabPage11.Controls.Add(Me.gboxFAULT2)
        Me.TabPage11.Controls.Add(Me.gboxFAULT1)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage11.TabIndex = 39
        Me.TabPage11.Text = "Fault 1/2/3"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'gboxFAULT3
        '
        Me.gboxFAULT3.Controls.Add(Me.Label275)
        Me.gboxFAULT3.Controls.Add(Me.Label276)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_quickset)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_quickset)
        Me.gboxFAULT3.Controls.Add(Me.btnRead97)
        Me.gboxFAULT3.Controls.Add(Me.Label277)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_0)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_1)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_2)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_3)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_4)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_5)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_6)
        Me.gboxFAULT3.Controls.Add(Me.btnFAULTthree_LIVE_7)
        Me.gboxFAULT3.Controls.Add(Me.btnRead107)
        Me.gboxFAULT3.Controls.Add(Me.btnWrite107)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_7)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_0)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_1)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_2)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_3)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_4)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_5)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_CONFIG_6)
        Me.gboxFAULT3.Controls.Add(Me.Label278)
        Me.gboxFAULT3.Controls.Add(Me.btnRead102)
        Me.gboxFAULT3.Controls.Add(Me.btnWrite102)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_7)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_0)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_1)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_2)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_3)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_4)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_5)
        Me.gboxFAULT3.Controls.Add(Me.cboFAULTthree_MASK_6)
        Me.gboxFAULT3.Controls.Add(Me.Label279)
        Me.gboxFAULT3.Controls.Add(Me.Label280)
        Me.gboxFAULT3.Controls.Add(Me.btnRead91)
        Me.gboxFAULT3.Controls.Add(Me.btnWrite91)
        Me.gboxFAULT3.Controls.Add(Me.Panel90)
        Me.gboxFAULT3.Controls.Add(Me.Panel91)
        Me.gboxFAULT3.Controls.Add(Me.Panel92)
        Me.gboxFAULT3.Controls.Add(Me.Panel93)
        Me.gboxFAULT3.Controls.Add(Me.Panel94)
        Me.gboxFAULT3.Controls.Add(Me.Panel95)
        Me.gboxFAULT3.Controls.Add(Me.Panel96)
        Me.gboxFAULT3.Controls.Add(Me.Panel97)
        Me.gboxFAULT3.Location = New System.Drawing.Point(863, 12)
        Me.gboxFAULT3.Name = "gboxFAULT3"
        Me.gboxFAULT3.Size = New System.Drawing.Size(398, 313)
        Me.gboxFAULT3.TabIndex = 44
        Me.gboxFAULT3.TabStop = False
        Me.gboxFAULT3.Text = "FAULT Latched Status 3 (Reg 0x5B) :: Live Status 3 (Reg0x61)"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(7, 229)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(73, 26)
        Me.Label275.TabIndex = 113
        Me.Label275.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(182, 293)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(54, 13)
        Me.Label276.TabIndex = 112
        Me.Label276.Text = "Quick Set"
        '
        'cboFAULTthree_MASK_quickset
        '
        Me.cboFAULTthree_MASK_quickset.Location = New System.Drawing.Point(328, 285)
        Me.cboFAULTthree_MASK_quickset.Name = "cboFAULTthree_MASK_quickset"
        Me.cboFAULTthree_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_quickset.TabIndex = 110
        '
        'cboFAULTthree_CONFIG_quickset
        '
        Me.cboFAULTthree_CONFIG_quickset.Location = New System.Drawing.Point(249, 285)
        Me.cboFAULTthree_CONFIG_quickset.Name = "cboFAULTthree_CONFIG_quickset"
        Me.cboFAULTthree_CONFIG_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_quickset.TabIndex = 109
        '
        'btnRead97
        '
        Me.btnRead97.Location = New System.Drawing.Point(183, 230)
        Me.btnRead97.Name = "btnRead97"
        Me.btnRead97.Size = New System.Drawing.Size(48, 21)
        Me.btnRead97.TabIndex = 108
        Me.btnRead97.Text = "Read"
        Me.btnRead97.UseVisualStyleBackColor = True
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(191, 21)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(30, 13)
        Me.Label277.TabIndex = 107
        Me.Label277.Text = "LIVE"
        '
        'btnFAULTthree_LIVE_0
        '
        Me.btnFAULTthree_LIVE_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_0.Location = New System.Drawing.Point(176, 198)
        Me.btnFAULTthree_LIVE_0.Name = "btnFAULTthree_LIVE_0"
        Me.btnFAULTthree_LIVE_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_0.TabIndex = 106
        Me.btnFAULTthree_LIVE_0.Text = "--"
        Me.btnFAULTthree_LIVE_0.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_1
        '
        Me.btnFAULTthree_LIVE_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_1.Location = New System.Drawing.Point(176, 175)
        Me.btnFAULTthree_LIVE_1.Name = "btnFAULTthree_LIVE_1"
        Me.btnFAULTthree_LIVE_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_1.TabIndex = 105
        Me.btnFAULTthree_LIVE_1.Text = "--"
        Me.btnFAULTthree_LIVE_1.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_2
        '
        Me.btnFAULTthree_LIVE_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_2.Location = New System.Drawing.Point(176, 152)
        Me.btnFAULTthree_LIVE_2.Name = "btnFAULTthree_LIVE_2"
        Me.btnFAULTthree_LIVE_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_2.TabIndex = 104
        Me.btnFAULTthree_LIVE_2.Text = "--"
        Me.btnFAULTthree_LIVE_2.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_3
        '
        Me.btnFAULTthree_LIVE_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_3.Location = New System.Drawing.Point(176, 129)
        Me.btnFAULTthree_LIVE_3.Name = "btnFAULTthree_LIVE_3"
        Me.btnFAULTthree_LIVE_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_3.TabIndex = 103
        Me.btnFAULTthree_LIVE_3.Text = "--"
        Me.btnFAULTthree_LIVE_3.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_4
        '
        Me.btnFAULTthree_LIVE_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_4.Location = New System.Drawing.Point(176, 106)
        Me.btnFAULTthree_LIVE_4.Name = "btnFAULTthree_LIVE_4"
        Me.btnFAULTthree_LIVE_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_4.TabIndex = 102
        Me.btnFAULTthree_LIVE_4.Text = "--"
        Me.btnFAULTthree_LIVE_4.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_5
        '
        Me.btnFAULTthree_LIVE_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_5.Location = New System.Drawing.Point(176, 83)
        Me.btnFAULTthree_LIVE_5.Name = "btnFAULTthree_LIVE_5"
        Me.btnFAULTthree_LIVE_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_5.TabIndex = 101
        Me.btnFAULTthree_LIVE_5.Text = "--"
        Me.btnFAULTthree_LIVE_5.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_6
        '
        Me.btnFAULTthree_LIVE_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_6.Location = New System.Drawing.Point(176, 60)
        Me.btnFAULTthree_LIVE_6.Name = "btnFAULTthree_LIVE_6"
        Me.btnFAULTthree_LIVE_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_6.TabIndex = 100
        Me.btnFAULTthree_LIVE_6.Text = "--"
        Me.btnFAULTthree_LIVE_6.UseVisualStyleBackColor = False
        '
        'btnFAULTthree_LIVE_7
        '
        Me.btnFAULTthree_LIVE_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LIVE_7.Location = New System.Drawing.Point(176, 37)
        Me.btnFAULTthree_LIVE_7.Name = "btnFAULTthree_LIVE_7"
        Me.btnFAULTthree_LIVE_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LIVE_7.TabIndex = 99
        Me.btnFAULTthree_LIVE_7.Text = "--"
        Me.btnFAULTthree_LIVE_7.UseVisualStyleBackColor = False
        '
        'btnRead107
        '
        Me.btnRead107.Location = New System.Drawing.Point(263, 230)
        Me.btnRead107.Name = "btnRead107"
        Me.btnRead107.Size = New System.Drawing.Size(48, 21)
        Me.btnRead107.TabIndex = 98
        Me.btnRead107.Text = "Read"
        Me.btnRead107.UseVisualStyleBackColor = True
        '
        'btnWrite107
        '
        Me.btnWrite107.Location = New System.Drawing.Point(263, 258)
        Me.btnWrite107.Name = "btnWrite107"
        Me.btnWrite107.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite107.TabIndex = 97
        Me.btnWrite107.Text = "Write"
        Me.btnWrite107.UseVisualStyleBackColor = True
        '
        'cboFAULTthree_CONFIG_7
        '
        Me.cboFAULTthree_CONFIG_7.Location = New System.Drawing.Point(249, 37)
        Me.cboFAULTthree_CONFIG_7.Name = "cboFAULTthree_CONFIG_7"
        Me.cboFAULTthree_CONFIG_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_7.TabIndex = 96
        '
        'cboFAULTthree_CONFIG_0
        '
        Me.cboFAULTthree_CONFIG_0.Location = New System.Drawing.Point(249, 198)
        Me.cboFAULTthree_CONFIG_0.Name = "cboFAULTthree_CONFIG_0"
        Me.cboFAULTthree_CONFIG_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_0.TabIndex = 95
        '
        'cboFAULTthree_CONFIG_1
        '
        Me.cboFAULTthree_CONFIG_1.Location = New System.Drawing.Point(249, 175)
        Me.cboFAULTthree_CONFIG_1.Name = "cboFAULTthree_CONFIG_1"
        Me.cboFAULTthree_CONFIG_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_1.TabIndex = 94
        '
        'cboFAULTthree_CONFIG_2
        '
        Me.cboFAULTthree_CONFIG_2.Location = New System.Drawing.Point(249, 152)
        Me.cboFAULTthree_CONFIG_2.Name = "cboFAULTthree_CONFIG_2"
        Me.cboFAULTthree_CONFIG_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_2.TabIndex = 93
        '
        'cboFAULTthree_CONFIG_3
        '
        Me.cboFAULTthree_CONFIG_3.Location = New System.Drawing.Point(249, 129)
        Me.cboFAULTthree_CONFIG_3.Name = "cboFAULTthree_CONFIG_3"
        Me.cboFAULTthree_CONFIG_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_3.TabIndex = 92
        '
        'cboFAULTthree_CONFIG_4
        '
        Me.cboFAULTthree_CONFIG_4.Location = New System.Drawing.Point(249, 106)
        Me.cboFAULTthree_CONFIG_4.Name = "cboFAULTthree_CONFIG_4"
        Me.cboFAULTthree_CONFIG_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_4.TabIndex = 91
        '
        'cboFAULTthree_CONFIG_5
        '
        Me.cboFAULTthree_CONFIG_5.Location = New System.Drawing.Point(249, 83)
        Me.cboFAULTthree_CONFIG_5.Name = "cboFAULTthree_CONFIG_5"
        Me.cboFAULTthree_CONFIG_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_5.TabIndex = 90
        '
        'cboFAULTthree_CONFIG_6
        '
        Me.cboFAULTthree_CONFIG_6.Location = New System.Drawing.Point(249, 60)
        Me.cboFAULTthree_CONFIG_6.Name = "cboFAULTthree_CONFIG_6"
        Me.cboFAULTthree_CONFIG_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_CONFIG_6.TabIndex = 89
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(246, 21)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(70, 13)
        Me.Label278.TabIndex = 88
        Me.Label278.Text = "Config (0x6B)"
        '
        'btnRead102
        '
        Me.btnRead102.Location = New System.Drawing.Point(342, 230)
        Me.btnRead102.Name = "btnRead102"
        Me.btnRead102.Size = New System.Drawing.Size(48, 21)
        Me.btnRead102.TabIndex = 76
        Me.btnRead102.Text = "Read"
        Me.btnRead102.UseVisualStyleBackColor = True
        '
        'btnWrite102
        '
        Me.btnWrite102.Location = New System.Drawing.Point(342, 258)
        Me.btnWrite102.Name = "btnWrite102"
        Me.btnWrite102.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite102.TabIndex = 75
        Me.btnWrite102.Text = "Write"
        Me.btnWrite102.UseVisualStyleBackColor = True
        '
        'cboFAULTthree_MASK_7
        '
        Me.cboFAULTthree_MASK_7.Location = New System.Drawing.Point(328, 37)
        Me.cboFAULTthree_MASK_7.Name = "cboFAULTthree_MASK_7"
        Me.cboFAULTthree_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_7.TabIndex = 74
        '
        'cboFAULTthree_MASK_0
        '
        Me.cboFAULTthree_MASK_0.Location = New System.Drawing.Point(328, 198)
        Me.cboFAULTthree_MASK_0.Name = "cboFAULTthree_MASK_0"
        Me.cboFAULTthree_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_0.TabIndex = 73
        '
        'cboFAULTthree_MASK_1
        '
        Me.cboFAULTthree_MASK_1.Location = New System.Drawing.Point(328, 175)
        Me.cboFAULTthree_MASK_1.Name = "cboFAULTthree_MASK_1"
        Me.cboFAULTthree_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_1.TabIndex = 72
        '
        'cboFAULTthree_MASK_2
        '
        Me.cboFAULTthree_MASK_2.Location = New System.Drawing.Point(328, 152)
        Me.cboFAULTthree_MASK_2.Name = "cboFAULTthree_MASK_2"
        Me.cboFAULTthree_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_2.TabIndex = 71
        '
        'cboFAULTthree_MASK_3
        '
        Me.cboFAULTthree_MASK_3.Location = New System.Drawing.Point(328, 129)
        Me.cboFAULTthree_MASK_3.Name = "cboFAULTthree_MASK_3"
        Me.cboFAULTthree_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_3.TabIndex = 70
        '
        'cboFAULTthree_MASK_4
        '
        Me.cboFAULTthree_MASK_4.Location = New System.Drawing.Point(328, 106)
        Me.cboFAULTthree_MASK_4.Name = "cboFAULTthree_MASK_4"
        Me.cboFAULTthree_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_4.TabIndex = 69
        '
        'cboFAULTthree_MASK_5
        '
        Me.cboFAULTthree_MASK_5.Location = New System.Drawing.Point(328, 83)
        Me.cboFAULTthree_MASK_5.Name = "cboFAULTthree_MASK_5"
        Me.cboFAULTthree_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_5.TabIndex = 68
        '
        'cboFAULTthree_MASK_6
        '
        Me.cboFAULTthree_MASK_6.Location = New System.Drawing.Point(328, 60)
        Me.cboFAULTthree_MASK_6.Name = "cboFAULTthree_MASK_6"
        Me.cboFAULTthree_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTthree_MASK_6.TabIndex = 67
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(327, 8)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(54, 26)
        Me.Label279.TabIndex = 66
        Me.Label279.Text = "INT Mask" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0x66)"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(113, 20)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(57, 13)
        Me.Label280.TabIndex = 65
        Me.Label280.Text = "LATCHED"
        '
        'btnRead91
        '
        Me.btnRead91.Location = New System.Drawing.Point(116, 229)
        Me.btnRead91.Name = "btnRead91"
        Me.btnRead91.Size = New System.Drawing.Size(48, 21)
        Me.btnRead91.TabIndex = 49
        Me.btnRead91.Text = "Read"
        Me.btnRead91.UseVisualStyleBackColor = True
        '
        'btnWrite91
        '
        Me.btnWrite91.Location = New System.Drawing.Point(116, 257)
        Me.btnWrite91.Name = "btnWrite91"
        Me.btnWrite91.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite91.TabIndex = 48
        Me.btnWrite91.Text = "Wr '1'"
        Me.btnWrite91.UseVisualStyleBackColor = True
        '
        'Panel90
        '
        Me.Panel90.Controls.Add(Me.btnFAULTthree_LATCH_0)
        Me.Panel90.Controls.Add(Me.TextBox89)
        Me.Panel90.Location = New System.Drawing.Point(5, 196)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(168, 24)
        Me.Panel90.TabIndex = 47
        '
        'btnFAULTthree_LATCH_0
        '
        Me.btnFAULTthree_LATCH_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_0.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_0.Name = "btnFAULTthree_LATCH_0"
        Me.btnFAULTthree_LATCH_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_0.TabIndex = 23
        Me.btnFAULTthree_LATCH_0.Text = "--"
        Me.btnFAULTthree_LATCH_0.UseVisualStyleBackColor = False
        '
        'TextBox89
        '
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Location = New System.Drawing.Point(3, 6)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(90, 13)
        Me.TextBox89.TabIndex = 4
        Me.TextBox89.Text = "Buck1 OV"
        '
        'Panel91
        '
        Me.Panel91.Controls.Add(Me.btnFAULTthree_LATCH_1)
        Me.Panel91.Controls.Add(Me.TextBox90)
        Me.Panel91.Location = New System.Drawing.Point(5, 173)
        Me.Panel91.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(168, 24)
        Me.Panel91.TabIndex = 46
        '
        'btnFAULTthree_LATCH_1
        '
        Me.btnFAULTthree_LATCH_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_1.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_1.Name = "btnFAULTthree_LATCH_1"
        Me.btnFAULTthree_LATCH_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_1.TabIndex = 23
        Me.btnFAULTthree_LATCH_1.Text = "--"
        Me.btnFAULTthree_LATCH_1.UseVisualStyleBackColor = False
        '
        'TextBox90
        '
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Location = New System.Drawing.Point(3, 6)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(90, 13)
        Me.TextBox90.TabIndex = 4
        Me.TextBox90.Text = "Buck2 OV"
        '
        'Panel92
        '
        Me.Panel92.Controls.Add(Me.btnFAULTthree_LATCH_2)
        Me.Panel92.Controls.Add(Me.TextBox91)
        Me.Panel92.Location = New System.Drawing.Point(5, 150)
        Me.Panel92.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(168, 24)
        Me.Panel92.TabIndex = 45
        '
        'btnFAULTthree_LATCH_2
        '
        Me.btnFAULTthree_LATCH_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_2.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_2.Name = "btnFAULTthree_LATCH_2"
        Me.btnFAULTthree_LATCH_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_2.TabIndex = 23
        Me.btnFAULTthree_LATCH_2.Text = "--"
        Me.btnFAULTthree_LATCH_2.UseVisualStyleBackColor = False
        '
        'TextBox91
        '
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Location = New System.Drawing.Point(3, 6)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(90, 13)
        Me.TextBox91.TabIndex = 4
        Me.TextBox91.Text = "Buck3 OV"
        '
        'Panel93
        '
        Me.Panel93.Controls.Add(Me.btnFAULTthree_LATCH_3)
        Me.Panel93.Controls.Add(Me.TextBox92)
        Me.Panel93.Location = New System.Drawing.Point(5, 127)
        Me.Panel93.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(168, 24)
        Me.Panel93.TabIndex = 44
        '
        'btnFAULTthree_LATCH_3
        '
        Me.btnFAULTthree_LATCH_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_3.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_3.Name = "btnFAULTthree_LATCH_3"
        Me.btnFAULTthree_LATCH_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_3.TabIndex = 23
        Me.btnFAULTthree_LATCH_3.Text = "--"
        Me.btnFAULTthree_LATCH_3.UseVisualStyleBackColor = False
        '
        'TextBox92
        '
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Location = New System.Drawing.Point(3, 6)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(90, 13)
        Me.TextBox92.TabIndex = 4
        Me.TextBox92.Text = "Buck4 OV"
        '
        'Panel94
        '
        Me.Panel94.Controls.Add(Me.btnFAULTthree_LATCH_4)
        Me.Panel94.Controls.Add(Me.TextBox93)
        Me.Panel94.Location = New System.Drawing.Point(5, 104)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(168, 24)
        Me.Panel94.TabIndex = 39
        '
        'btnFAULTthree_LATCH_4
        '
        Me.btnFAULTthree_LATCH_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_4.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_4.Name = "btnFAULTthree_LATCH_4"
        Me.btnFAULTthree_LATCH_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_4.TabIndex = 23
        Me.btnFAULTthree_LATCH_4.Text = "--"
        Me.btnFAULTthree_LATCH_4.UseVisualStyleBackColor = False
        '
        'TextBox93
        '
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Location = New System.Drawing.Point(3, 6)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(90, 13)
        Me.TextBox93.TabIndex = 4
        Me.TextBox93.Text = "Buck5 OV"
        '
        'Panel95
        '
        Me.Panel95.Controls.Add(Me.btnFAULTthree_LATCH_5)
        Me.Panel95.Controls.Add(Me.TextBox94)
        Me.Panel95.Location = New System.Drawing.Point(5, 81)
        Me.Panel95.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(168, 24)
        Me.Panel95.TabIndex = 38
        '
        'btnFAULTthree_LATCH_5
        '
        Me.btnFAULTthree_LATCH_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_5.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_5.Name = "btnFAULTthree_LATCH_5"
        Me.btnFAULTthree_LATCH_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_5.TabIndex = 23
        Me.btnFAULTthree_LATCH_5.Text = "--"
        Me.btnFAULTthree_LATCH_5.UseVisualStyleBackColor = False
        '
        'TextBox94
        '
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Location = New System.Drawing.Point(3, 6)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(90, 13)
        Me.TextBox94.TabIndex = 4
        Me.TextBox94.Text = "Buck6 OV"
        '
        'Panel96
        '
        Me.Panel96.Controls.Add(Me.btnFAULTthree_LATCH_6)
        Me.Panel96.Controls.Add(Me.TextBox95)
        Me.Panel96.Location = New System.Drawing.Point(5, 58)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(168, 24)
        Me.Panel96.TabIndex = 37
        '
        'btnFAULTthree_LATCH_6
        '
        Me.btnFAULTthree_LATCH_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_6.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_6.Name = "btnFAULTthree_LATCH_6"
        Me.btnFAULTthree_LATCH_6.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_6.TabIndex = 23
        Me.btnFAULTthree_LATCH_6.Text = "--"
        Me.btnFAULTthree_LATCH_6.UseVisualStyleBackColor = False
        '
        'TextBox95
        '
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Location = New System.Drawing.Point(3, 6)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(90, 13)
        Me.TextBox95.TabIndex = 4
        Me.TextBox95.Text = "VREFIN UVLO Dis"
        '
        'Panel97
        '
        Me.Panel97.Controls.Add(Me.btnFAULTthree_LATCH_7)
        Me.Panel97.Controls.Add(Me.TextBox96)
        Me.Panel97.Location = New System.Drawing.Point(5, 35)
        Me.Panel97.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(168, 24)
        Me.Panel97.TabIndex = 36
        '
        'btnFAULTthree_LATCH_7
        '
        Me.btnFAULTthree_LATCH_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTthree_LATCH_7.Location = New System.Drawing.Point(102, 1)
        Me.btnFAULTthree_LATCH_7.Name = "btnFAULTthree_LATCH_7"
        Me.btnFAULTthree_LATCH_7.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTthree_LATCH_7.TabIndex = 23
        Me.btnFAULTthree_LATCH_7.Text = "--"
        Me.btnFAULTthree_LATCH_7.UseVisualStyleBackColor = False
        '
        'TextBox96
        '
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Location = New System.Drawing.Point(3, 6)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(90, 13)
        Me.TextBox96.TabIndex = 4
        Me.TextBox96.Text = "Reserved"
        '
        'gboxFAULT2
        '
        Me.gboxFAULT2.Controls.Add(Me.Label267)
        Me.gboxFAULT2.Controls.Add(Me.Label270)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_quickset)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_quickset)
        Me.gboxFAULT2.Controls.Add(Me.btnRead96)
        Me.gboxFAULT2.Controls.Add(Me.Label271)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_0)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_1)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_2)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_3)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_4)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_5)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_6)
        Me.gboxFAULT2.Controls.Add(Me.btnFAULTtwo_LIVE_7)
        Me.gboxFAULT2.Controls.Add(Me.btnRead106)
        Me.gboxFAULT2.Controls.Add(Me.btnWrite106)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_7)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_0)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_1)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_2)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_3)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_4)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_5)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_CONFIG_6)
        Me.gboxFAULT2.Controls.Add(Me.Label272)
        Me.gboxFAULT2.Controls.Add(Me.btnRead101)
        Me.gboxFAULT2.Controls.Add(Me.btnWrite101)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_7)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_0)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_1)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_2)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_3)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_4)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_5)
        Me.gboxFAULT2.Controls.Add(Me.cboFAULTtwo_MASK_6)
        Me.gboxFAULT2.Controls.Add(Me.Label273)
        Me.gboxFAULT2.Controls.Add(Me.Label274)
        Me.gboxFAULT2.Controls.Add(Me.btnRead90)
        Me.gboxFAULT2.Controls.Add(Me.btnWrite90)
        Me.gboxFAULT2.Controls.Add(Me.Panel82)
        Me.gboxFAULT2.Controls.Add(Me.Panel83)
        Me.gboxFAULT2.Controls.Add(Me.Panel84)
        Me.gboxFAULT2.Controls.Add(Me.Panel85)
        Me.gboxFAULT2.Controls.Add(Me.Panel86)
        Me.gboxFAULT2.Controls.Add(Me.Panel87)
        Me.gboxFAULT2.Controls.Add(Me.Panel88)
        Me.gboxFAULT2.Controls.Add(Me.Panel89)
        Me.gboxFAULT2.Location = New System.Drawing.Point(441, 12)
        Me.gboxFAULT2.Name = "gboxFAULT2"
        Me.gboxFAULT2.Size = New System.Drawing.Size(398, 313)
        Me.gboxFAULT2.TabIndex = 43
        Me.gboxFAULT2.TabStop = False
        Me.gboxFAULT2.Text = "FAULT Latched Status 2 (Reg 0x5A) :: Live Status 2 (Reg0x60)"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(7, 229)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(73, 26)
        Me.Label267.TabIndex = 113
        Me.Label267.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(182, 293)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(54, 13)
        Me.Label270.TabIndex = 112
        Me.Label270.Text = "Quick Set"
        '
        'cboFAULTtwo_MASK_quickset
        '
        Me.cboFAULTtwo_MASK_quickset.Location = New System.Drawing.Point(328, 285)
        Me.cboFAULTtwo_MASK_quickset.Name = "cboFAULTtwo_MASK_quickset"
        Me.cboFAULTtwo_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_MASK_quickset.TabIndex = 110
        '
        'cboFAULTtwo_CONFIG_quickset
        '
        Me.cboFAULTtwo_CONFIG_quickset.Location = New System.Drawing.Point(249, 285)
        Me.cboFAULTtwo_CONFIG_quickset.Name = "cboFAULTtwo_CONFIG_quickset"
        Me.cboFAULTtwo_CONFIG_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboFAULTtwo_CONFIG_quickset.TabIndex = 109
        '
        'btnRead96
        '
        Me.btnRead96.Location = New System.Drawing.Point(183, 230)
        Me.btnRead96.Name = "btnRead96"
        Me.btnRead96.Size = New System.Drawing.Size(48, 21)
        Me.btnRead96.TabIndex = 108
        Me.btnRead96.Text = "Read"
        Me.btnRead96.UseVisualStyleBackColor = True
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(191, 21)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(30, 13)
        Me.Label271.TabIndex = 107
        Me.Label271.Text = "LIVE"
        '
        'btnFAULTtwo_LIVE_0
        '
        Me.btnFAULTtwo_LIVE_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_0.Location = New System.Drawing.Point(176, 198)
        Me.btnFAULTtwo_LIVE_0.Name = "btnFAULTtwo_LIVE_0"
        Me.btnFAULTtwo_LIVE_0.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_0.TabIndex = 106
        Me.btnFAULTtwo_LIVE_0.Text = "--"
        Me.btnFAULTtwo_LIVE_0.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_1
        '
        Me.btnFAULTtwo_LIVE_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_1.Location = New System.Drawing.Point(176, 175)
        Me.btnFAULTtwo_LIVE_1.Name = "btnFAULTtwo_LIVE_1"
        Me.btnFAULTtwo_LIVE_1.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_1.TabIndex = 105
        Me.btnFAULTtwo_LIVE_1.Text = "--"
        Me.btnFAULTtwo_LIVE_1.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_2
        '
        Me.btnFAULTtwo_LIVE_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_2.Location = New System.Drawing.Point(176, 152)
        Me.btnFAULTtwo_LIVE_2.Name = "btnFAULTtwo_LIVE_2"
        Me.btnFAULTtwo_LIVE_2.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_2.TabIndex = 104
        Me.btnFAULTtwo_LIVE_2.Text = "--"
        Me.btnFAULTtwo_LIVE_2.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_3
        '
        Me.btnFAULTtwo_LIVE_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_3.Location = New System.Drawing.Point(176, 129)
        Me.btnFAULTtwo_LIVE_3.Name = "btnFAULTtwo_LIVE_3"
        Me.btnFAULTtwo_LIVE_3.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_3.TabIndex = 103
        Me.btnFAULTtwo_LIVE_3.Text = "--"
        Me.btnFAULTtwo_LIVE_3.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_4
        '
        Me.btnFAULTtwo_LIVE_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_4.Location = New System.Drawing.Point(176, 106)
        Me.btnFAULTtwo_LIVE_4.Name = "btnFAULTtwo_LIVE_4"
        Me.btnFAULTtwo_LIVE_4.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_4.TabIndex = 102
        Me.btnFAULTtwo_LIVE_4.Text = "--"
        Me.btnFAULTtwo_LIVE_4.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_5
        '
        Me.btnFAULTtwo_LIVE_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_5.Location = New System.Drawing.Point(176, 83)
        Me.btnFAULTtwo_LIVE_5.Name = "btnFAULTtwo_LIVE_5"
        Me.btnFAULTtwo_LIVE_5.Size = New System.Drawing.Size(63, 22)
        Me.btnFAULTtwo_LIVE_5.TabIndex = 101
        Me.btnFAULTtwo_LIVE_5.Text = "--"
        Me.btnFAULTtwo_LIVE_5.UseVisualStyleBackColor = False
        '
        'btnFAULTtwo_LIVE_6
        '
        Me.btnFAULTtwo_LIVE_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnFAULTtwo_LIVE_6.Location = New System.Drawing.Point(176, 60)
        Me.btnFAULTtwo_LIVE_6.Name = "btnFAULTtwo_LIVE_6"
    End Sub
End Class
