Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.cboVoModeSleep_BUCK2.TabIndex = 128
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(192, 49)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(34, 13)
        Me.Label302.TabIndex = 127
        Me.Label302.Text = "Mode"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead41
        '
        Me.btnRead41.Location = New System.Drawing.Point(110, 196)
        Me.btnRead41.Name = "btnRead41"
        Me.btnRead41.Size = New System.Drawing.Size(48, 21)
        Me.btnRead41.TabIndex = 126
        Me.btnRead41.Text = "Read"
        Me.btnRead41.UseVisualStyleBackColor = True
        '
        'btnWrite41
        '
        Me.btnWrite41.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite41.Name = "btnWrite41"
        Me.btnWrite41.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite41.TabIndex = 125
        Me.btnWrite41.Text = "Write"
        Me.btnWrite41.UseVisualStyleBackColor = True
        '
        'numUpDnVoSleep_BUCK2
        '
        Me.numUpDnVoSleep_BUCK2.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK2.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK2.Name = "numUpDnVoSleep_BUCK2"
        Me.numUpDnVoSleep_BUCK2.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK2.TabIndex = 124
        Me.numUpDnVoSleep_BUCK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(142, 149)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(58, 13)
        Me.Label303.TabIndex = 123
        Me.Label303.Text = "Code (hex)"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoSleep_BUCK2
        '
        Me.chkAutoWrite_VoSleep_BUCK2.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK2.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK2.Name = "chkAutoWrite_VoSleep_BUCK2"
        Me.chkAutoWrite_VoSleep_BUCK2.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK2.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK2.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK2.UseVisualStyleBackColor = True
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(73, 199)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(14, 13)
        Me.Label304.TabIndex = 27
        Me.Label304.Text = "V"
        '
        'txtVoSleep_BUCK2
        '
        Me.txtVoSleep_BUCK2.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK2.Name = "txtVoSleep_BUCK2"
        Me.txtVoSleep_BUCK2.ReadOnly = True
        Me.txtVoSleep_BUCK2.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK2.TabIndex = 26
        Me.txtVoSleep_BUCK2.Text = "0"
        Me.txtVoSleep_BUCK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(51, 22)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(26, 13)
        Me.Label305.TabIndex = 25
        Me.Label305.Text = "max"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(51, 172)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(23, 13)
        Me.Label306.TabIndex = 24
        Me.Label306.Text = "min"
        '
        'trkBarVoSleep_BUCK2
        '
        Me.trkBarVoSleep_BUCK2.LargeChange = 1
        Me.trkBarVoSleep_BUCK2.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK2.Maximum = 15
        Me.trkBarVoSleep_BUCK2.Name = "trkBarVoSleep_BUCK2"
        Me.trkBarVoSleep_BUCK2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK2.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK2.TabIndex = 22
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.cboVoModeActive_BUCK2)
        Me.GroupBox103.Controls.Add(Me.Label307)
        Me.GroupBox103.Controls.Add(Me.btnRead40)
        Me.GroupBox103.Controls.Add(Me.btnWrite40)
        Me.GroupBox103.Controls.Add(Me.numUpDnVoActive_BUCK2)
        Me.GroupBox103.Controls.Add(Me.Label308)
        Me.GroupBox103.Controls.Add(Me.chkAutoWrite_VoActive_BUCK2)
        Me.GroupBox103.Controls.Add(Me.Label309)
        Me.GroupBox103.Controls.Add(Me.txtVoActive_BUCK2)
        Me.GroupBox103.Controls.Add(Me.Label310)
        Me.GroupBox103.Controls.Add(Me.Label311)
        Me.GroupBox103.Controls.Add(Me.trkBarVoActive_BUCK2)
        Me.GroupBox103.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox103.TabIndex = 45
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "Active (Reg 0x28)"
        '
        'cboVoModeActive_BUCK2
        '
        Me.cboVoModeActive_BUCK2.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK2.Name = "cboVoModeActive_BUCK2"
        Me.cboVoModeActive_BUCK2.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK2.TabIndex = 128
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(192, 49)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(34, 13)
        Me.Label307.TabIndex = 127
        Me.Label307.Text = "Mode"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead40
        '
        Me.btnRead40.Location = New System.Drawing.Point(110, 196)
        Me.btnRead40.Name = "btnRead40"
        Me.btnRead40.Size = New System.Drawing.Size(48, 21)
        Me.btnRead40.TabIndex = 126
        Me.btnRead40.Text = "Read"
        Me.btnRead40.UseVisualStyleBackColor = True
        '
        'btnWrite40
        '
        Me.btnWrite40.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite40.Name = "btnWrite40"
        Me.btnWrite40.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite40.TabIndex = 125
        Me.btnWrite40.Text = "Write"
        Me.btnWrite40.UseVisualStyleBackColor = True
        '
        'numUpDnVoActive_BUCK2
        '
        Me.numUpDnVoActive_BUCK2.Hexadecimal = True
        Me.numUpDnVoActive_BUCK2.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoActive_BUCK2.Name = "numUpDnVoActive_BUCK2"
        Me.numUpDnVoActive_BUCK2.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK2.TabIndex = 124
        Me.numUpDnVoActive_BUCK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(142, 150)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(58, 13)
        Me.Label308.TabIndex = 123
        Me.Label308.Text = "Code (hex)"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoActive_BUCK2
        '
        Me.chkAutoWrite_VoActive_BUCK2.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK2.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK2.Name = "chkAutoWrite_VoActive_BUCK2"
        Me.chkAutoWrite_VoActive_BUCK2.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK2.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK2.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK2.UseVisualStyleBackColor = True
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(73, 199)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(14, 13)
        Me.Label309.TabIndex = 27
        Me.Label309.Text = "V"
        '
        'txtVoActive_BUCK2
        '
        Me.txtVoActive_BUCK2.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK2.Name = "txtVoActive_BUCK2"
        Me.txtVoActive_BUCK2.ReadOnly = True
        Me.txtVoActive_BUCK2.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK2.TabIndex = 26
        Me.txtVoActive_BUCK2.Text = "0"
        Me.txtVoActive_BUCK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(51, 22)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(26, 13)
        Me.Label310.TabIndex = 25
        Me.Label310.Text = "max"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(51, 172)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(23, 13)
        Me.Label311.TabIndex = 24
        Me.Label311.Text = "min"
        '
        'trkBarVoActive_BUCK2
        '
        Me.trkBarVoActive_BUCK2.LargeChange = 1
        Me.trkBarVoActive_BUCK2.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK2.Maximum = 15
        Me.trkBarVoActive_BUCK2.Name = "trkBarVoActive_BUCK2"
        Me.trkBarVoActive_BUCK2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK2.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK2.TabIndex = 22
        '
        'gboxENABLE_BUCK_2
        '
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.btnRead39)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.btnWrite39)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel122)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel123)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel124)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel125)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel126)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel127)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel128)
        Me.gboxENABLE_BUCK_2.Controls.Add(Me.Panel129)
        Me.gboxENABLE_BUCK_2.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_2.Name = "gboxENABLE_BUCK_2"
        Me.gboxENABLE_BUCK_2.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_2.TabIndex = 94
        Me.gboxENABLE_BUCK_2.TabStop = False
        Me.gboxENABLE_BUCK_2.Text = "Enable  (Reg 0x27)"
        '
        'btnRead39
        '
        Me.btnRead39.Location = New System.Drawing.Point(49, 225)
        Me.btnRead39.Name = "btnRead39"
        Me.btnRead39.Size = New System.Drawing.Size(48, 21)
        Me.btnRead39.TabIndex = 49
        Me.btnRead39.Text = "Read"
        Me.btnRead39.UseVisualStyleBackColor = True
        '
        'btnWrite39
        '
        Me.btnWrite39.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite39.Name = "btnWrite39"
        Me.btnWrite39.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite39.TabIndex = 48
        Me.btnWrite39.Text = "Write"
        Me.btnWrite39.UseVisualStyleBackColor = True
        '
        'Panel122
        '
        Me.Panel122.Controls.Add(Me.TextBox123)
        Me.Panel122.Controls.Add(Me.cboRegENbucktwo_0)
        Me.Panel122.Location = New System.Drawing.Point(9, 184)
        Me.Panel122.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(160, 24)
        Me.Panel122.TabIndex = 47
        '
        'TextBox123
        '
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Location = New System.Drawing.Point(3, 6)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(85, 13)
        Me.TextBox123.TabIndex = 4
        Me.TextBox123.Text = "EN ACTIVE"
        '
        'cboRegENbucktwo_0
        '
        Me.cboRegENbucktwo_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_0.Name = "cboRegENbucktwo_0"
        Me.cboRegENbucktwo_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_0.TabIndex = 73
        '
        'Panel123
        '
        Me.Panel123.Controls.Add(Me.TextBox124)
        Me.Panel123.Controls.Add(Me.cboRegENbucktwo_1)
        Me.Panel123.Location = New System.Drawing.Point(9, 161)
        Me.Panel123.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(160, 24)
        Me.Panel123.TabIndex = 46
        '
        'TextBox124
        '
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Location = New System.Drawing.Point(3, 6)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(85, 13)
        Me.TextBox124.TabIndex = 4
        Me.TextBox124.Text = "EN SLEEP"
        '
        'cboRegENbucktwo_1
        '
        Me.cboRegENbucktwo_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_1.Name = "cboRegENbucktwo_1"
        Me.cboRegENbucktwo_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_1.TabIndex = 72
        '
        'Panel124
        '
        Me.Panel124.Controls.Add(Me.TextBox125)
        Me.Panel124.Controls.Add(Me.cboRegENbucktwo_2)
        Me.Panel124.Location = New System.Drawing.Point(9, 138)
        Me.Panel124.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(160, 24)
        Me.Panel124.TabIndex = 45
        '
        'TextBox125
        '
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Location = New System.Drawing.Point(3, 6)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(85, 13)
        Me.TextBox125.TabIndex = 4
        Me.TextBox125.Text = "ABS EN"
        '
        'cboRegENbucktwo_2
        '
        Me.cboRegENbucktwo_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_2.Name = "cboRegENbucktwo_2"
        Me.cboRegENbucktwo_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_2.TabIndex = 71
        '
        'Panel125
        '
        Me.Panel125.Controls.Add(Me.TextBox126)
        Me.Panel125.Controls.Add(Me.cboRegENbucktwo_3)
        Me.Panel125.Location = New System.Drawing.Point(9, 115)
        Me.Panel125.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(160, 24)
        Me.Panel125.TabIndex = 44
        '
        'TextBox126
        '
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Location = New System.Drawing.Point(3, 6)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(85, 13)
        Me.TextBox126.TabIndex = 4
        Me.TextBox126.Text = "SS EN"
        '
        'cboRegENbucktwo_3
        '
        Me.cboRegENbucktwo_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_3.Name = "cboRegENbucktwo_3"
        Me.cboRegENbucktwo_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_3.TabIndex = 70
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.TextBox127)
        Me.Panel126.Controls.Add(Me.cboRegENbucktwo_4)
        Me.Panel126.Location = New System.Drawing.Point(9, 92)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(160, 24)
        Me.Panel126.TabIndex = 39
        '
        'TextBox127
        '
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Location = New System.Drawing.Point(3, 6)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(85, 13)
        Me.TextBox127.TabIndex = 4
        Me.TextBox127.Text = "Phase Sync EN"
        '
        'cboRegENbucktwo_4
        '
        Me.cboRegENbucktwo_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_4.Name = "cboRegENbucktwo_4"
        Me.cboRegENbucktwo_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_4.TabIndex = 69
        '
        'Panel127
        '
        Me.Panel127.Controls.Add(Me.TextBox128)
        Me.Panel127.Controls.Add(Me.cboRegENbucktwo_5)
        Me.Panel127.Location = New System.Drawing.Point(9, 69)
        Me.Panel127.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(160, 24)
        Me.Panel127.TabIndex = 38
        '
        'TextBox128
        '
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Location = New System.Drawing.Point(3, 6)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(85, 13)
        Me.TextBox128.TabIndex = 4
        Me.TextBox128.Text = "Reserved"
        '
        'cboRegENbucktwo_5
        '
        Me.cboRegENbucktwo_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_5.Name = "cboRegENbucktwo_5"
        Me.cboRegENbucktwo_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_5.TabIndex = 68
        '
        'Panel128
        '
        Me.Panel128.Controls.Add(Me.TextBox129)
        Me.Panel128.Controls.Add(Me.cboRegENbucktwo_6)
        Me.Panel128.Location = New System.Drawing.Point(9, 46)
        Me.Panel128.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(160, 24)
        Me.Panel128.TabIndex = 37
        '
        'TextBox129
        '
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Location = New System.Drawing.Point(3, 6)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(85, 13)
        Me.TextBox129.TabIndex = 4
        Me.TextBox129.Text = "Reserved"
        '
        'cboRegENbucktwo_6
        '
        Me.cboRegENbucktwo_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_6.Name = "cboRegENbucktwo_6"
        Me.cboRegENbucktwo_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_6.TabIndex = 67
        '
        'Panel129
        '
        Me.Panel129.Controls.Add(Me.TextBox130)
        Me.Panel129.Controls.Add(Me.cboRegENbucktwo_7)
        Me.Panel129.Location = New System.Drawing.Point(9, 23)
        Me.Panel129.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(160, 24)
        Me.Panel129.TabIndex = 36
        '
        'TextBox130
        '
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Location = New System.Drawing.Point(3, 6)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(85, 13)
        Me.TextBox130.TabIndex = 4
        Me.TextBox130.Text = "Reserved"
        '
        'cboRegENbucktwo_7
        '
        Me.cboRegENbucktwo_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbucktwo_7.Name = "cboRegENbucktwo_7"
        Me.cboRegENbucktwo_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbucktwo_7.TabIndex = 74
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox101)
        Me.TabPage3.Controls.Add(Me.GroupBox104)
        Me.TabPage3.Controls.Add(Me.GroupBox105)
        Me.TabPage3.Controls.Add(Me.GroupBox106)
        Me.TabPage3.Controls.Add(Me.gboxVo_BUCK3)
        Me.TabPage3.Controls.Add(Me.gboxENABLE_BUCK_3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage3.TabIndex = 29
        Me.TabPage3.Text = "Buck 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.cboDchg_BUCK3)
        Me.GroupBox101.Controls.Add(Me.Label312)
        Me.GroupBox101.Controls.Add(Me.cboSWfreq_BUCK3)
        Me.GroupBox101.Controls.Add(Me.Label313)
        Me.GroupBox101.Controls.Add(Me.cboPhaseSyncEN_BUCK3)
        Me.GroupBox101.Controls.Add(Me.Label314)
        Me.GroupBox101.Controls.Add(Me.btnRead52)
        Me.GroupBox101.Controls.Add(Me.btnWrite52)
        Me.GroupBox101.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox101.TabIndex = 105
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "Config (Reg 0x34)"
        '
        'cboDchg_BUCK3
        '
        Me.cboDchg_BUCK3.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK3.Name = "cboDchg_BUCK3"
        Me.cboDchg_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK3.TabIndex = 68
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(6, 134)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(55, 13)
        Me.Label312.TabIndex = 67
        Me.Label312.Text = "Discharge"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSWfreq_BUCK3
        '
        Me.cboSWfreq_BUCK3.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK3.Name = "cboSWfreq_BUCK3"
        Me.cboSWfreq_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK3.TabIndex = 66
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(6, 101)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(49, 13)
        Me.Label313.TabIndex = 65
        Me.Label313.Text = "SW Freq"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPhaseSyncEN_BUCK3
        '
        Me.cboPhaseSyncEN_BUCK3.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK3.Name = "cboPhaseSyncEN_BUCK3"
        Me.cboPhaseSyncEN_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK3.TabIndex = 64
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(6, 63)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(64, 26)
        Me.Label314.TabIndex = 40
        Me.Label314.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead52
        '
        Me.btnRead52.Location = New System.Drawing.Point(9, 171)
        Me.btnRead52.Name = "btnRead52"
        Me.btnRead52.Size = New System.Drawing.Size(44, 21)
        Me.btnRead52.TabIndex = 38
        Me.btnRead52.Text = "Read"
        Me.btnRead52.UseVisualStyleBackColor = True
        '
        'btnWrite52
        '
        Me.btnWrite52.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite52.Name = "btnWrite52"
        Me.btnWrite52.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite52.TabIndex = 37
        Me.btnWrite52.Text = "Write"
        Me.btnWrite52.UseVisualStyleBackColor = True
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.cboDVS_SRdn_BUCK3)
        Me.GroupBox104.Controls.Add(Me.Label315)
        Me.GroupBox104.Controls.Add(Me.cboDVS_SRup_BUCK3)
        Me.GroupBox104.Controls.Add(Me.Label316)
        Me.GroupBox104.Controls.Add(Me.cboSD_SR_BUCK3)
        Me.GroupBox104.Controls.Add(Me.Label317)
        Me.GroupBox104.Controls.Add(Me.btnRead51)
        Me.GroupBox104.Controls.Add(Me.btnWrite51)
        Me.GroupBox104.Controls.Add(Me.cboSS_SR_BUCK3)
        Me.GroupBox104.Controls.Add(Me.Label318)
        Me.GroupBox104.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox104.TabIndex = 104
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "Slew Rate (Reg 0x33)"
        '
        'cboDVS_SRdn_BUCK3
        '
        Me.cboDVS_SRdn_BUCK3.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK3.Name = "cboDVS_SRdn_BUCK3"
        Me.cboDVS_SRdn_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK3.TabIndex = 68
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(6, 134)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(59, 13)
        Me.Label315.TabIndex = 67
        Me.Label315.Text = "DVS SRdn"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_BUCK3
        '
        Me.cboDVS_SRup_BUCK3.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK3.Name = "cboDVS_SRup_BUCK3"
        Me.cboDVS_SRup_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK3.TabIndex = 66
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(6, 101)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(59, 13)
        Me.Label316.TabIndex = 65
        Me.Label316.Text = "DVS SRup"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_BUCK3
        '
        Me.cboSD_SR_BUCK3.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK3.Name = "cboSD_SR_BUCK3"
        Me.cboSD_SR_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK3.TabIndex = 64
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(6, 63)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(60, 26)
        Me.Label317.TabIndex = 40
        Me.Label317.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead51
        '
        Me.btnRead51.Location = New System.Drawing.Point(9, 171)
        Me.btnRead51.Name = "btnRead51"
        Me.btnRead51.Size = New System.Drawing.Size(44, 21)
        Me.btnRead51.TabIndex = 38
        Me.btnRead51.Text = "Read"
        Me.btnRead51.UseVisualStyleBackColor = True
        '
        'btnWrite51
        '
        Me.btnWrite51.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite51.Name = "btnWrite51"
        Me.btnWrite51.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite51.TabIndex = 37
        Me.btnWrite51.Text = "Write"
        Me.btnWrite51.UseVisualStyleBackColor = True
        '
        'cboSS_SR_BUCK3
        '
        Me.cboSS_SR_BUCK3.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK3.Name = "cboSS_SR_BUCK3"
        Me.cboSS_SR_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK3.TabIndex = 63
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(6, 29)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(51, 26)
        Me.Label318.TabIndex = 10
        Me.Label318.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox105
        '
        Me.GroupBox105.Controls.Add(Me.Label319)
        Me.GroupBox105.Controls.Add(Me.cboDelay_PwrOff_BUCK3)
        Me.GroupBox105.Controls.Add(Me.btnRead50)
        Me.GroupBox105.Controls.Add(Me.btnWrite50)
        Me.GroupBox105.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox105.Name = "GroupBox105"
        Me.GroupBox105.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox105.TabIndex = 103
        Me.GroupBox105.TabStop = False
        Me.GroupBox105.Text = "Power-Off  (Reg 0x32)"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(6, 19)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(54, 26)
        Me.Label319.TabIndex = 40
        Me.Label319.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_BUCK3
        '
        Me.cboDelay_PwrOff_BUCK3.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK3.Name = "cboDelay_PwrOff_BUCK3"
        Me.cboDelay_PwrOff_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK3.TabIndex = 62
        '
        'btnRead50
        '
        Me.btnRead50.Location = New System.Drawing.Point(10, 55)
        Me.btnRead50.Name = "btnRead50"
        Me.btnRead50.Size = New System.Drawing.Size(44, 21)
        Me.btnRead50.TabIndex = 38
        Me.btnRead50.Text = "Read"
        Me.btnRead50.UseVisualStyleBackColor = True
        '
        'btnWrite50
        '
        Me.btnWrite50.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite50.Name = "btnWrite50"
        Me.btnWrite50.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite50.TabIndex = 37
        Me.btnWrite50.Text = "Write"
        Me.btnWrite50.UseVisualStyleBackColor = True
        '
        'GroupBox106
        '
        Me.GroupBox106.Controls.Add(Me.Label320)
        Me.GroupBox106.Controls.Add(Me.cboDelay_PwrOn_BUCK3)
        Me.GroupBox106.Controls.Add(Me.btnRead49)
        Me.GroupBox106.Controls.Add(Me.btnWrite49)
        Me.GroupBox106.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox106.Name = "GroupBox106"
        Me.GroupBox106.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox106.TabIndex = 102
        Me.GroupBox106.TabStop = False
        Me.GroupBox106.Text = "Power-On  (Reg 0x31)"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(6, 19)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(54, 26)
        Me.Label320.TabIndex = 40
        Me.Label320.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_BUCK3
        '
        Me.cboDelay_PwrOn_BUCK3.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK3.Name = "cboDelay_PwrOn_BUCK3"
        Me.cboDelay_PwrOn_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK3.TabIndex = 62
        '
        'btnRead49
        '
        Me.btnRead49.Location = New System.Drawing.Point(10, 55)
        Me.btnRead49.Name = "btnRead49"
        Me.btnRead49.Size = New System.Drawing.Size(44, 21)
        Me.btnRead49.TabIndex = 38
        Me.btnRead49.Text = "Read"
        Me.btnRead49.UseVisualStyleBackColor = True
        '
        'btnWrite49
        '
        Me.btnWrite49.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite49.Name = "btnWrite49"
        Me.btnWrite49.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite49.TabIndex = 37
        Me.btnWrite49.Text = "Write"
        Me.btnWrite49.UseVisualStyleBackColor = True
        '
        'gboxVo_BUCK3
        '
        Me.gboxVo_BUCK3.Controls.Add(Me.GroupBox108)
        Me.gboxVo_BUCK3.Controls.Add(Me.GroupBox109)
        Me.gboxVo_BUCK3.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK3.Name = "gboxVo_BUCK3"
        Me.gboxVo_BUCK3.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK3.TabIndex = 101
        Me.gboxVo_BUCK3.TabStop = False
        Me.gboxVo_BUCK3.Text = "Buck Output"
        '
        'GroupBox108
        '
        Me.GroupBox108.Controls.Add(Me.cboVoModeSleep_BUCK3)
        Me.GroupBox108.Controls.Add(Me.Label321)
        Me.GroupBox108.Controls.Add(Me.btnRead48)
        Me.GroupBox108.Controls.Add(Me.btnWrite48)
        Me.GroupBox108.Controls.Add(Me.numUpDnVoSleep_BUCK3)
        Me.GroupBox108.Controls.Add(Me.Label322)
        Me.GroupBox108.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK3)
        Me.GroupBox108.Controls.Add(Me.Label323)
        Me.GroupBox108.Controls.Add(Me.txtVoSleep_BUCK3)
        Me.GroupBox108.Controls.Add(Me.Label324)
        Me.GroupBox108.Controls.Add(Me.Label325)
        Me.GroupBox108.Controls.Add(Me.trkBarVoSleep_BUCK3)
        Me.GroupBox108.Location = New System.Drawing.Point(263, 21)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox108.TabIndex = 46
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "Sleep (Reg 0x30)"
        '
        'cboVoModeSleep_BUCK3
        '
        Me.cboVoModeSleep_BUCK3.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK3.Name = "cboVoModeSleep_BUCK3"
        Me.cboVoModeSleep_BUCK3.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeSleep_BUCK3.TabIndex = 128
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(192, 49)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(34, 13)
        Me.Label321.TabIndex = 127
        Me.Label321.Text = "Mode"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead48
        '
        Me.btnRead48.Location = New System.Drawing.Point(110, 196)
        Me.btnRead48.Name = "btnRead48"
        Me.btnRead48.Size = New System.Drawing.Size(48, 21)
        Me.btnRead48.TabIndex = 126
        Me.btnRead48.Text = "Read"
        Me.btnRead48.UseVisualStyleBackColor = True
        '
        'btnWrite48
        '
        Me.btnWrite48.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite48.Name = "btnWrite48"
        Me.btnWrite48.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite48.TabIndex = 125
        Me.btnWrite48.Text = "Write"
        Me.btnWrite48.UseVisualStyleBackColor = True
        '
        'numUpDnVoSleep_BUCK3
        '
        Me.numUpDnVoSleep_BUCK3.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK3.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK3.Name = "numUpDnVoSleep_BUCK3"
        Me.numUpDnVoSleep_BUCK3.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK3.TabIndex = 124
        Me.numUpDnVoSleep_BUCK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(142, 149)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(58, 13)
        Me.Label322.TabIndex = 123
        Me.Label322.Text = "Code (hex)"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoSleep_BUCK3
        '
        Me.chkAutoWrite_VoSleep_BUCK3.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK3.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK3.Name = "chkAutoWrite_VoSleep_BUCK3"
        Me.chkAutoWrite_VoSleep_BUCK3.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK3.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK3.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK3.UseVisualStyleBackColor = True
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(73, 199)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(14, 13)
        Me.Label323.TabIndex = 27
        Me.Label323.Text = "V"
        '
        'txtVoSleep_BUCK3
        '
        Me.txtVoSleep_BUCK3.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK3.Name = "txtVoSleep_BUCK3"
        Me.txtVoSleep_BUCK3.ReadOnly = True
        Me.txtVoSleep_BUCK3.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK3.TabIndex = 26
        Me.txtVoSleep_BUCK3.Text = "0"
        Me.txtVoSleep_BUCK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(51, 22)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(26, 13)
        Me.Label324.TabIndex = 25
        Me.Label324.Text = "max"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(51, 172)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(23, 13)
        Me.Label325.TabIndex = 24
        Me.Label325.Text = "min"
        '
        'trkBarVoSleep_BUCK3
        '
        Me.trkBarVoSleep_BUCK3.LargeChange = 1
        Me.trkBarVoSleep_BUCK3.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK3.Maximum = 15
        Me.trkBarVoSleep_BUCK3.Name = "trkBarVoSleep_BUCK3"
        Me.trkBarVoSleep_BUCK3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK3.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK3.TabIndex = 22
        '
        'GroupBox109
        '
        Me.GroupBox109.Controls.Add(Me.cboVoModeActive_BUCK3)
        Me.GroupBox109.Controls.Add(Me.Label326)
        Me.GroupBox109.Controls.Add(Me.btnRead47)
        Me.GroupBox109.Controls.Add(Me.btnWrite47)
        Me.GroupBox109.Controls.Add(Me.numUpDnVoActive_BUCK3)
        Me.GroupBox109.Controls.Add(Me.Label327)
        Me.GroupBox109.Controls.Add(Me.chkAutoWrite_VoActive_BUCK3)
        Me.GroupBox109.Controls.Add(Me.Label328)
        Me.GroupBox109.Controls.Add(Me.txtVoActive_BUCK3)
        Me.GroupBox109.Controls.Add(Me.Label329)
        Me.GroupBox109.Controls.Add(Me.Label330)
        Me.GroupBox109.Controls.Add(Me.trkBarVoActive_BUCK3)
        Me.GroupBox109.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox109.TabIndex = 45
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "Active (Reg 0x2F)"
        '
        'cboVoModeActive_BUCK3
        '
        Me.cboVoModeActive_BUCK3.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK3.Name = "cboVoModeActive_BUCK3"
        Me.cboVoModeActive_BUCK3.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK3.TabIndex = 128
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(192, 49)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(34, 13)
        Me.Label326.TabIndex = 127
        Me.Label326.Text = "Mode"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead47
        '
        Me.btnRead47.Location = New System.Drawing.Point(110, 196)
        Me.btnRead47.Name = "btnRead47"
        Me.btnRead47.Size = New System.Drawing.Size(48, 21)
        Me.btnRead47.TabIndex = 126
        Me.btnRead47.Text = "Read"
        Me.btnRead47.UseVisualStyleBackColor = True
        '
        'btnWrite47
        '
        Me.btnWrite47.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite47.Name = "btnWrite47"
        Me.btnWrite47.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite47.TabIndex = 125
        Me.btnWrite47.Text = "Write"
        Me.btnWrite47.UseVisualStyleBackColor = True
        '
        'numUpDnVoActive_BUCK3
        '
        Me.numUpDnVoActive_BUCK3.Hexadecimal = True
        Me.numUpDnVoActive_BUCK3.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoActive_BUCK3.Name = "numUpDnVoActive_BUCK3"
        Me.numUpDnVoActive_BUCK3.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK3.TabIndex = 124
        Me.numUpDnVoActive_BUCK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(142, 150)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(58, 13)
        Me.Label327.TabIndex = 123
        Me.Label327.Text = "Code (hex)"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoActive_BUCK3
        '
        Me.chkAutoWrite_VoActive_BUCK3.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK3.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK3.Name = "chkAutoWrite_VoActive_BUCK3"
        Me.chkAutoWrite_VoActive_BUCK3.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK3.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK3.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK3.UseVisualStyleBackColor = True
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(73, 199)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(14, 13)
        Me.Label328.TabIndex = 27
        Me.Label328.Text = "V"
        '
        'txtVoActive_BUCK3
        '
        Me.txtVoActive_BUCK3.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK3.Name = "txtVoActive_BUCK3"
        Me.txtVoActive_BUCK3.ReadOnly = True
        Me.txtVoActive_BUCK3.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK3.TabIndex = 26
        Me.txtVoActive_BUCK3.Text = "0"
        Me.txtVoActive_BUCK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(51, 22)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(26, 13)
        Me.Label329.TabIndex = 25
        Me.Label329.Text = "max"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(51, 172)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(23, 13)
        Me.Label330.TabIndex = 24
        Me.Label330.Text = "min"
        '
        'trkBarVoActive_BUCK3
        '
        Me.trkBarVoActive_BUCK3.LargeChange = 1
        Me.trkBarVoActive_BUCK3.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK3.Maximum = 15
        Me.trkBarVoActive_BUCK3.Name = "trkBarVoActive_BUCK3"
        Me.trkBarVoActive_BUCK3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK3.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK3.TabIndex = 22
        '
        'gboxENABLE_BUCK_3
        '
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.btnRead46)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.btnWrite46)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel130)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel131)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel132)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel133)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel134)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel135)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel136)
        Me.gboxENABLE_BUCK_3.Controls.Add(Me.Panel137)
        Me.gboxENABLE_BUCK_3.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_3.Name = "gboxENABLE_BUCK_3"
        Me.gboxENABLE_BUCK_3.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_3.TabIndex = 100
        Me.gboxENABLE_BUCK_3.TabStop = False
        Me.gboxENABLE_BUCK_3.Text = "Enable  (Reg 0x2E)"
        '
        'btnRead46
        '
        Me.btnRead46.Location = New System.Drawing.Point(49, 225)
        Me.btnRead46.Name = "btnRead46"
        Me.btnRead46.Size = New System.Drawing.Size(48, 21)
        Me.btnRead46.TabIndex = 49
        Me.btnRead46.Text = "Read"
        Me.btnRead46.UseVisualStyleBackColor = True
        '
        'btnWrite46
        '
        Me.btnWrite46.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite46.Name = "btnWrite46"
        Me.btnWrite46.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite46.TabIndex = 48
        Me.btnWrite46.Text = "Write"
        Me.btnWrite46.UseVisualStyleBackColor = True
        '
        'Panel130
        '
        Me.Panel130.Controls.Add(Me.TextBox131)
        Me.Panel130.Controls.Add(Me.cboRegENbuckthree_0)
        Me.Panel130.Location = New System.Drawing.Point(9, 184)
        Me.Panel130.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(160, 24)
        Me.Panel130.TabIndex = 47
        '
        'TextBox131
        '
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Location = New System.Drawing.Point(3, 6)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(85, 13)
        Me.TextBox131.TabIndex = 4
        Me.TextBox131.Text = "EN ACTIVE"
        '
        'cboRegENbuckthree_0
        '
        Me.cboRegENbuckthree_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_0.Name = "cboRegENbuckthree_0"
        Me.cboRegENbuckthree_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_0.TabIndex = 73
        '
        'Panel131
        '
        Me.Panel131.Controls.Add(Me.TextBox132)
        Me.Panel131.Controls.Add(Me.cboRegENbuckthree_1)
        Me.Panel131.Location = New System.Drawing.Point(9, 161)
        Me.Panel131.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(160, 24)
        Me.Panel131.TabIndex = 46
        '
        'TextBox132
        '
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Location = New System.Drawing.Point(3, 6)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(85, 13)
        Me.TextBox132.TabIndex = 4
        Me.TextBox132.Text = "EN SLEEP"
        '
        'cboRegENbuckthree_1
        '
        Me.cboRegENbuckthree_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_1.Name = "cboRegENbuckthree_1"
        Me.cboRegENbuckthree_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_1.TabIndex = 72
        '
        'Panel132
        '
        Me.Panel132.Controls.Add(Me.TextBox133)
        Me.Panel132.Controls.Add(Me.cboRegENbuckthree_2)
        Me.Panel132.Location = New System.Drawing.Point(9, 138)
        Me.Panel132.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(160, 24)
        Me.Panel132.TabIndex = 45
        '
        'TextBox133
        '
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Location = New System.Drawing.Point(3, 6)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(85, 13)
        Me.TextBox133.TabIndex = 4
        Me.TextBox133.Text = "ABS EN"
        '
        'cboRegENbuckthree_2
        '
        Me.cboRegENbuckthree_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_2.Name = "cboRegENbuckthree_2"
        Me.cboRegENbuckthree_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_2.TabIndex = 71
        '
        'Panel133
        '
        Me.Panel133.Controls.Add(Me.TextBox134)
        Me.Panel133.Controls.Add(Me.cboRegENbuckthree_3)
        Me.Panel133.Location = New System.Drawing.Point(9, 115)
        Me.Panel133.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(160, 24)
        Me.Panel133.TabIndex = 44
        '
        'TextBox134
        '
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Location = New System.Drawing.Point(3, 6)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(85, 13)
        Me.TextBox134.TabIndex = 4
        Me.TextBox134.Text = "SS EN"
        '
        'cboRegENbuckthree_3
        '
        Me.cboRegENbuckthree_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_3.Name = "cboRegENbuckthree_3"
        Me.cboRegENbuckthree_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_3.TabIndex = 70
        '
        'Panel134
        '
        Me.Panel134.Controls.Add(Me.TextBox135)
        Me.Panel134.Controls.Add(Me.cboRegENbuckthree_4)
        Me.Panel134.Location = New System.Drawing.Point(9, 92)
        Me.Panel134.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(160, 24)
        Me.Panel134.TabIndex = 39
        '
        'TextBox135
        '
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Location = New System.Drawing.Point(3, 6)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(85, 13)
        Me.TextBox135.TabIndex = 4
        Me.TextBox135.Text = "Phase Sync EN"
        '
        'cboRegENbuckthree_4
        '
        Me.cboRegENbuckthree_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_4.Name = "cboRegENbuckthree_4"
        Me.cboRegENbuckthree_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_4.TabIndex = 69
        '
        'Panel135
        '
        Me.Panel135.Controls.Add(Me.TextBox136)
        Me.Panel135.Controls.Add(Me.cboRegENbuckthree_5)
        Me.Panel135.Location = New System.Drawing.Point(9, 69)
        Me.Panel135.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(160, 24)
        Me.Panel135.TabIndex = 38
        '
        'TextBox136
        '
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Location = New System.Drawing.Point(3, 6)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(85, 13)
        Me.TextBox136.TabIndex = 4
        Me.TextBox136.Text = "Reserved"
        '
        'cboRegENbuckthree_5
        '
        Me.cboRegENbuckthree_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_5.Name = "cboRegENbuckthree_5"
        Me.cboRegENbuckthree_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_5.TabIndex = 68
        '
        'Panel136
        '
        Me.Panel136.Controls.Add(Me.TextBox137)
        Me.Panel136.Controls.Add(Me.cboRegENbuckthree_6)
        Me.Panel136.Location = New System.Drawing.Point(9, 46)
        Me.Panel136.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(160, 24)
        Me.Panel136.TabIndex = 37
        '
        'TextBox137
        '
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Location = New System.Drawing.Point(3, 6)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(85, 13)
        Me.TextBox137.TabIndex = 4
        Me.TextBox137.Text = "Reserved"
        '
        'cboRegENbuckthree_6
        '
        Me.cboRegENbuckthree_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_6.Name = "cboRegENbuckthree_6"
        Me.cboRegENbuckthree_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_6.TabIndex = 67
        '
        'Panel137
        '
        Me.Panel137.Controls.Add(Me.TextBox138)
        Me.Panel137.Controls.Add(Me.cboRegENbuckthree_7)
        Me.Panel137.Location = New System.Drawing.Point(9, 23)
        Me.Panel137.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(160, 24)
        Me.Panel137.TabIndex = 36
        '
        'TextBox138
        '
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Location = New System.Drawing.Point(3, 6)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(85, 13)
        Me.TextBox138.TabIndex = 4
        Me.TextBox138.Text = "Reserved"
        '
        'cboRegENbuckthree_7
        '
        Me.cboRegENbuckthree_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckthree_7.Name = "cboRegENbuckthree_7"
        Me.cboRegENbuckthree_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckthree_7.TabIndex = 74
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox111)
        Me.TabPage4.Controls.Add(Me.GroupBox112)
        Me.TabPage4.Controls.Add(Me.GroupBox113)
        Me.TabPage4.Controls.Add(Me.GroupBox114)
        Me.TabPage4.Controls.Add(Me.gboxVo_BUCK4)
        Me.TabPage4.Controls.Add(Me.gboxENABLE_BUCK_4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage4.TabIndex = 30
        Me.TabPage4.Text = "Buck 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox111
        '
        Me.GroupBox111.Controls.Add(Me.cboDchg_BUCK4)
        Me.GroupBox111.Controls.Add(Me.Label331)
        Me.GroupBox111.Controls.Add(Me.cboSWfreq_BUCK4)
        Me.GroupBox111.Controls.Add(Me.Label332)
        Me.GroupBox111.Controls.Add(Me.cboPhaseSyncEN_BUCK4)
        Me.GroupBox111.Controls.Add(Me.Label333)
        Me.GroupBox111.Controls.Add(Me.btnRead59)
        Me.GroupBox111.Controls.Add(Me.btnWrite59)
        Me.GroupBox111.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox111.Name = "GroupBox111"
        Me.GroupBox111.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox111.TabIndex = 111
        Me.GroupBox111.TabStop = False
        Me.GroupBox111.Text = "Config (Reg 0x3B)"
        '
        'cboDchg_BUCK4
        '
        Me.cboDchg_BUCK4.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK4.Name = "cboDchg_BUCK4"
        Me.cboDchg_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK4.TabIndex = 68
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(6, 134)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(55, 13)
        Me.Label331.TabIndex = 67
        Me.Label331.Text = "Discharge"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSWfreq_BUCK4
        '
        Me.cboSWfreq_BUCK4.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK4.Name = "cboSWfreq_BUCK4"
        Me.cboSWfreq_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK4.TabIndex = 66
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(6, 101)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(49, 13)
        Me.Label332.TabIndex = 65
        Me.Label332.Text = "SW Freq"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPhaseSyncEN_BUCK4
        '
        Me.cboPhaseSyncEN_BUCK4.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK4.Name = "cboPhaseSyncEN_BUCK4"
        Me.cboPhaseSyncEN_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK4.TabIndex = 64
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(6, 63)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(64, 26)
        Me.Label333.TabIndex = 40
        Me.Label333.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead59
        '
        Me.btnRead59.Location = New System.Drawing.Point(9, 171)
        Me.btnRead59.Name = "btnRead59"
        Me.btnRead59.Size = New System.Drawing.Size(44, 21)
        Me.btnRead59.TabIndex = 38
        Me.btnRead59.Text = "Read"
        Me.btnRead59.UseVisualStyleBackColor = True
        '
        'btnWrite59
        '
        Me.btnWrite59.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite59.Name = "btnWrite59"
        Me.btnWrite59.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite59.TabIndex = 37
        Me.btnWrite59.Text = "Write"
        Me.btnWrite59.UseVisualStyleBackColor = True
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.cboDVS_SRdn_BUCK4)
        Me.GroupBox112.Controls.Add(Me.Label334)
        Me.GroupBox112.Controls.Add(Me.cboDVS_SRup_BUCK4)
        Me.GroupBox112.Controls.Add(Me.Label335)
        Me.GroupBox112.Controls.Add(Me.cboSD_SR_BUCK4)
        Me.GroupBox112.Controls.Add(Me.Label336)
        Me.GroupBox112.Controls.Add(Me.btnRead58)
        Me.GroupBox112.Controls.Add(Me.btnWrite58)
        Me.GroupBox112.Controls.Add(Me.cboSS_SR_BUCK4)
        Me.GroupBox112.Controls.Add(Me.Label337)
        Me.GroupBox112.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox112.TabIndex = 110
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = "Slew Rate (Reg 0x3A)"
        '
        'cboDVS_SRdn_BUCK4
        '
        Me.cboDVS_SRdn_BUCK4.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK4.Name = "cboDVS_SRdn_BUCK4"
        Me.cboDVS_SRdn_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK4.TabIndex = 68
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(6, 134)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(59, 13)
        Me.Label334.TabIndex = 67
        Me.Label334.Text = "DVS SRdn"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_BUCK4
        '
        Me.cboDVS_SRup_BUCK4.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK4.Name = "cboDVS_SRup_BUCK4"
        Me.cboDVS_SRup_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK4.TabIndex = 66
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(6, 101)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(59, 13)
        Me.Label335.TabIndex = 65
        Me.Label335.Text = "DVS SRup"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_BUCK4
        '
        Me.cboSD_SR_BUCK4.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK4.Name = "cboSD_SR_BUCK4"
        Me.cboSD_SR_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK4.TabIndex = 64
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(6, 63)
    End Sub

End Class
