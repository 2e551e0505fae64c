Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'TextBox154
        '
        Me.TextBox154.Size = New System.Drawing.Size(85, 13)
        Me.TextBox154.TabIndex = 4
        Me.TextBox154.Text = "Reserved"
        '
        'cboRegENbuckfive_7
        '
        Me.cboRegENbuckfive_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_7.Name = "cboRegENbuckfive_7"
        Me.cboRegENbuckfive_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_7.TabIndex = 74
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox119)
        Me.TabPage6.Controls.Add(Me.GroupBox122)
        Me.TabPage6.Controls.Add(Me.GroupBox123)
        Me.TabPage6.Controls.Add(Me.GroupBox124)
        Me.TabPage6.Controls.Add(Me.gboxVo_BUCK6)
        Me.TabPage6.Controls.Add(Me.gboxENABLE_BUCK_6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage6.TabIndex = 32
        Me.TabPage6.Text = "Buck 6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox119
        '
        Me.GroupBox119.Controls.Add(Me.cboDchg_BUCK6)
        Me.GroupBox119.Controls.Add(Me.Label369)
        Me.GroupBox119.Controls.Add(Me.cboSWfreq_BUCK6)
        Me.GroupBox119.Controls.Add(Me.Label370)
        Me.GroupBox119.Controls.Add(Me.cboPhaseSyncEN_BUCK6)
        Me.GroupBox119.Controls.Add(Me.Label371)
        Me.GroupBox119.Controls.Add(Me.btnRead73)
        Me.GroupBox119.Controls.Add(Me.btnWrite73)
        Me.GroupBox119.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox119.Name = "GroupBox119"
        Me.GroupBox119.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox119.TabIndex = 117
        Me.GroupBox119.TabStop = False
        Me.GroupBox119.Text = "Config (Reg 0x49)"
        '
        'cboDchg_BUCK6
        '
        Me.cboDchg_BUCK6.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK6.Name = "cboDchg_BUCK6"
        Me.cboDchg_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK6.TabIndex = 68
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(6, 134)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(55, 13)
        Me.Label369.TabIndex = 67
        Me.Label369.Text = "Discharge"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSWfreq_BUCK6
        '
        Me.cboSWfreq_BUCK6.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK6.Name = "cboSWfreq_BUCK6"
        Me.cboSWfreq_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK6.TabIndex = 66
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(6, 101)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(49, 13)
        Me.Label370.TabIndex = 65
        Me.Label370.Text = "SW Freq"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPhaseSyncEN_BUCK6
        '
        Me.cboPhaseSyncEN_BUCK6.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK6.Name = "cboPhaseSyncEN_BUCK6"
        Me.cboPhaseSyncEN_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK6.TabIndex = 64
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(6, 63)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(64, 26)
        Me.Label371.TabIndex = 40
        Me.Label371.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead73
        '
        Me.btnRead73.Location = New System.Drawing.Point(9, 171)
        Me.btnRead73.Name = "btnRead73"
        Me.btnRead73.Size = New System.Drawing.Size(44, 21)
        Me.btnRead73.TabIndex = 38
        Me.btnRead73.Text = "Read"
        Me.btnRead73.UseVisualStyleBackColor = True
        '
        'btnWrite73
        '
        Me.btnWrite73.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite73.Name = "btnWrite73"
        Me.btnWrite73.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite73.TabIndex = 37
        Me.btnWrite73.Text = "Write"
        Me.btnWrite73.UseVisualStyleBackColor = True
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.cboDVS_SRdn_BUCK6)
        Me.GroupBox122.Controls.Add(Me.Label372)
        Me.GroupBox122.Controls.Add(Me.cboDVS_SRup_BUCK6)
        Me.GroupBox122.Controls.Add(Me.Label373)
        Me.GroupBox122.Controls.Add(Me.cboSD_SR_BUCK6)
        Me.GroupBox122.Controls.Add(Me.Label374)
        Me.GroupBox122.Controls.Add(Me.btnRead72)
        Me.GroupBox122.Controls.Add(Me.btnWrite72)
        Me.GroupBox122.Controls.Add(Me.cboSS_SR_BUCK6)
        Me.GroupBox122.Controls.Add(Me.Label375)
        Me.GroupBox122.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox122.TabIndex = 116
        Me.GroupBox122.TabStop = False
        Me.GroupBox122.Text = "Slew Rate (Reg 0x48)"
        '
        'cboDVS_SRdn_BUCK6
        '
        Me.cboDVS_SRdn_BUCK6.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK6.Name = "cboDVS_SRdn_BUCK6"
        Me.cboDVS_SRdn_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK6.TabIndex = 68
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(6, 134)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(59, 13)
        Me.Label372.TabIndex = 67
        Me.Label372.Text = "DVS SRdn"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_BUCK6
        '
        Me.cboDVS_SRup_BUCK6.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK6.Name = "cboDVS_SRup_BUCK6"
        Me.cboDVS_SRup_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK6.TabIndex = 66
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(6, 101)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(59, 13)
        Me.Label373.TabIndex = 65
        Me.Label373.Text = "DVS SRup"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_BUCK6
        '
        Me.cboSD_SR_BUCK6.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK6.Name = "cboSD_SR_BUCK6"
        Me.cboSD_SR_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK6.TabIndex = 64
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(6, 63)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(60, 26)
        Me.Label374.TabIndex = 40
        Me.Label374.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead72
        '
        Me.btnRead72.Location = New System.Drawing.Point(9, 171)
        Me.btnRead72.Name = "btnRead72"
        Me.btnRead72.Size = New System.Drawing.Size(44, 21)
        Me.btnRead72.TabIndex = 38
        Me.btnRead72.Text = "Read"
        Me.btnRead72.UseVisualStyleBackColor = True
        '
        'btnWrite72
        '
        Me.btnWrite72.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite72.Name = "btnWrite72"
        Me.btnWrite72.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite72.TabIndex = 37
        Me.btnWrite72.Text = "Write"
        Me.btnWrite72.UseVisualStyleBackColor = True
        '
        'cboSS_SR_BUCK6
        '
        Me.cboSS_SR_BUCK6.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK6.Name = "cboSS_SR_BUCK6"
        Me.cboSS_SR_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK6.TabIndex = 63
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(6, 29)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(51, 26)
        Me.Label375.TabIndex = 10
        Me.Label375.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox123
        '
        Me.GroupBox123.Controls.Add(Me.Label376)
        Me.GroupBox123.Controls.Add(Me.cboDelay_PwrOff_BUCK6)
        Me.GroupBox123.Controls.Add(Me.btnRead71)
        Me.GroupBox123.Controls.Add(Me.btnWrite71)
        Me.GroupBox123.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox123.Name = "GroupBox123"
        Me.GroupBox123.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox123.TabIndex = 115
        Me.GroupBox123.TabStop = False
        Me.GroupBox123.Text = "Power-Off  (Reg 0x47)"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(6, 19)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(54, 26)
        Me.Label376.TabIndex = 40
        Me.Label376.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_BUCK6
        '
        Me.cboDelay_PwrOff_BUCK6.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK6.Name = "cboDelay_PwrOff_BUCK6"
        Me.cboDelay_PwrOff_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK6.TabIndex = 62
        '
        'btnRead71
        '
        Me.btnRead71.Location = New System.Drawing.Point(10, 55)
        Me.btnRead71.Name = "btnRead71"
        Me.btnRead71.Size = New System.Drawing.Size(44, 21)
        Me.btnRead71.TabIndex = 38
        Me.btnRead71.Text = "Read"
        Me.btnRead71.UseVisualStyleBackColor = True
        '
        'btnWrite71
        '
        Me.btnWrite71.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite71.Name = "btnWrite71"
        Me.btnWrite71.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite71.TabIndex = 37
        Me.btnWrite71.Text = "Write"
        Me.btnWrite71.UseVisualStyleBackColor = True
        '
        'GroupBox124
        '
        Me.GroupBox124.Controls.Add(Me.Label377)
        Me.GroupBox124.Controls.Add(Me.cboDelay_PwrOn_BUCK6)
        Me.GroupBox124.Controls.Add(Me.btnRead70)
        Me.GroupBox124.Controls.Add(Me.btnWrite70)
        Me.GroupBox124.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox124.Name = "GroupBox124"
        Me.GroupBox124.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox124.TabIndex = 114
        Me.GroupBox124.TabStop = False
        Me.GroupBox124.Text = "Power-On  (Reg 0x46)"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(6, 19)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(54, 26)
        Me.Label377.TabIndex = 40
        Me.Label377.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_BUCK6
        '
        Me.cboDelay_PwrOn_BUCK6.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK6.Name = "cboDelay_PwrOn_BUCK6"
        Me.cboDelay_PwrOn_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK6.TabIndex = 62
        '
        'btnRead70
        '
        Me.btnRead70.Location = New System.Drawing.Point(10, 55)
        Me.btnRead70.Name = "btnRead70"
        Me.btnRead70.Size = New System.Drawing.Size(44, 21)
        Me.btnRead70.TabIndex = 38
        Me.btnRead70.Text = "Read"
        Me.btnRead70.UseVisualStyleBackColor = True
        '
        'btnWrite70
        '
        Me.btnWrite70.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite70.Name = "btnWrite70"
        Me.btnWrite70.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite70.TabIndex = 37
        Me.btnWrite70.Text = "Write"
        Me.btnWrite70.UseVisualStyleBackColor = True
        '
        'gboxVo_BUCK6
        '
        Me.gboxVo_BUCK6.Controls.Add(Me.GroupBox126)
        Me.gboxVo_BUCK6.Controls.Add(Me.GroupBox127)
        Me.gboxVo_BUCK6.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK6.Name = "gboxVo_BUCK6"
        Me.gboxVo_BUCK6.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK6.TabIndex = 113
        Me.gboxVo_BUCK6.TabStop = False
        Me.gboxVo_BUCK6.Text = "Buck Output"
        '
        'GroupBox126
        '
        Me.GroupBox126.Controls.Add(Me.cboVoEnPDVTTRefSleep_BUCK6)
        Me.GroupBox126.Controls.Add(Me.Label390)
        Me.GroupBox126.Controls.Add(Me.cboVoModeSleep_BUCK6)
        Me.GroupBox126.Controls.Add(Me.Label378)
        Me.GroupBox126.Controls.Add(Me.btnRead69)
        Me.GroupBox126.Controls.Add(Me.btnWrite69)
        Me.GroupBox126.Controls.Add(Me.numUpDnVoSleep_BUCK6)
        Me.GroupBox126.Controls.Add(Me.Label379)
        Me.GroupBox126.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK6)
        Me.GroupBox126.Controls.Add(Me.Label380)
        Me.GroupBox126.Controls.Add(Me.txtVoSleep_BUCK6)
        Me.GroupBox126.Controls.Add(Me.Label381)
        Me.GroupBox126.Controls.Add(Me.Label382)
        Me.GroupBox126.Controls.Add(Me.trkBarVoSleep_BUCK6)
        Me.GroupBox126.Location = New System.Drawing.Point(263, 21)
        Me.GroupBox126.Name = "GroupBox126"
        Me.GroupBox126.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox126.TabIndex = 46
        Me.GroupBox126.TabStop = False
        Me.GroupBox126.Text = "Sleep (Reg 0x45)"
        '
        'cboVoEnPDVTTRefSleep_BUCK6
        '
        Me.cboVoEnPDVTTRefSleep_BUCK6.Location = New System.Drawing.Point(76, 80)
        Me.cboVoEnPDVTTRefSleep_BUCK6.Name = "cboVoEnPDVTTRefSleep_BUCK6"
        Me.cboVoEnPDVTTRefSleep_BUCK6.Size = New System.Drawing.Size(105, 21)
        Me.cboVoEnPDVTTRefSleep_BUCK6.TabIndex = 132
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(186, 80)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(45, 26)
        Me.Label390.TabIndex = 131
        Me.Label390.Text = "EnPD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VTTRef"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVoModeSleep_BUCK6
        '
        Me.cboVoModeSleep_BUCK6.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK6.Name = "cboVoModeSleep_BUCK6"
        Me.cboVoModeSleep_BUCK6.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeSleep_BUCK6.TabIndex = 128
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(192, 49)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(34, 13)
        Me.Label378.TabIndex = 127
        Me.Label378.Text = "Mode"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead69
        '
        Me.btnRead69.Location = New System.Drawing.Point(110, 196)
        Me.btnRead69.Name = "btnRead69"
        Me.btnRead69.Size = New System.Drawing.Size(48, 21)
        Me.btnRead69.TabIndex = 126
        Me.btnRead69.Text = "Read"
        Me.btnRead69.UseVisualStyleBackColor = True
        '
        'btnWrite69
        '
        Me.btnWrite69.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite69.Name = "btnWrite69"
        Me.btnWrite69.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite69.TabIndex = 125
        Me.btnWrite69.Text = "Write"
        Me.btnWrite69.UseVisualStyleBackColor = True
        '
        'numUpDnVoSleep_BUCK6
        '
        Me.numUpDnVoSleep_BUCK6.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK6.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK6.Name = "numUpDnVoSleep_BUCK6"
        Me.numUpDnVoSleep_BUCK6.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK6.TabIndex = 124
        Me.numUpDnVoSleep_BUCK6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(142, 149)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(58, 13)
        Me.Label379.TabIndex = 123
        Me.Label379.Text = "Code (hex)"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoSleep_BUCK6
        '
        Me.chkAutoWrite_VoSleep_BUCK6.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK6.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK6.Name = "chkAutoWrite_VoSleep_BUCK6"
        Me.chkAutoWrite_VoSleep_BUCK6.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK6.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK6.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK6.UseVisualStyleBackColor = True
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(73, 199)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(14, 13)
        Me.Label380.TabIndex = 27
        Me.Label380.Text = "V"
        '
        'txtVoSleep_BUCK6
        '
        Me.txtVoSleep_BUCK6.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK6.Name = "txtVoSleep_BUCK6"
        Me.txtVoSleep_BUCK6.ReadOnly = True
        Me.txtVoSleep_BUCK6.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK6.TabIndex = 26
        Me.txtVoSleep_BUCK6.Text = "0"
        Me.txtVoSleep_BUCK6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(51, 22)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(26, 13)
        Me.Label381.TabIndex = 25
        Me.Label381.Text = "max"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(51, 172)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(23, 13)
        Me.Label382.TabIndex = 24
        Me.Label382.Text = "min"
        '
        'trkBarVoSleep_BUCK6
        '
        Me.trkBarVoSleep_BUCK6.LargeChange = 1
        Me.trkBarVoSleep_BUCK6.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK6.Maximum = 15
        Me.trkBarVoSleep_BUCK6.Name = "trkBarVoSleep_BUCK6"
        Me.trkBarVoSleep_BUCK6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK6.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK6.TabIndex = 22
        '
        'GroupBox127
        '
        Me.GroupBox127.Controls.Add(Me.Label389)
        Me.GroupBox127.Controls.Add(Me.cboVoVTTREFenActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.cboVoLinkActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.Label388)
        Me.GroupBox127.Controls.Add(Me.cboVoModeActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.Label383)
        Me.GroupBox127.Controls.Add(Me.btnRead68)
        Me.GroupBox127.Controls.Add(Me.btnWrite68)
        Me.GroupBox127.Controls.Add(Me.numUpDnVoActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.Label384)
        Me.GroupBox127.Controls.Add(Me.chkAutoWrite_VoActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.Label385)
        Me.GroupBox127.Controls.Add(Me.txtVoActive_BUCK6)
        Me.GroupBox127.Controls.Add(Me.Label386)
        Me.GroupBox127.Controls.Add(Me.Label387)
        Me.GroupBox127.Controls.Add(Me.trkBarVoActive_BUCK6)
        Me.GroupBox127.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox127.Name = "GroupBox127"
        Me.GroupBox127.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox127.TabIndex = 45
        Me.GroupBox127.TabStop = False
        Me.GroupBox127.Text = "Active (Reg 0x44)"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(186, 114)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(49, 26)
        Me.Label389.TabIndex = 133
        Me.Label389.Text = "VTTREF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EN"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVoVTTREFenActive_BUCK6
        '
        Me.cboVoVTTREFenActive_BUCK6.Location = New System.Drawing.Point(76, 115)
        Me.cboVoVTTREFenActive_BUCK6.Name = "cboVoVTTREFenActive_BUCK6"
        Me.cboVoVTTREFenActive_BUCK6.Size = New System.Drawing.Size(105, 21)
        Me.cboVoVTTREFenActive_BUCK6.TabIndex = 132
        '
        'cboVoLinkActive_BUCK6
        '
        Me.cboVoLinkActive_BUCK6.Location = New System.Drawing.Point(76, 80)
        Me.cboVoLinkActive_BUCK6.Name = "cboVoLinkActive_BUCK6"
        Me.cboVoLinkActive_BUCK6.Size = New System.Drawing.Size(105, 21)
        Me.cboVoLinkActive_BUCK6.TabIndex = 130
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(186, 80)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(44, 26)
        Me.Label388.TabIndex = 129
        Me.Label388.Text = "Link BK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6<->2"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVoModeActive_BUCK6
        '
        Me.cboVoModeActive_BUCK6.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK6.Name = "cboVoModeActive_BUCK6"
        Me.cboVoModeActive_BUCK6.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK6.TabIndex = 128
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(192, 49)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(34, 13)
        Me.Label383.TabIndex = 127
        Me.Label383.Text = "Mode"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead68
        '
        Me.btnRead68.Location = New System.Drawing.Point(110, 196)
        Me.btnRead68.Name = "btnRead68"
        Me.btnRead68.Size = New System.Drawing.Size(48, 21)
        Me.btnRead68.TabIndex = 126
        Me.btnRead68.Text = "Read"
        Me.btnRead68.UseVisualStyleBackColor = True
        '
        'btnWrite68
        '
        Me.btnWrite68.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite68.Name = "btnWrite68"
        Me.btnWrite68.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite68.TabIndex = 125
        Me.btnWrite68.Text = "Write"
        Me.btnWrite68.UseVisualStyleBackColor = True
        '
        'numUpDnVoActive_BUCK6
        '
        Me.numUpDnVoActive_BUCK6.Hexadecimal = True
        Me.numUpDnVoActive_BUCK6.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoActive_BUCK6.Name = "numUpDnVoActive_BUCK6"
        Me.numUpDnVoActive_BUCK6.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK6.TabIndex = 124
        Me.numUpDnVoActive_BUCK6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(142, 150)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(58, 13)
        Me.Label384.TabIndex = 123
        Me.Label384.Text = "Code (hex)"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoActive_BUCK6
        '
        Me.chkAutoWrite_VoActive_BUCK6.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK6.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK6.Name = "chkAutoWrite_VoActive_BUCK6"
        Me.chkAutoWrite_VoActive_BUCK6.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK6.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK6.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK6.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(73, 199)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(14, 13)
        Me.Label385.TabIndex = 27
        Me.Label385.Text = "V"
        '
        'txtVoActive_BUCK6
        '
        Me.txtVoActive_BUCK6.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK6.Name = "txtVoActive_BUCK6"
        Me.txtVoActive_BUCK6.ReadOnly = True
        Me.txtVoActive_BUCK6.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK6.TabIndex = 26
        Me.txtVoActive_BUCK6.Text = "0"
        Me.txtVoActive_BUCK6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(51, 22)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(26, 13)
        Me.Label386.TabIndex = 25
        Me.Label386.Text = "max"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(51, 172)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(23, 13)
        Me.Label387.TabIndex = 24
        Me.Label387.Text = "min"
        '
        'trkBarVoActive_BUCK6
        '
        Me.trkBarVoActive_BUCK6.LargeChange = 1
        Me.trkBarVoActive_BUCK6.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK6.Maximum = 15
        Me.trkBarVoActive_BUCK6.Name = "trkBarVoActive_BUCK6"
        Me.trkBarVoActive_BUCK6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK6.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK6.TabIndex = 22
        '
        'gboxENABLE_BUCK_6
        '
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.btnRead67)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.btnWrite67)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel154)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel155)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel156)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel157)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel158)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel159)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel160)
        Me.gboxENABLE_BUCK_6.Controls.Add(Me.Panel161)
        Me.gboxENABLE_BUCK_6.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_6.Name = "gboxENABLE_BUCK_6"
        Me.gboxENABLE_BUCK_6.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_6.TabIndex = 112
        Me.gboxENABLE_BUCK_6.TabStop = False
        Me.gboxENABLE_BUCK_6.Text = "Enable  (Reg 0x43)"
        '
        'btnRead67
        '
        Me.btnRead67.Location = New System.Drawing.Point(49, 225)
        Me.btnRead67.Name = "btnRead67"
        Me.btnRead67.Size = New System.Drawing.Size(48, 21)
        Me.btnRead67.TabIndex = 49
        Me.btnRead67.Text = "Read"
        Me.btnRead67.UseVisualStyleBackColor = True
        '
        'btnWrite67
        '
        Me.btnWrite67.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite67.Name = "btnWrite67"
        Me.btnWrite67.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite67.TabIndex = 48
        Me.btnWrite67.Text = "Write"
        Me.btnWrite67.UseVisualStyleBackColor = True
        '
        'Panel154
        '
        Me.Panel154.Controls.Add(Me.TextBox155)
        Me.Panel154.Controls.Add(Me.cboRegENbucksix_0)
        Me.Panel154.Location = New System.Drawing.Point(9, 184)
        Me.Panel154.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(160, 24)
        Me.Panel154.TabIndex = 47
        '
        'TextBox155
        '
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Location = New System.Drawing.Point(3, 6)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(85, 13)
        Me.TextBox155.TabIndex = 4
        Me.TextBox155.Text = "EN ACTIVE"
        '
        'cboRegENbucksix_0
        '
        Me.cboRegENbucksix_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_0.Name = "cboRegENbucksix_0"
        Me.cboRegENbucksix_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_0.TabIndex = 73
        '
        'Panel155
        '
        Me.Panel155.Controls.Add(Me.TextBox156)
        Me.Panel155.Controls.Add(Me.cboRegENbucksix_1)
        Me.Panel155.Location = New System.Drawing.Point(9, 161)
        Me.Panel155.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(160, 24)
        Me.Panel155.TabIndex = 46
        '
        'TextBox156
        '
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Location = New System.Drawing.Point(3, 6)
        Me.TextBox156.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(85, 13)
        Me.TextBox156.TabIndex = 4
        Me.TextBox156.Text = "EN SLEEP"
        '
        'cboRegENbucksix_1
        '
        Me.cboRegENbucksix_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_1.Name = "cboRegENbucksix_1"
        Me.cboRegENbucksix_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_1.TabIndex = 72
        '
        'Panel156
        '
        Me.Panel156.Controls.Add(Me.TextBox157)
        Me.Panel156.Controls.Add(Me.cboRegENbucksix_2)
        Me.Panel156.Location = New System.Drawing.Point(9, 138)
        Me.Panel156.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(160, 24)
        Me.Panel156.TabIndex = 45
        '
        'TextBox157
        '
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Location = New System.Drawing.Point(3, 6)
        Me.TextBox157.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(85, 13)
        Me.TextBox157.TabIndex = 4
        Me.TextBox157.Text = "ABS EN"
        '
        'cboRegENbucksix_2
        '
        Me.cboRegENbucksix_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_2.Name = "cboRegENbucksix_2"
        Me.cboRegENbucksix_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_2.TabIndex = 71
        '
        'Panel157
        '
        Me.Panel157.Controls.Add(Me.TextBox158)
        Me.Panel157.Controls.Add(Me.cboRegENbucksix_3)
        Me.Panel157.Location = New System.Drawing.Point(9, 115)
        Me.Panel157.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(160, 24)
        Me.Panel157.TabIndex = 44
        '
        'TextBox158
        '
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Location = New System.Drawing.Point(3, 6)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(85, 13)
        Me.TextBox158.TabIndex = 4
        Me.TextBox158.Text = "SS EN"
        '
        'cboRegENbucksix_3
        '
        Me.cboRegENbucksix_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_3.Name = "cboRegENbucksix_3"
        Me.cboRegENbucksix_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_3.TabIndex = 70
        '
        'Panel158
        '
        Me.Panel158.Controls.Add(Me.TextBox159)
        Me.Panel158.Controls.Add(Me.cboRegENbucksix_4)
        Me.Panel158.Location = New System.Drawing.Point(9, 92)
        Me.Panel158.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(160, 24)
        Me.Panel158.TabIndex = 39
        '
        'TextBox159
        '
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Location = New System.Drawing.Point(3, 6)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(85, 13)
        Me.TextBox159.TabIndex = 4
        Me.TextBox159.Text = "Phase Sync EN"
        '
        'cboRegENbucksix_4
        '
        Me.cboRegENbucksix_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_4.Name = "cboRegENbucksix_4"
        Me.cboRegENbucksix_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_4.TabIndex = 69
        '
        'Panel159
        '
        Me.Panel159.Controls.Add(Me.TextBox160)
        Me.Panel159.Controls.Add(Me.cboRegENbucksix_5)
        Me.Panel159.Location = New System.Drawing.Point(9, 69)
        Me.Panel159.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(160, 24)
        Me.Panel159.TabIndex = 38
        '
        'TextBox160
        '
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Location = New System.Drawing.Point(3, 6)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(85, 13)
        Me.TextBox160.TabIndex = 4
        Me.TextBox160.Text = "Reserved"
        '
        'cboRegENbucksix_5
        '
        Me.cboRegENbucksix_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_5.Name = "cboRegENbucksix_5"
        Me.cboRegENbucksix_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_5.TabIndex = 68
        '
        'Panel160
        '
        Me.Panel160.Controls.Add(Me.TextBox161)
        Me.Panel160.Controls.Add(Me.cboRegENbucksix_6)
        Me.Panel160.Location = New System.Drawing.Point(9, 46)
        Me.Panel160.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(160, 24)
        Me.Panel160.TabIndex = 37
        '
        'TextBox161
        '
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Location = New System.Drawing.Point(3, 6)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(85, 13)
        Me.TextBox161.TabIndex = 4
        Me.TextBox161.Text = "Reserved"
        '
        'cboRegENbucksix_6
        '
        Me.cboRegENbucksix_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_6.Name = "cboRegENbucksix_6"
        Me.cboRegENbucksix_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_6.TabIndex = 67
        '
        'Panel161
        '
        Me.Panel161.Controls.Add(Me.TextBox162)
        Me.Panel161.Controls.Add(Me.cboRegENbucksix_7)
        Me.Panel161.Location = New System.Drawing.Point(9, 23)
        Me.Panel161.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(160, 24)
        Me.Panel161.TabIndex = 36
        '
        'TextBox162
        '
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Location = New System.Drawing.Point(3, 6)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(85, 13)
        Me.TextBox162.TabIndex = 4
        Me.TextBox162.Text = "Reserved"
        '
        'cboRegENbucksix_7
        '
        Me.cboRegENbucksix_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucksix_7.Name = "cboRegENbucksix_7"
        Me.cboRegENbucksix_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucksix_7.TabIndex = 74
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox68)
        Me.TabPage7.Controls.Add(Me.GroupBox71)
        Me.TabPage7.Controls.Add(Me.GroupBox72)
        Me.TabPage7.Controls.Add(Me.GroupBox74)
        Me.TabPage7.Controls.Add(Me.gboxVo_LDO1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage7.TabIndex = 33
        Me.TabPage7.Text = "LDO 1"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.cboDischarge_LDO1)
        Me.GroupBox68.Controls.Add(Me.Label219)
        Me.GroupBox68.Controls.Add(Me.cboDischarge_LDO2)
        Me.GroupBox68.Controls.Add(Me.Label220)
        Me.GroupBox68.Controls.Add(Me.cboDischarge_LDO3)
        Me.GroupBox68.Controls.Add(Me.Label221)
        Me.GroupBox68.Controls.Add(Me.btnRead88)
        Me.GroupBox68.Controls.Add(Me.btnWrite88)
        Me.GroupBox68.Controls.Add(Me.cboBypass_Active_LDO3)
        Me.GroupBox68.Controls.Add(Me.Label222)
        Me.GroupBox68.Location = New System.Drawing.Point(1105, 41)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(170, 203)
        Me.GroupBox68.TabIndex = 96
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "LDO1/2/3 Config (Reg 0x58)"
        '
        'cboDischarge_LDO1
        '
        Me.cboDischarge_LDO1.Location = New System.Drawing.Point(90, 131)
        Me.cboDischarge_LDO1.Name = "cboDischarge_LDO1"
        Me.cboDischarge_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboDischarge_LDO1.TabIndex = 68
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(6, 134)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(55, 26)
        Me.Label219.TabIndex = 67
        Me.Label219.Text = "LDO1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDischarge_LDO2
        '
        Me.cboDischarge_LDO2.Location = New System.Drawing.Point(90, 97)
        Me.cboDischarge_LDO2.Name = "cboDischarge_LDO2"
        Me.cboDischarge_LDO2.Size = New System.Drawing.Size(71, 21)
        Me.cboDischarge_LDO2.TabIndex = 66
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(6, 101)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(55, 26)
        Me.Label220.TabIndex = 65
        Me.Label220.Text = "LDO2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDischarge_LDO3
        '
        Me.cboDischarge_LDO3.Location = New System.Drawing.Point(90, 63)
        Me.cboDischarge_LDO3.Name = "cboDischarge_LDO3"
        Me.cboDischarge_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboDischarge_LDO3.TabIndex = 64
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(6, 63)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(55, 26)
        Me.Label221.TabIndex = 40
        Me.Label221.Text = "LDO3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Discharge"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead88
        '
        Me.btnRead88.Location = New System.Drawing.Point(34, 171)
        Me.btnRead88.Name = "btnRead88"
        Me.btnRead88.Size = New System.Drawing.Size(44, 21)
        Me.btnRead88.TabIndex = 38
        Me.btnRead88.Text = "Read"
        Me.btnRead88.UseVisualStyleBackColor = True
        '
        'btnWrite88
        '
        Me.btnWrite88.Location = New System.Drawing.Point(113, 171)
        Me.btnWrite88.Name = "btnWrite88"
        Me.btnWrite88.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite88.TabIndex = 37
        Me.btnWrite88.Text = "Write"
        Me.btnWrite88.UseVisualStyleBackColor = True
        '
        'cboBypass_Active_LDO3
        '
        Me.cboBypass_Active_LDO3.Location = New System.Drawing.Point(90, 29)
        Me.cboBypass_Active_LDO3.Name = "cboBypass_Active_LDO3"
        Me.cboBypass_Active_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboBypass_Active_LDO3.TabIndex = 63
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(6, 29)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(72, 26)
        Me.Label222.TabIndex = 10
        Me.Label222.Text = "LDO3 Bypass" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.cboDVS_SRdn_LDO1)
        Me.GroupBox71.Controls.Add(Me.Label202)
        Me.GroupBox71.Controls.Add(Me.cboDVS_SRup_LDO1)
        Me.GroupBox71.Controls.Add(Me.Label213)
        Me.GroupBox71.Controls.Add(Me.cboSD_SR_LDO1)
        Me.GroupBox71.Controls.Add(Me.Label214)
        Me.GroupBox71.Controls.Add(Me.btnRead78)
        Me.GroupBox71.Controls.Add(Me.btnWrite78)
        Me.GroupBox71.Controls.Add(Me.cboSS_SR_LDO1)
        Me.GroupBox71.Controls.Add(Me.Label215)
        Me.GroupBox71.Location = New System.Drawing.Point(718, 41)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox71.TabIndex = 95
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Slew Rate (Reg 0x4E)"
        '
        'cboDVS_SRdn_LDO1
        '
        Me.cboDVS_SRdn_LDO1.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_LDO1.Name = "cboDVS_SRdn_LDO1"
        Me.cboDVS_SRdn_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_LDO1.TabIndex = 68
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(6, 134)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(59, 13)
        Me.Label202.TabIndex = 67
        Me.Label202.Text = "DVS SRdn"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_LDO1
        '
        Me.cboDVS_SRup_LDO1.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_LDO1.Name = "cboDVS_SRup_LDO1"
        Me.cboDVS_SRup_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_LDO1.TabIndex = 66
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(6, 101)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(59, 13)
        Me.Label213.TabIndex = 65
        Me.Label213.Text = "DVS SRup"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_LDO1
        '
        Me.cboSD_SR_LDO1.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_LDO1.Name = "cboSD_SR_LDO1"
        Me.cboSD_SR_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_LDO1.TabIndex = 64
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(6, 63)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(60, 26)
        Me.Label214.TabIndex = 40
        Me.Label214.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead78
        '
        Me.btnRead78.Location = New System.Drawing.Point(9, 171)
        Me.btnRead78.Name = "btnRead78"
        Me.btnRead78.Size = New System.Drawing.Size(44, 21)
        Me.btnRead78.TabIndex = 38
        Me.btnRead78.Text = "Read"
        Me.btnRead78.UseVisualStyleBackColor = True
        '
        'btnWrite78
        '
        Me.btnWrite78.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite78.Name = "btnWrite78"
        Me.btnWrite78.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite78.TabIndex = 37
        Me.btnWrite78.Text = "Write"
        Me.btnWrite78.UseVisualStyleBackColor = True
        '
        'cboSS_SR_LDO1
        '
        Me.cboSS_SR_LDO1.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_LDO1.Name = "cboSS_SR_LDO1"
        Me.cboSS_SR_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_LDO1.TabIndex = 63
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(6, 29)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(51, 26)
        Me.Label215.TabIndex = 10
        Me.Label215.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.Label216)
        Me.GroupBox72.Controls.Add(Me.cboDelay_PwrOff_LDO1)
        Me.GroupBox72.Controls.Add(Me.btnRead77)
        Me.GroupBox72.Controls.Add(Me.btnWrite77)
        Me.GroupBox72.Location = New System.Drawing.Point(543, 158)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox72.TabIndex = 94
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Power-Off  (Reg 0x4D)"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(6, 19)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(54, 26)
        Me.Label216.TabIndex = 40
        Me.Label216.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_LDO1
        '
        Me.cboDelay_PwrOff_LDO1.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_LDO1.Name = "cboDelay_PwrOff_LDO1"
        Me.cboDelay_PwrOff_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_LDO1.TabIndex = 62
        '
        'btnRead77
        '
        Me.btnRead77.Location = New System.Drawing.Point(10, 55)
        Me.btnRead77.Name = "btnRead77"
        Me.btnRead77.Size = New System.Drawing.Size(44, 21)
        Me.btnRead77.TabIndex = 38
        Me.btnRead77.Text = "Read"
        Me.btnRead77.UseVisualStyleBackColor = True
        '
        'btnWrite77
        '
        Me.btnWrite77.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite77.Name = "btnWrite77"
        Me.btnWrite77.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite77.TabIndex = 37
        Me.btnWrite77.Text = "Write"
        Me.btnWrite77.UseVisualStyleBackColor = True
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Label217)
        Me.GroupBox74.Controls.Add(Me.cboDelay_PwrOn_LDO1)
        Me.GroupBox74.Controls.Add(Me.btnRead76)
        Me.GroupBox74.Controls.Add(Me.btnWrite76)
        Me.GroupBox74.Location = New System.Drawing.Point(543, 41)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox74.TabIndex = 93
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Power-On  (Reg 0x4C)"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(6, 19)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(54, 26)
        Me.Label217.TabIndex = 40
        Me.Label217.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_LDO1
        '
        Me.cboDelay_PwrOn_LDO1.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_LDO1.Name = "cboDelay_PwrOn_LDO1"
        Me.cboDelay_PwrOn_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_LDO1.TabIndex = 62
        '
        'btnRead76
        '
        Me.btnRead76.Location = New System.Drawing.Point(10, 55)
        Me.btnRead76.Name = "btnRead76"
        Me.btnRead76.Size = New System.Drawing.Size(44, 21)
        Me.btnRead76.TabIndex = 38
        Me.btnRead76.Text = "Read"
        Me.btnRead76.UseVisualStyleBackColor = True
        '
        'btnWrite76
        '
        Me.btnWrite76.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite76.Name = "btnWrite76"
        Me.btnWrite76.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite76.TabIndex = 37
        Me.btnWrite76.Text = "Write"
        Me.btnWrite76.UseVisualStyleBackColor = True
        '
        'gboxVo_LDO1
        '
        Me.gboxVo_LDO1.Controls.Add(Me.GroupBox76)
        Me.gboxVo_LDO1.Controls.Add(Me.GroupBox75)
        Me.gboxVo_LDO1.Location = New System.Drawing.Point(19, 41)
        Me.gboxVo_LDO1.Name = "gboxVo_LDO1"
        Me.gboxVo_LDO1.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_LDO1.TabIndex = 83
        Me.gboxVo_LDO1.TabStop = False
        Me.gboxVo_LDO1.Text = "LDO1 Output"
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.cboVo0_Sleep_LDO1)
        Me.GroupBox76.Controls.Add(Me.Label195)
        Me.GroupBox76.Controls.Add(Me.cboEN_Sleep_LDO1)
        Me.GroupBox76.Controls.Add(Me.Label197)
        Me.GroupBox76.Controls.Add(Me.btnRead75)
        Me.GroupBox76.Controls.Add(Me.btnWrite75)
        Me.GroupBox76.Location = New System.Drawing.Point(271, 29)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox76.TabIndex = 97
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "Sleep (Reg 0x4B)"
        '
        'cboVo0_Sleep_LDO1
        '
        Me.cboVo0_Sleep_LDO1.Location = New System.Drawing.Point(68, 131)
        Me.cboVo0_Sleep_LDO1.Name = "cboVo0_Sleep_LDO1"
        Me.cboVo0_Sleep_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Sleep_LDO1.TabIndex = 68
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(6, 134)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(56, 13)
        Me.Label195.TabIndex = 67
        Me.Label195.Text = "Vo0 Sleep"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_Sleep_LDO1
        '
        Me.cboEN_Sleep_LDO1.Location = New System.Drawing.Point(68, 63)
        Me.cboEN_Sleep_LDO1.Name = "cboEN_Sleep_LDO1"
        Me.cboEN_Sleep_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Sleep_LDO1.TabIndex = 64
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(6, 63)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(52, 13)
        Me.Label197.TabIndex = 40
        Me.Label197.Text = "EN Sleep"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead75
        '
        Me.btnRead75.Location = New System.Drawing.Point(9, 171)
        Me.btnRead75.Name = "btnRead75"
        Me.btnRead75.Size = New System.Drawing.Size(44, 21)
        Me.btnRead75.TabIndex = 38
        Me.btnRead75.Text = "Read"
        Me.btnRead75.UseVisualStyleBackColor = True
        '
        'btnWrite75
        '
        Me.btnWrite75.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite75.Name = "btnWrite75"
        Me.btnWrite75.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite75.TabIndex = 37
        Me.btnWrite75.Text = "Write"
        Me.btnWrite75.UseVisualStyleBackColor = True
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.cboVo0_Active_LDO1)
        Me.GroupBox75.Controls.Add(Me.Label90)
        Me.GroupBox75.Controls.Add(Me.cboVo1_Active_LDO1)
        Me.GroupBox75.Controls.Add(Me.Label192)
        Me.GroupBox75.Controls.Add(Me.cboEN_Active_LDO1)
        Me.GroupBox75.Controls.Add(Me.Label193)
        Me.GroupBox75.Controls.Add(Me.btnRead74)
        Me.GroupBox75.Controls.Add(Me.btnWrite74)
        Me.GroupBox75.Controls.Add(Me.cboBypass_Active_LDO1)
        Me.GroupBox75.Controls.Add(Me.Label194)
        Me.GroupBox75.Location = New System.Drawing.Point(89, 29)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox75.TabIndex = 96
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Active (Reg 0x4A)"
        '
        'cboVo0_Active_LDO1
        '
        Me.cboVo0_Active_LDO1.Location = New System.Drawing.Point(68, 131)
        Me.cboVo0_Active_LDO1.Name = "cboVo0_Active_LDO1"
        Me.cboVo0_Active_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboVo0_Active_LDO1.TabIndex = 68
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 134)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(59, 13)
        Me.Label90.TabIndex = 67
        Me.Label90.Text = "Vo0 Active"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVo1_Active_LDO1
        '
        Me.cboVo1_Active_LDO1.Location = New System.Drawing.Point(68, 97)
        Me.cboVo1_Active_LDO1.Name = "cboVo1_Active_LDO1"
        Me.cboVo1_Active_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboVo1_Active_LDO1.TabIndex = 66
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(6, 101)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(59, 13)
        Me.Label192.TabIndex = 65
        Me.Label192.Text = "Vo1 Active"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_Active_LDO1
        '
        Me.cboEN_Active_LDO1.Location = New System.Drawing.Point(68, 63)
        Me.cboEN_Active_LDO1.Name = "cboEN_Active_LDO1"
        Me.cboEN_Active_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_Active_LDO1.TabIndex = 64
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(6, 63)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(55, 13)
        Me.Label193.TabIndex = 40
        Me.Label193.Text = "EN Active"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead74
        '
        Me.btnRead74.Location = New System.Drawing.Point(9, 171)
        Me.btnRead74.Name = "btnRead74"
        Me.btnRead74.Size = New System.Drawing.Size(44, 21)
        Me.btnRead74.TabIndex = 38
        Me.btnRead74.Text = "Read"
        Me.btnRead74.UseVisualStyleBackColor = True
        '
        'btnWrite74
        '
        Me.btnWrite74.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite74.Name = "btnWrite74"
        Me.btnWrite74.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite74.TabIndex = 37
        Me.btnWrite74.Text = "Write"
        Me.btnWrite74.UseVisualStyleBackColor = True
        '
        'cboBypass_Active_LDO1
        '
        Me.cboBypass_Active_LDO1.Location = New System.Drawing.Point(68, 29)
        Me.cboBypass_Active_LDO1.Name = "cboBypass_Active_LDO1"
        Me.cboBypass_Active_LDO1.Size = New System.Drawing.Size(71, 21)
        Me.cboBypass_Active_LDO1.TabIndex = 63
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(6, 29)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(41, 13)
        Me.Label194.TabIndex = 10
        Me.Label194.Text = "Bypass"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox142)
        Me.TabPage8.Controls.Add(Me.GroupBox130)
        Me.TabPage8.Controls.Add(Me.GroupBox133)
        Me.TabPage8.Controls.Add(Me.GroupBox134)
        Me.TabPage8.Controls.Add(Me.GroupBox135)
        Me.TabPage8.Controls.Add(Me.GroupBox125)
        Me.TabPage8.Controls.Add(Me.GroupBox128)
        Me.TabPage8.Controls.Add(Me.GroupBox129)
        Me.TabPage8.Controls.Add(Me.gboxVo_LDO2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage8.TabIndex = 34
        Me.TabPage8.Text = "LDO 2/3"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox142
        '
        Me.GroupBox142.Location = New System.Drawing.Point(733, 0)
        Me.GroupBox142.Name = "GroupBox142"
        Me.GroupBox142.Size = New System.Drawing.Size(5, 337)
        Me.GroupBox142.TabIndex = 104
        Me.GroupBox142.TabStop = False
        '
        'GroupBox130
        '
        Me.GroupBox130.Controls.Add(Me.cboDVS_SRdn_LDO3)
        Me.GroupBox130.Controls.Add(Me.Label403)
        Me.GroupBox130.Controls.Add(Me.cboDVS_SRup_LDO3)
        Me.GroupBox130.Controls.Add(Me.Label404)
        Me.GroupBox130.Controls.Add(Me.cboSD_SR_LDO3)
        Me.GroupBox130.Controls.Add(Me.Label405)
        Me.GroupBox130.Controls.Add(Me.btnRead87)
        Me.GroupBox130.Controls.Add(Me.btnWrite87)
        Me.GroupBox130.Controls.Add(Me.cboSS_SR_LDO3)
        Me.GroupBox130.Controls.Add(Me.Label406)
        Me.GroupBox130.Location = New System.Drawing.Point(1124, 41)
        Me.GroupBox130.Name = "GroupBox130"
        Me.GroupBox130.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox130.TabIndex = 103
        Me.GroupBox130.TabStop = False
        Me.GroupBox130.Text = "Slew Rate (Reg 0x57)"
        '
        'cboDVS_SRdn_LDO3
        '
        Me.cboDVS_SRdn_LDO3.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_LDO3.Name = "cboDVS_SRdn_LDO3"
        Me.cboDVS_SRdn_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_LDO3.TabIndex = 68
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(6, 134)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(59, 13)
        Me.Label403.TabIndex = 67
        Me.Label403.Text = "DVS SRdn"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_LDO3
        '
        Me.cboDVS_SRup_LDO3.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_LDO3.Name = "cboDVS_SRup_LDO3"
        Me.cboDVS_SRup_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_LDO3.TabIndex = 66
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(6, 101)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(59, 13)
        Me.Label404.TabIndex = 65
        Me.Label404.Text = "DVS SRup"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_LDO3
        '
        Me.cboSD_SR_LDO3.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_LDO3.Name = "cboSD_SR_LDO3"
        Me.cboSD_SR_LDO3.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_LDO3.TabIndex = 64
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(6, 63)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(60, 26)
        Me.Label405.TabIndex = 40
        Me.Label405.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        '
    End Sub

End Class
