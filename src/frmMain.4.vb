Option Strict Off
Option Explicit On


Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(60, 26)
        Me.Label336.TabIndex = 40
        Me.Label336.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead58.Location = New System.Drawing.Point(9, 171)
        Me.btnRead58.Name = "btnRead58"
        Me.btnRead58.Size = New System.Drawing.Size(44, 21)
        Me.btnRead58.TabIndex = 38
        Me.btnRead58.Text = "Read"
        Me.btnRead58.UseVisualStyleBackColor = True
        Me.btnWrite58.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite58.Name = "btnWrite58"
        Me.btnWrite58.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite58.TabIndex = 37
        Me.btnWrite58.Text = "Write"
        Me.btnWrite58.UseVisualStyleBackColor = True
        Me.cboSS_SR_BUCK4.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK4.Name = "cboSS_SR_BUCK4"
        Me.cboSS_SR_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK4.TabIndex = 63
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(6, 29)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(51, 26)
        Me.Label337.TabIndex = 10
        Me.Label337.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox113.Controls.Add(Me.Label338)
        Me.GroupBox113.Controls.Add(Me.cboDelay_PwrOff_BUCK4)
        Me.GroupBox113.Controls.Add(Me.btnRead57)
        Me.GroupBox113.Controls.Add(Me.btnWrite57)
        Me.GroupBox113.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox113.TabIndex = 109
        Me.GroupBox113.TabStop = False
        Me.GroupBox113.Text = "Power-Off  (Reg 0x39)"
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(6, 19)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(54, 26)
        Me.Label338.TabIndex = 40
        Me.Label338.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboDelay_PwrOff_BUCK4.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK4.Name = "cboDelay_PwrOff_BUCK4"
        Me.cboDelay_PwrOff_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK4.TabIndex = 62
        Me.btnRead57.Location = New System.Drawing.Point(10, 55)
        Me.btnRead57.Name = "btnRead57"
        Me.btnRead57.Size = New System.Drawing.Size(44, 21)
        Me.btnRead57.TabIndex = 38
        Me.btnRead57.Text = "Read"
        Me.btnRead57.UseVisualStyleBackColor = True
        Me.btnWrite57.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite57.Name = "btnWrite57"
        Me.btnWrite57.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite57.TabIndex = 37
        Me.btnWrite57.Text = "Write"
        Me.btnWrite57.UseVisualStyleBackColor = True
        Me.GroupBox114.Controls.Add(Me.Label339)
        Me.GroupBox114.Controls.Add(Me.cboDelay_PwrOn_BUCK4)
        Me.GroupBox114.Controls.Add(Me.btnRead56)
        Me.GroupBox114.Controls.Add(Me.btnWrite56)
        Me.GroupBox114.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox114.Name = "GroupBox114"
        Me.GroupBox114.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox114.TabIndex = 108
        Me.GroupBox114.TabStop = False
        Me.GroupBox114.Text = "Power-On  (Reg 0x38)"
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(6, 19)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(54, 26)
        Me.Label339.TabIndex = 40
        Me.Label339.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboDelay_PwrOn_BUCK4.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK4.Name = "cboDelay_PwrOn_BUCK4"
        Me.cboDelay_PwrOn_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK4.TabIndex = 62
        Me.btnRead56.Location = New System.Drawing.Point(10, 55)
        Me.btnRead56.Name = "btnRead56"
        Me.btnRead56.Size = New System.Drawing.Size(44, 21)
        Me.btnRead56.TabIndex = 38
        Me.btnRead56.Text = "Read"
        Me.btnRead56.UseVisualStyleBackColor = True
        Me.btnWrite56.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite56.Name = "btnWrite56"
        Me.btnWrite56.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite56.TabIndex = 37
        Me.btnWrite56.Text = "Write"
        Me.btnWrite56.UseVisualStyleBackColor = True
        Me.gboxVo_BUCK4.Controls.Add(Me.GroupBox116)
        Me.gboxVo_BUCK4.Controls.Add(Me.GroupBox117)
        Me.gboxVo_BUCK4.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK4.Name = "gboxVo_BUCK4"
        Me.gboxVo_BUCK4.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK4.TabIndex = 107
        Me.gboxVo_BUCK4.TabStop = False
        Me.gboxVo_BUCK4.Text = "Buck Output"
        Me.GroupBox116.Controls.Add(Me.cboVoModeSleep_BUCK4)
        Me.GroupBox116.Controls.Add(Me.Label340)
        Me.GroupBox116.Controls.Add(Me.btnRead55)
        Me.GroupBox116.Controls.Add(Me.btnWrite55)
        Me.GroupBox116.Controls.Add(Me.numUpDnVoSleep_BUCK4)
        Me.GroupBox116.Controls.Add(Me.Label341)
        Me.GroupBox116.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK4)
        Me.GroupBox116.Controls.Add(Me.Label342)
        Me.GroupBox116.Controls.Add(Me.txtVoSleep_BUCK4)
        Me.GroupBox116.Controls.Add(Me.Label343)
        Me.GroupBox116.Controls.Add(Me.Label344)
        Me.GroupBox116.Controls.Add(Me.trkBarVoSleep_BUCK4)
        Me.GroupBox116.Location = New System.Drawing.Point(263, 21)
        Me.GroupBox116.Name = "GroupBox116"
        Me.GroupBox116.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox116.TabIndex = 46
        Me.GroupBox116.TabStop = False
        Me.GroupBox116.Text = "Sleep (Reg 0x37)"
        Me.cboVoModeSleep_BUCK4.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK4.Name = "cboVoModeSleep_BUCK4"
        Me.cboVoModeSleep_BUCK4.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeSleep_BUCK4.TabIndex = 128
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(192, 49)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(34, 13)
        Me.Label340.TabIndex = 127
        Me.Label340.Text = "Mode"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead55.Location = New System.Drawing.Point(110, 196)
        Me.btnRead55.Name = "btnRead55"
        Me.btnRead55.Size = New System.Drawing.Size(48, 21)
        Me.btnRead55.TabIndex = 126
        Me.btnRead55.Text = "Read"
        Me.btnRead55.UseVisualStyleBackColor = True
        Me.btnWrite55.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite55.Name = "btnWrite55"
        Me.btnWrite55.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite55.TabIndex = 125
        Me.btnWrite55.Text = "Write"
        Me.btnWrite55.UseVisualStyleBackColor = True
        Me.numUpDnVoSleep_BUCK4.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK4.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK4.Name = "numUpDnVoSleep_BUCK4"
        Me.numUpDnVoSleep_BUCK4.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK4.TabIndex = 124
        Me.numUpDnVoSleep_BUCK4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(142, 149)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(58, 13)
        Me.Label341.TabIndex = 123
        Me.Label341.Text = "Code (hex)"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAutoWrite_VoSleep_BUCK4.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK4.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK4.Name = "chkAutoWrite_VoSleep_BUCK4"
        Me.chkAutoWrite_VoSleep_BUCK4.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK4.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK4.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK4.UseVisualStyleBackColor = True
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(73, 199)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(14, 13)
        Me.Label342.TabIndex = 27
        Me.Label342.Text = "V"
        Me.txtVoSleep_BUCK4.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK4.Name = "txtVoSleep_BUCK4"
        Me.txtVoSleep_BUCK4.ReadOnly = True
        Me.txtVoSleep_BUCK4.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK4.TabIndex = 26
        Me.txtVoSleep_BUCK4.Text = "0"
        Me.txtVoSleep_BUCK4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(51, 22)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(26, 13)
        Me.Label343.TabIndex = 25
        Me.Label343.Text = "max"
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(51, 172)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(23, 13)
        Me.Label344.TabIndex = 24
        Me.Label344.Text = "min"
        Me.trkBarVoSleep_BUCK4.LargeChange = 1
        Me.trkBarVoSleep_BUCK4.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK4.Maximum = 15
        Me.trkBarVoSleep_BUCK4.Name = "trkBarVoSleep_BUCK4"
        Me.trkBarVoSleep_BUCK4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK4.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK4.TabIndex = 22
        Me.GroupBox117.Controls.Add(Me.cboVoModeActive_BUCK4)
        Me.GroupBox117.Controls.Add(Me.Label345)
        Me.GroupBox117.Controls.Add(Me.btnRead54)
        Me.GroupBox117.Controls.Add(Me.btnWrite54)
        Me.GroupBox117.Controls.Add(Me.numUpDnVoActive_BUCK4)
        Me.GroupBox117.Controls.Add(Me.Label346)
        Me.GroupBox117.Controls.Add(Me.chkAutoWrite_VoActive_BUCK4)
        Me.GroupBox117.Controls.Add(Me.Label347)
        Me.GroupBox117.Controls.Add(Me.txtVoActive_BUCK4)
        Me.GroupBox117.Controls.Add(Me.Label348)
        Me.GroupBox117.Controls.Add(Me.Label349)
        Me.GroupBox117.Controls.Add(Me.trkBarVoActive_BUCK4)
        Me.GroupBox117.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox117.Name = "GroupBox117"
        Me.GroupBox117.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox117.TabIndex = 45
        Me.GroupBox117.TabStop = False
        Me.GroupBox117.Text = "Active (Reg 0x36)"
        Me.cboVoModeActive_BUCK4.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK4.Name = "cboVoModeActive_BUCK4"
        Me.cboVoModeActive_BUCK4.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK4.TabIndex = 128
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(192, 49)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(34, 13)
        Me.Label345.TabIndex = 127
        Me.Label345.Text = "Mode"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead54.Location = New System.Drawing.Point(110, 196)
        Me.btnRead54.Name = "btnRead54"
        Me.btnRead54.Size = New System.Drawing.Size(48, 21)
        Me.btnRead54.TabIndex = 126
        Me.btnRead54.Text = "Read"
        Me.btnRead54.UseVisualStyleBackColor = True
        Me.btnWrite54.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite54.Name = "btnWrite54"
        Me.btnWrite54.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite54.TabIndex = 125
        Me.btnWrite54.Text = "Write"
        Me.btnWrite54.UseVisualStyleBackColor = True
        Me.numUpDnVoActive_BUCK4.Hexadecimal = True
        Me.numUpDnVoActive_BUCK4.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoActive_BUCK4.Name = "numUpDnVoActive_BUCK4"
        Me.numUpDnVoActive_BUCK4.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK4.TabIndex = 124
        Me.numUpDnVoActive_BUCK4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(142, 150)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(58, 13)
        Me.Label346.TabIndex = 123
        Me.Label346.Text = "Code (hex)"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAutoWrite_VoActive_BUCK4.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK4.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK4.Name = "chkAutoWrite_VoActive_BUCK4"
        Me.chkAutoWrite_VoActive_BUCK4.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK4.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK4.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK4.UseVisualStyleBackColor = True
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(73, 199)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(14, 13)
        Me.Label347.TabIndex = 27
        Me.Label347.Text = "V"
        Me.txtVoActive_BUCK4.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK4.Name = "txtVoActive_BUCK4"
        Me.txtVoActive_BUCK4.ReadOnly = True
        Me.txtVoActive_BUCK4.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK4.TabIndex = 26
        Me.txtVoActive_BUCK4.Text = "0"
        Me.txtVoActive_BUCK4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(51, 22)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(26, 13)
        Me.Label348.TabIndex = 25
        Me.Label348.Text = "max"
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(51, 172)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(23, 13)
        Me.Label349.TabIndex = 24
        Me.Label349.Text = "min"
        Me.trkBarVoActive_BUCK4.LargeChange = 1
        Me.trkBarVoActive_BUCK4.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK4.Maximum = 15
        Me.trkBarVoActive_BUCK4.Name = "trkBarVoActive_BUCK4"
        Me.trkBarVoActive_BUCK4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK4.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK4.TabIndex = 22
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.btnRead53)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.btnWrite53)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel138)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel139)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel140)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel141)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel142)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel143)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel144)
        Me.gboxENABLE_BUCK_4.Controls.Add(Me.Panel145)
        Me.gboxENABLE_BUCK_4.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_4.Name = "gboxENABLE_BUCK_4"
        Me.gboxENABLE_BUCK_4.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_4.TabIndex = 106
        Me.gboxENABLE_BUCK_4.TabStop = False
        Me.gboxENABLE_BUCK_4.Text = "Enable  (Reg 0x35)"
        Me.btnRead53.Location = New System.Drawing.Point(49, 225)
        Me.btnRead53.Name = "btnRead53"
        Me.btnRead53.Size = New System.Drawing.Size(48, 21)
        Me.btnRead53.TabIndex = 49
        Me.btnRead53.Text = "Read"
        Me.btnRead53.UseVisualStyleBackColor = True
        Me.btnWrite53.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite53.Name = "btnWrite53"
        Me.btnWrite53.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite53.TabIndex = 48
        Me.btnWrite53.Text = "Write"
        Me.btnWrite53.UseVisualStyleBackColor = True
        Me.Panel138.Controls.Add(Me.TextBox139)
        Me.Panel138.Controls.Add(Me.cboRegENbuckfour_0)
        Me.Panel138.Location = New System.Drawing.Point(9, 184)
        Me.Panel138.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(160, 24)
        Me.Panel138.TabIndex = 47
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Location = New System.Drawing.Point(3, 6)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(85, 13)
        Me.TextBox139.TabIndex = 4
        Me.TextBox139.Text = "EN ACTIVE"
        Me.cboRegENbuckfour_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_0.Name = "cboRegENbuckfour_0"
        Me.cboRegENbuckfour_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_0.TabIndex = 73
        Me.Panel139.Controls.Add(Me.TextBox140)
        Me.Panel139.Controls.Add(Me.cboRegENbuckfour_1)
        Me.Panel139.Location = New System.Drawing.Point(9, 161)
        Me.Panel139.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(160, 24)
        Me.Panel139.TabIndex = 46
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Location = New System.Drawing.Point(3, 6)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(85, 13)
        Me.TextBox140.TabIndex = 4
        Me.TextBox140.Text = "EN SLEEP"
        Me.cboRegENbuckfour_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_1.Name = "cboRegENbuckfour_1"
        Me.cboRegENbuckfour_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_1.TabIndex = 72
        Me.Panel140.Controls.Add(Me.TextBox141)
        Me.Panel140.Controls.Add(Me.cboRegENbuckfour_2)
        Me.Panel140.Location = New System.Drawing.Point(9, 138)
        Me.Panel140.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(160, 24)
        Me.Panel140.TabIndex = 45
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Location = New System.Drawing.Point(3, 6)
        Me.TextBox141.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(85, 13)
        Me.TextBox141.TabIndex = 4
        Me.TextBox141.Text = "ABS EN"
        Me.cboRegENbuckfour_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_2.Name = "cboRegENbuckfour_2"
        Me.cboRegENbuckfour_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_2.TabIndex = 71
        Me.Panel141.Controls.Add(Me.TextBox142)
        Me.Panel141.Controls.Add(Me.cboRegENbuckfour_3)
        Me.Panel141.Location = New System.Drawing.Point(9, 115)
        Me.Panel141.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(160, 24)
        Me.Panel141.TabIndex = 44
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Location = New System.Drawing.Point(3, 6)
        Me.TextBox142.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(85, 13)
        Me.TextBox142.TabIndex = 4
        Me.TextBox142.Text = "SS EN"
        Me.cboRegENbuckfour_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_3.Name = "cboRegENbuckfour_3"
        Me.cboRegENbuckfour_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_3.TabIndex = 70
        Me.Panel142.Controls.Add(Me.TextBox143)
        Me.Panel142.Controls.Add(Me.cboRegENbuckfour_4)
        Me.Panel142.Location = New System.Drawing.Point(9, 92)
        Me.Panel142.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(160, 24)
        Me.Panel142.TabIndex = 39
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Location = New System.Drawing.Point(3, 6)
        Me.TextBox143.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(85, 13)
        Me.TextBox143.TabIndex = 4
        Me.TextBox143.Text = "Phase Sync EN"
        Me.cboRegENbuckfour_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_4.Name = "cboRegENbuckfour_4"
        Me.cboRegENbuckfour_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_4.TabIndex = 69
        Me.Panel143.Controls.Add(Me.TextBox144)
        Me.Panel143.Controls.Add(Me.cboRegENbuckfour_5)
        Me.Panel143.Location = New System.Drawing.Point(9, 69)
        Me.Panel143.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(160, 24)
        Me.Panel143.TabIndex = 38
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Location = New System.Drawing.Point(3, 6)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(85, 13)
        Me.TextBox144.TabIndex = 4
        Me.TextBox144.Text = "Reserved"
        Me.cboRegENbuckfour_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_5.Name = "cboRegENbuckfour_5"
        Me.cboRegENbuckfour_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_5.TabIndex = 68
        Me.Panel144.Controls.Add(Me.TextBox145)
        Me.Panel144.Controls.Add(Me.cboRegENbuckfour_6)
        Me.Panel144.Location = New System.Drawing.Point(9, 46)
        Me.Panel144.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(160, 24)
        Me.Panel144.TabIndex = 37
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Location = New System.Drawing.Point(3, 6)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(85, 13)
        Me.TextBox145.TabIndex = 4
        Me.TextBox145.Text = "Reserved"
        Me.cboRegENbuckfour_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_6.Name = "cboRegENbuckfour_6"
        Me.cboRegENbuckfour_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_6.TabIndex = 67
        Me.Panel145.Controls.Add(Me.TextBox146)
        Me.Panel145.Controls.Add(Me.cboRegENbuckfour_7)
        Me.Panel145.Location = New System.Drawing.Point(9, 23)
        Me.Panel145.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(160, 24)
        Me.Panel145.TabIndex = 36
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Location = New System.Drawing.Point(3, 6)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(85, 13)
        Me.TextBox146.TabIndex = 4
        Me.TextBox146.Text = "Reserved"
        Me.cboRegENbuckfour_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfour_7.Name = "cboRegENbuckfour_7"
        Me.cboRegENbuckfour_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfour_7.TabIndex = 74
        Me.TabPage5.Controls.Add(Me.GroupBox107)
        Me.TabPage5.Controls.Add(Me.GroupBox110)
        Me.TabPage5.Controls.Add(Me.GroupBox115)
        Me.TabPage5.Controls.Add(Me.GroupBox118)
        Me.TabPage5.Controls.Add(Me.gboxVo_BUCK5)
        Me.TabPage5.Controls.Add(Me.gboxENABLE_BUCK_5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage5.TabIndex = 31
        Me.TabPage5.Text = "Buck 5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.GroupBox107.Controls.Add(Me.cboDchg_BUCK5)
        Me.GroupBox107.Controls.Add(Me.Label350)
        Me.GroupBox107.Controls.Add(Me.cboSWfreq_BUCK5)
        Me.GroupBox107.Controls.Add(Me.Label351)
        Me.GroupBox107.Controls.Add(Me.cboPhaseSyncEN_BUCK5)
        Me.GroupBox107.Controls.Add(Me.Label352)
        Me.GroupBox107.Controls.Add(Me.btnRead66)
        Me.GroupBox107.Controls.Add(Me.btnWrite66)
        Me.GroupBox107.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox107.TabIndex = 111
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "Config (Reg 0x42)"
        Me.cboDchg_BUCK5.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK5.Name = "cboDchg_BUCK5"
        Me.cboDchg_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK5.TabIndex = 68
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(6, 134)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(55, 13)
        Me.Label350.TabIndex = 67
        Me.Label350.Text = "Discharge"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboSWfreq_BUCK5.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK5.Name = "cboSWfreq_BUCK5"
        Me.cboSWfreq_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK5.TabIndex = 66
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(6, 101)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(49, 13)
        Me.Label351.TabIndex = 65
        Me.Label351.Text = "SW Freq"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboPhaseSyncEN_BUCK5.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK5.Name = "cboPhaseSyncEN_BUCK5"
        Me.cboPhaseSyncEN_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK5.TabIndex = 64
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(6, 63)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(64, 26)
        Me.Label352.TabIndex = 40
        Me.Label352.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead66.Location = New System.Drawing.Point(9, 171)
        Me.btnRead66.Name = "btnRead66"
        Me.btnRead66.Size = New System.Drawing.Size(44, 21)
        Me.btnRead66.TabIndex = 38
        Me.btnRead66.Text = "Read"
        Me.btnRead66.UseVisualStyleBackColor = True
        Me.btnWrite66.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite66.Name = "btnWrite66"
        Me.btnWrite66.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite66.TabIndex = 37
        Me.btnWrite66.Text = "Write"
        Me.btnWrite66.UseVisualStyleBackColor = True
        Me.GroupBox110.Controls.Add(Me.cboDVS_SRdn_BUCK5)
        Me.GroupBox110.Controls.Add(Me.Label353)
        Me.GroupBox110.Controls.Add(Me.cboDVS_SRup_BUCK5)
        Me.GroupBox110.Controls.Add(Me.Label354)
        Me.GroupBox110.Controls.Add(Me.cboSD_SR_BUCK5)
        Me.GroupBox110.Controls.Add(Me.Label355)
        Me.GroupBox110.Controls.Add(Me.btnRead65)
        Me.GroupBox110.Controls.Add(Me.btnWrite65)
        Me.GroupBox110.Controls.Add(Me.cboSS_SR_BUCK5)
        Me.GroupBox110.Controls.Add(Me.Label356)
        Me.GroupBox110.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox110.TabIndex = 110
        Me.GroupBox110.TabStop = False
        Me.GroupBox110.Text = "Slew Rate (Reg 0x41)"
        Me.cboDVS_SRdn_BUCK5.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK5.Name = "cboDVS_SRdn_BUCK5"
        Me.cboDVS_SRdn_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK5.TabIndex = 68
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(6, 134)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(59, 13)
        Me.Label353.TabIndex = 67
        Me.Label353.Text = "DVS SRdn"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboDVS_SRup_BUCK5.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK5.Name = "cboDVS_SRup_BUCK5"
        Me.cboDVS_SRup_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK5.TabIndex = 66
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(6, 101)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(59, 13)
        Me.Label354.TabIndex = 65
        Me.Label354.Text = "DVS SRup"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboSD_SR_BUCK5.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK5.Name = "cboSD_SR_BUCK5"
        Me.cboSD_SR_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK5.TabIndex = 64
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(6, 63)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(60, 26)
        Me.Label355.TabIndex = 40
        Me.Label355.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead65.Location = New System.Drawing.Point(9, 171)
        Me.btnRead65.Name = "btnRead65"
        Me.btnRead65.Size = New System.Drawing.Size(44, 21)
        Me.btnRead65.TabIndex = 38
        Me.btnRead65.Text = "Read"
        Me.btnRead65.UseVisualStyleBackColor = True
        Me.btnWrite65.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite65.Name = "btnWrite65"
        Me.btnWrite65.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite65.TabIndex = 37
        Me.btnWrite65.Text = "Write"
        Me.btnWrite65.UseVisualStyleBackColor = True
        Me.cboSS_SR_BUCK5.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK5.Name = "cboSS_SR_BUCK5"
        Me.cboSS_SR_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK5.TabIndex = 63
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(6, 29)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(51, 26)
        Me.Label356.TabIndex = 10
        Me.Label356.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox115.Controls.Add(Me.Label357)
        Me.GroupBox115.Controls.Add(Me.cboDelay_PwrOff_BUCK5)
        Me.GroupBox115.Controls.Add(Me.btnRead64)
        Me.GroupBox115.Controls.Add(Me.btnWrite64)
        Me.GroupBox115.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox115.Name = "GroupBox115"
        Me.GroupBox115.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox115.TabIndex = 109
        Me.GroupBox115.TabStop = False
        Me.GroupBox115.Text = "Power-Off  (Reg 0x40)"
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(6, 19)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(54, 26)
        Me.Label357.TabIndex = 40
        Me.Label357.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboDelay_PwrOff_BUCK5.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK5.Name = "cboDelay_PwrOff_BUCK5"
        Me.cboDelay_PwrOff_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK5.TabIndex = 62
        Me.btnRead64.Location = New System.Drawing.Point(10, 55)
        Me.btnRead64.Name = "btnRead64"
        Me.btnRead64.Size = New System.Drawing.Size(44, 21)
        Me.btnRead64.TabIndex = 38
        Me.btnRead64.Text = "Read"
        Me.btnRead64.UseVisualStyleBackColor = True
        Me.btnWrite64.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite64.Name = "btnWrite64"
        Me.btnWrite64.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite64.TabIndex = 37
        Me.btnWrite64.Text = "Write"
        Me.btnWrite64.UseVisualStyleBackColor = True
        Me.GroupBox118.Controls.Add(Me.Label358)
        Me.GroupBox118.Controls.Add(Me.cboDelay_PwrOn_BUCK5)
        Me.GroupBox118.Controls.Add(Me.btnRead63)
        Me.GroupBox118.Controls.Add(Me.btnWrite63)
        Me.GroupBox118.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox118.Name = "GroupBox118"
        Me.GroupBox118.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox118.TabIndex = 108
        Me.GroupBox118.TabStop = False
        Me.GroupBox118.Text = "Power-On  (Reg 0x3F)"
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(6, 19)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(54, 26)
        Me.Label358.TabIndex = 40
        Me.Label358.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboDelay_PwrOn_BUCK5.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK5.Name = "cboDelay_PwrOn_BUCK5"
        Me.cboDelay_PwrOn_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK5.TabIndex = 62
        Me.btnRead63.Location = New System.Drawing.Point(10, 55)
        Me.btnRead63.Name = "btnRead63"
        Me.btnRead63.Size = New System.Drawing.Size(44, 21)
        Me.btnRead63.TabIndex = 38
        Me.btnRead63.Text = "Read"
        Me.btnRead63.UseVisualStyleBackColor = True
        Me.btnWrite63.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite63.Name = "btnWrite63"
        Me.btnWrite63.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite63.TabIndex = 37
        Me.btnWrite63.Text = "Write"
        Me.btnWrite63.UseVisualStyleBackColor = True
        Me.gboxVo_BUCK5.Controls.Add(Me.GroupBox120)
        Me.gboxVo_BUCK5.Controls.Add(Me.GroupBox121)
        Me.gboxVo_BUCK5.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK5.Name = "gboxVo_BUCK5"
        Me.gboxVo_BUCK5.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK5.TabIndex = 107
        Me.gboxVo_BUCK5.TabStop = False
        Me.gboxVo_BUCK5.Text = "Buck Output"
        Me.GroupBox120.Controls.Add(Me.cboVoModeSleep_BUCK5)
        Me.GroupBox120.Controls.Add(Me.Label359)
        Me.GroupBox120.Controls.Add(Me.btnRead62)
        Me.GroupBox120.Controls.Add(Me.btnWrite62)
        Me.GroupBox120.Controls.Add(Me.numUpDnVoSleep_BUCK5)
        Me.GroupBox120.Controls.Add(Me.Label360)
        Me.GroupBox120.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK5)
        Me.GroupBox120.Controls.Add(Me.Label361)
        Me.GroupBox120.Controls.Add(Me.txtVoSleep_BUCK5)
        Me.GroupBox120.Controls.Add(Me.Label362)
        Me.GroupBox120.Controls.Add(Me.Label363)
        Me.GroupBox120.Controls.Add(Me.trkBarVoSleep_BUCK5)
        Me.GroupBox120.Location = New System.Drawing.Point(263, 21)
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox120.TabIndex = 46
        Me.GroupBox120.TabStop = False
        Me.GroupBox120.Text = "Sleep (Reg 0x3E)"
        Me.cboVoModeSleep_BUCK5.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK5.Name = "cboVoModeSleep_BUCK5"
        Me.cboVoModeSleep_BUCK5.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeSleep_BUCK5.TabIndex = 128
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(192, 49)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(34, 13)
        Me.Label359.TabIndex = 127
        Me.Label359.Text = "Mode"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead62.Location = New System.Drawing.Point(110, 196)
        Me.btnRead62.Name = "btnRead62"
        Me.btnRead62.Size = New System.Drawing.Size(48, 21)
        Me.btnRead62.TabIndex = 126
        Me.btnRead62.Text = "Read"
        Me.btnRead62.UseVisualStyleBackColor = True
        Me.btnWrite62.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite62.Name = "btnWrite62"
        Me.btnWrite62.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite62.TabIndex = 125
        Me.btnWrite62.Text = "Write"
        Me.btnWrite62.UseVisualStyleBackColor = True
        Me.numUpDnVoSleep_BUCK5.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK5.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK5.Name = "numUpDnVoSleep_BUCK5"
        Me.numUpDnVoSleep_BUCK5.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK5.TabIndex = 124
        Me.numUpDnVoSleep_BUCK5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(142, 149)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(58, 13)
        Me.Label360.TabIndex = 123
        Me.Label360.Text = "Code (hex)"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAutoWrite_VoSleep_BUCK5.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK5.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK5.Name = "chkAutoWrite_VoSleep_BUCK5"
        Me.chkAutoWrite_VoSleep_BUCK5.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK5.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK5.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK5.UseVisualStyleBackColor = True
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(73, 199)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(14, 13)
        Me.Label361.TabIndex = 27
        Me.Label361.Text = "V"
        Me.txtVoSleep_BUCK5.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK5.Name = "txtVoSleep_BUCK5"
        Me.txtVoSleep_BUCK5.ReadOnly = True
        Me.txtVoSleep_BUCK5.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK5.TabIndex = 26
        Me.txtVoSleep_BUCK5.Text = "0"
        Me.txtVoSleep_BUCK5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(51, 22)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(26, 13)
        Me.Label362.TabIndex = 25
        Me.Label362.Text = "max"
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(51, 172)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(23, 13)
        Me.Label363.TabIndex = 24
        Me.Label363.Text = "min"
        Me.trkBarVoSleep_BUCK5.LargeChange = 1
        Me.trkBarVoSleep_BUCK5.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK5.Maximum = 7
        Me.trkBarVoSleep_BUCK5.Name = "trkBarVoSleep_BUCK5"
        Me.trkBarVoSleep_BUCK5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK5.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK5.TabIndex = 22
        Me.GroupBox121.Controls.Add(Me.cboVoModeActive_BUCK5)
        Me.GroupBox121.Controls.Add(Me.Label364)
        Me.GroupBox121.Controls.Add(Me.btnRead61)
        Me.GroupBox121.Controls.Add(Me.btnWrite61)
        Me.GroupBox121.Controls.Add(Me.numUpDnVoActive_BUCK5)
        Me.GroupBox121.Controls.Add(Me.Label365)
        Me.GroupBox121.Controls.Add(Me.chkAutoWrite_VoActive_BUCK5)
        Me.GroupBox121.Controls.Add(Me.Label366)
        Me.GroupBox121.Controls.Add(Me.txtVoActive_BUCK5)
        Me.GroupBox121.Controls.Add(Me.Label367)
        Me.GroupBox121.Controls.Add(Me.Label368)
        Me.GroupBox121.Controls.Add(Me.trkBarVoActive_BUCK5)
        Me.GroupBox121.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox121.TabIndex = 45
        Me.GroupBox121.TabStop = False
        Me.GroupBox121.Text = "Active (Reg 0x3D)"
        Me.cboVoModeActive_BUCK5.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK5.Name = "cboVoModeActive_BUCK5"
        Me.cboVoModeActive_BUCK5.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK5.TabIndex = 128
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(192, 49)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(34, 13)
        Me.Label364.TabIndex = 127
        Me.Label364.Text = "Mode"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead61.Location = New System.Drawing.Point(110, 196)
        Me.btnRead61.Name = "btnRead61"
        Me.btnRead61.Size = New System.Drawing.Size(48, 21)
        Me.btnRead61.TabIndex = 126
        Me.btnRead61.Text = "Read"
        Me.btnRead61.UseVisualStyleBackColor = True
        Me.btnWrite61.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite61.Name = "btnWrite61"
        Me.btnWrite61.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite61.TabIndex = 125
        Me.btnWrite61.Text = "Write"
        Me.btnWrite61.UseVisualStyleBackColor = True
        Me.numUpDnVoActive_BUCK5.Hexadecimal = True
        Me.numUpDnVoActive_BUCK5.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnVoActive_BUCK5.Name = "numUpDnVoActive_BUCK5"
        Me.numUpDnVoActive_BUCK5.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK5.TabIndex = 124
        Me.numUpDnVoActive_BUCK5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(142, 150)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(58, 13)
        Me.Label365.TabIndex = 123
        Me.Label365.Text = "Code (hex)"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkAutoWrite_VoActive_BUCK5.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK5.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK5.Name = "chkAutoWrite_VoActive_BUCK5"
        Me.chkAutoWrite_VoActive_BUCK5.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK5.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK5.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK5.UseVisualStyleBackColor = True
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(73, 199)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(14, 13)
        Me.Label366.TabIndex = 27
        Me.Label366.Text = "V"
        Me.txtVoActive_BUCK5.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK5.Name = "txtVoActive_BUCK5"
        Me.txtVoActive_BUCK5.ReadOnly = True
        Me.txtVoActive_BUCK5.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK5.TabIndex = 26
        Me.txtVoActive_BUCK5.Text = "0"
        Me.txtVoActive_BUCK5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(51, 22)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(26, 13)
        Me.Label367.TabIndex = 25
        Me.Label367.Text = "max"
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(51, 172)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(23, 13)
        Me.Label368.TabIndex = 24
        Me.Label368.Text = "min"
        Me.trkBarVoActive_BUCK5.LargeChange = 1
        Me.trkBarVoActive_BUCK5.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK5.Maximum = 7
        Me.trkBarVoActive_BUCK5.Name = "trkBarVoActive_BUCK5"
        Me.trkBarVoActive_BUCK5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK5.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK5.TabIndex = 22
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.btnRead60)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.btnWrite60)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel146)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel147)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel148)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel149)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel150)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel151)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel152)
        Me.gboxENABLE_BUCK_5.Controls.Add(Me.Panel153)
        Me.gboxENABLE_BUCK_5.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_5.Name = "gboxENABLE_BUCK_5"
        Me.gboxENABLE_BUCK_5.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_5.TabIndex = 106
        Me.gboxENABLE_BUCK_5.TabStop = False
        Me.gboxENABLE_BUCK_5.Text = "Enable  (Reg 0x3C)"
        Me.btnRead60.Location = New System.Drawing.Point(49, 225)
        Me.btnRead60.Name = "btnRead60"
        Me.btnRead60.Size = New System.Drawing.Size(48, 21)
        Me.btnRead60.TabIndex = 49
        Me.btnRead60.Text = "Read"
        Me.btnRead60.UseVisualStyleBackColor = True
        Me.btnWrite60.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite60.Name = "btnWrite60"
        Me.btnWrite60.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite60.TabIndex = 48
        Me.btnWrite60.Text = "Write"
        Me.btnWrite60.UseVisualStyleBackColor = True
        Me.Panel146.Controls.Add(Me.TextBox147)
        Me.Panel146.Controls.Add(Me.cboRegENbuckfive_0)
        Me.Panel146.Location = New System.Drawing.Point(9, 184)
        Me.Panel146.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(160, 24)
        Me.Panel146.TabIndex = 47
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Location = New System.Drawing.Point(3, 6)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(85, 13)
        Me.TextBox147.TabIndex = 4
        Me.TextBox147.Text = "EN ACTIVE"
        Me.cboRegENbuckfive_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_0.Name = "cboRegENbuckfive_0"
        Me.cboRegENbuckfive_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_0.TabIndex = 73
        Me.Panel147.Controls.Add(Me.TextBox148)
        Me.Panel147.Controls.Add(Me.cboRegENbuckfive_1)
        Me.Panel147.Location = New System.Drawing.Point(9, 161)
        Me.Panel147.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(160, 24)
        Me.Panel147.TabIndex = 46
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Location = New System.Drawing.Point(3, 6)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(85, 13)
        Me.TextBox148.TabIndex = 4
        Me.TextBox148.Text = "EN SLEEP"
        Me.cboRegENbuckfive_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_1.Name = "cboRegENbuckfive_1"
        Me.cboRegENbuckfive_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_1.TabIndex = 72
        Me.Panel148.Controls.Add(Me.TextBox149)
        Me.Panel148.Controls.Add(Me.cboRegENbuckfive_2)
        Me.Panel148.Location = New System.Drawing.Point(9, 138)
        Me.Panel148.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(160, 24)
        Me.Panel148.TabIndex = 45
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Location = New System.Drawing.Point(3, 6)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(85, 13)
        Me.TextBox149.TabIndex = 4
        Me.TextBox149.Text = "ABS EN"
        Me.cboRegENbuckfive_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_2.Name = "cboRegENbuckfive_2"
        Me.cboRegENbuckfive_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_2.TabIndex = 71
        Me.Panel149.Controls.Add(Me.TextBox150)
        Me.Panel149.Controls.Add(Me.cboRegENbuckfive_3)
        Me.Panel149.Location = New System.Drawing.Point(9, 115)
        Me.Panel149.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(160, 24)
        Me.Panel149.TabIndex = 44
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Location = New System.Drawing.Point(3, 6)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(85, 13)
        Me.TextBox150.TabIndex = 4
        Me.TextBox150.Text = "SS EN"
        Me.cboRegENbuckfive_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_3.Name = "cboRegENbuckfive_3"
        Me.cboRegENbuckfive_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_3.TabIndex = 70
        Me.Panel150.Controls.Add(Me.TextBox151)
        Me.Panel150.Controls.Add(Me.cboRegENbuckfive_4)
        Me.Panel150.Location = New System.Drawing.Point(9, 92)
        Me.Panel150.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(160, 24)
        Me.Panel150.TabIndex = 39
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Location = New System.Drawing.Point(3, 6)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(85, 13)
        Me.TextBox151.TabIndex = 4
        Me.TextBox151.Text = "Phase Sync EN"
        Me.cboRegENbuckfive_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_4.Name = "cboRegENbuckfive_4"
        Me.cboRegENbuckfive_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_4.TabIndex = 69
        Me.Panel151.Controls.Add(Me.TextBox152)
        Me.Panel151.Controls.Add(Me.cboRegENbuckfive_5)
        Me.Panel151.Location = New System.Drawing.Point(9, 69)
        Me.Panel151.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(160, 24)
        Me.Panel151.TabIndex = 38
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Location = New System.Drawing.Point(3, 6)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(85, 13)
        Me.TextBox152.TabIndex = 4
        Me.TextBox152.Text = "Reserved"
        Me.cboRegENbuckfive_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_5.Name = "cboRegENbuckfive_5"
        Me.cboRegENbuckfive_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_5.TabIndex = 68
        Me.Panel152.Controls.Add(Me.TextBox153)
        Me.Panel152.Controls.Add(Me.cboRegENbuckfive_6)
        Me.Panel152.Location = New System.Drawing.Point(9, 46)
        Me.Panel152.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(160, 24)
        Me.Panel152.TabIndex = 37
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Location = New System.Drawing.Point(3, 6)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(85, 13)
        Me.TextBox153.TabIndex = 4
        Me.TextBox153.Text = "Reserved"
        Me.cboRegENbuckfive_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckfive_6.Name = "cboRegENbuckfive_6"
        Me.cboRegENbuckfive_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckfive_6.TabIndex = 67
        Me.Panel153.Controls.Add(Me.TextBox154)
        Me.Panel153.Controls.Add(Me.cboRegENbuckfive_7)
        Me.Panel153.Location = New System.Drawing.Point(9, 23)
        Me.Panel153.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(160, 24)
        Me.Panel153.TabIndex = 36
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Location = New System.Drawing.Point(3, 6)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox154.Name = "TextBox154"
	End Sub
#End Region 
End Class
