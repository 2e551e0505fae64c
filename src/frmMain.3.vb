Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form Designer"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Label134.Text = "IRQ MASK" & vbCrLf & "0x10C0"
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(136, 20)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(49, 13)
        Me.Label135.TabIndex = 65
        Me.Label135.Text = "EVENT1"
        '
        'btnRead4160
        '
        Me.btnRead4160.Location = New System.Drawing.Point(143, 229)
        Me.btnRead4160.Name = "btnRead4160"
        Me.btnRead4160.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4160.TabIndex = 49
        Me.btnRead4160.Text = "Read"
        Me.btnRead4160.UseVisualStyleBackColor = True
        '
        'btnWrite4160
        '
        Me.btnWrite4160.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite4160.Name = "btnWrite4160"
        Me.btnWrite4160.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4160.TabIndex = 48
        Me.btnWrite4160.Text = "Wr '1'"
        Me.btnWrite4160.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.btnEVENTone_IRQ_0)
        Me.Panel22.Controls.Add(Me.TextBox23)
        Me.Panel22.Location = New System.Drawing.Point(5, 196)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(200, 24)
        Me.Panel22.TabIndex = 47
        '
        'btnEVENTone_IRQ_0
        '
        Me.btnEVENTone_IRQ_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_0.Name = "btnEVENTone_IRQ_0"
        Me.btnEVENTone_IRQ_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_0.TabIndex = 23
        Me.btnEVENTone_IRQ_0.Text = "--"
        Me.btnEVENTone_IRQ_0.UseVisualStyleBackColor = False
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Location = New System.Drawing.Point(3, 6)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(120, 13)
        Me.TextBox23.TabIndex = 4
        Me.TextBox23.Text = "EVT0: DVC Done"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.btnEVENTone_IRQ_1)
        Me.Panel27.Controls.Add(Me.TextBox28)
        Me.Panel27.Location = New System.Drawing.Point(5, 173)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(200, 24)
        Me.Panel27.TabIndex = 46
        '
        'btnEVENTone_IRQ_1
        '
        Me.btnEVENTone_IRQ_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_1.Name = "btnEVENTone_IRQ_1"
        Me.btnEVENTone_IRQ_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_1.TabIndex = 23
        Me.btnEVENTone_IRQ_1.Text = "--"
        Me.btnEVENTone_IRQ_1.UseVisualStyleBackColor = False
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Location = New System.Drawing.Point(3, 6)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(120, 13)
        Me.TextBox28.TabIndex = 4
        Me.TextBox28.Text = "EVT1: reserved"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.btnEVENTone_IRQ_2)
        Me.Panel28.Controls.Add(Me.TextBox29)
        Me.Panel28.Location = New System.Drawing.Point(5, 150)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(200, 24)
        Me.Panel28.TabIndex = 45
        '
        'btnEVENTone_IRQ_2
        '
        Me.btnEVENTone_IRQ_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_2.Name = "btnEVENTone_IRQ_2"
        Me.btnEVENTone_IRQ_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_2.TabIndex = 23
        Me.btnEVENTone_IRQ_2.Text = "--"
        Me.btnEVENTone_IRQ_2.UseVisualStyleBackColor = False
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Location = New System.Drawing.Point(3, 6)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(120, 13)
        Me.TextBox29.TabIndex = 4
        Me.TextBox29.Text = "EVT2: SPMI Group Error"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.btnEVENTone_IRQ_3)
        Me.Panel30.Controls.Add(Me.TextBox31)
        Me.Panel30.Location = New System.Drawing.Point(5, 127)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(200, 24)
        Me.Panel30.TabIndex = 44
        '
        'btnEVENTone_IRQ_3
        '
        Me.btnEVENTone_IRQ_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_3.Name = "btnEVENTone_IRQ_3"
        Me.btnEVENTone_IRQ_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_3.TabIndex = 23
        Me.btnEVENTone_IRQ_3.Text = "--"
        Me.btnEVENTone_IRQ_3.UseVisualStyleBackColor = False
        '
        'TextBox31
        '
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Location = New System.Drawing.Point(3, 6)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(120, 13)
        Me.TextBox31.TabIndex = 4
        Me.TextBox31.Text = "EVT3: reserved"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.btnEVENTone_IRQ_4)
        Me.Panel31.Controls.Add(Me.TextBox32)
        Me.Panel31.Location = New System.Drawing.Point(5, 104)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(200, 24)
        Me.Panel31.TabIndex = 39
        '
        'btnEVENTone_IRQ_4
        '
        Me.btnEVENTone_IRQ_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_4.Name = "btnEVENTone_IRQ_4"
        Me.btnEVENTone_IRQ_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_4.TabIndex = 23
        Me.btnEVENTone_IRQ_4.Text = "--"
        Me.btnEVENTone_IRQ_4.UseVisualStyleBackColor = False
        '
        'TextBox32
        '
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Location = New System.Drawing.Point(3, 6)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(120, 13)
        Me.TextBox32.TabIndex = 4
        Me.TextBox32.Text = "EVT4: Out of Sync Error"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.btnEVENTone_IRQ_5)
        Me.Panel32.Controls.Add(Me.TextBox33)
        Me.Panel32.Location = New System.Drawing.Point(5, 81)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(200, 24)
        Me.Panel32.TabIndex = 38
        '
        'btnEVENTone_IRQ_5
        '
        Me.btnEVENTone_IRQ_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_5.Name = "btnEVENTone_IRQ_5"
        Me.btnEVENTone_IRQ_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_5.TabIndex = 23
        Me.btnEVENTone_IRQ_5.Text = "--"
        Me.btnEVENTone_IRQ_5.UseVisualStyleBackColor = False
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Location = New System.Drawing.Point(3, 6)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(120, 13)
        Me.TextBox33.TabIndex = 4
        Me.TextBox33.Text = "EVT5: Protocol Error"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.btnEVENTone_IRQ_6)
        Me.Panel33.Controls.Add(Me.TextBox34)
        Me.Panel33.Location = New System.Drawing.Point(5, 58)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(200, 24)
        Me.Panel33.TabIndex = 37
        '
        'btnEVENTone_IRQ_6
        '
        Me.btnEVENTone_IRQ_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_6.Name = "btnEVENTone_IRQ_6"
        Me.btnEVENTone_IRQ_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_6.TabIndex = 23
        Me.btnEVENTone_IRQ_6.Text = "--"
        Me.btnEVENTone_IRQ_6.UseVisualStyleBackColor = False
        '
        'TextBox34
        '
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Location = New System.Drawing.Point(3, 6)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(120, 13)
        Me.TextBox34.TabIndex = 4
        Me.TextBox34.Text = "EVT6: DVC to Error"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.btnEVENTone_IRQ_7)
        Me.Panel34.Controls.Add(Me.TextBox35)
        Me.Panel34.Location = New System.Drawing.Point(5, 35)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(200, 24)
        Me.Panel34.TabIndex = 36
        '
        'btnEVENTone_IRQ_7
        '
        Me.btnEVENTone_IRQ_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_IRQ_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTone_IRQ_7.Name = "btnEVENTone_IRQ_7"
        Me.btnEVENTone_IRQ_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_IRQ_7.TabIndex = 23
        Me.btnEVENTone_IRQ_7.Text = "--"
        Me.btnEVENTone_IRQ_7.UseVisualStyleBackColor = False
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Location = New System.Drawing.Point(3, 6)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(120, 13)
        Me.TextBox35.TabIndex = 4
        Me.TextBox35.Text = "EVT7: Int Reset Done"
        '
        'tabBank
        '
        Me.tabBank.Controls.Add(Me.TabPage1)
        Me.tabBank.Controls.Add(Me.TabPage2)
        Me.tabBank.Controls.Add(Me.TabPage3)
        Me.tabBank.Controls.Add(Me.TabPage4)
        Me.tabBank.Controls.Add(Me.TabPage5)
        Me.tabBank.Controls.Add(Me.TabPage6)
        Me.tabBank.Controls.Add(Me.TabPage7)
        Me.tabBank.Controls.Add(Me.TabPage8)
        Me.tabBank.Controls.Add(Me.TabPage11)
        Me.tabBank.Controls.Add(Me.TabPage12)
        Me.tabBank.Controls.Add(Me.TabPage10)
        Me.tabBank.Controls.Add(Me.TabPage14)
        Me.tabBank.Controls.Add(Me.TabPage16)
        Me.tabBank.Controls.Add(Me.TabPage15)
        Me.tabBank.Controls.Add(Me.TabPage9)
        Me.tabBank.Controls.Add(Me.TabPage90)
        Me.tabBank.Controls.Add(Me.TabPage99)
        Me.tabBank.Controls.Add(Me.TabPage33)
        Me.tabBank.Controls.Add(Me.TabPage34)
        Me.tabBank.Controls.Add(Me.TabPage25)
        Me.tabBank.Controls.Add(Me.TabPage35)
        Me.tabBank.Controls.Add(Me.TabPage20)
        Me.tabBank.Controls.Add(Me.TabPage21)
        Me.tabBank.Controls.Add(Me.TabPage27)
        Me.tabBank.Controls.Add(Me.TabPage32)
        Me.tabBank.Controls.Add(Me.TabPage102)
        Me.tabBank.Location = New System.Drawing.Point(12, 76)
        Me.tabBank.Name = "tabBank"
        Me.tabBank.SelectedIndex = 0
        Me.tabBank.Size = New System.Drawing.Size(1296, 363)
        Me.tabBank.TabIndex = 157
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox64)
        Me.TabPage1.Controls.Add(Me.GroupBox26)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.gboxVo_BUCK1)
        Me.TabPage1.Controls.Add(Me.gboxENABLE_BUCK_1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Buck1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.cboDchg_BUCK1)
        Me.GroupBox64.Controls.Add(Me.Label108)
        Me.GroupBox64.Controls.Add(Me.cboSWfreq_BUCK1)
        Me.GroupBox64.Controls.Add(Me.Label109)
        Me.GroupBox64.Controls.Add(Me.cboPhaseSyncEN_BUCK1)
        Me.GroupBox64.Controls.Add(Me.Label110)
        Me.GroupBox64.Controls.Add(Me.btnRead38)
        Me.GroupBox64.Controls.Add(Me.btnWrite38)
        Me.GroupBox64.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox64.TabIndex = 93
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "Config (Reg 0x26)"
        '
        'cboDchg_BUCK1
        '
        Me.cboDchg_BUCK1.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK1.Name = "cboDchg_BUCK1"
        Me.cboDchg_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK1.TabIndex = 68
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 134)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(55, 13)
        Me.Label108.TabIndex = 67
        Me.Label108.Text = "Discharge"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSWfreq_BUCK1
        '
        Me.cboSWfreq_BUCK1.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK1.Name = "cboSWfreq_BUCK1"
        Me.cboSWfreq_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK1.TabIndex = 66
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 101)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(49, 13)
        Me.Label109.TabIndex = 65
        Me.Label109.Text = "SW Freq"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPhaseSyncEN_BUCK1
        '
        Me.cboPhaseSyncEN_BUCK1.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK1.Name = "cboPhaseSyncEN_BUCK1"
        Me.cboPhaseSyncEN_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK1.TabIndex = 64
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 63)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(64, 26)
        Me.Label110.TabIndex = 40
        Me.Label110.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead38
        '
        Me.btnRead38.Location = New System.Drawing.Point(9, 171)
        Me.btnRead38.Name = "btnRead38"
        Me.btnRead38.Size = New System.Drawing.Size(44, 21)
        Me.btnRead38.TabIndex = 38
        Me.btnRead38.Text = "Read"
        Me.btnRead38.UseVisualStyleBackColor = True
        '
        'btnWrite38
        '
        Me.btnWrite38.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite38.Name = "btnWrite38"
        Me.btnWrite38.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite38.TabIndex = 37
        Me.btnWrite38.Text = "Write"
        Me.btnWrite38.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.cboDVS_SRdn_BUCK1)
        Me.GroupBox26.Controls.Add(Me.Label107)
        Me.GroupBox26.Controls.Add(Me.cboDVS_SRup_BUCK1)
        Me.GroupBox26.Controls.Add(Me.Label70)
        Me.GroupBox26.Controls.Add(Me.cboSD_SR_BUCK1)
        Me.GroupBox26.Controls.Add(Me.Label91)
        Me.GroupBox26.Controls.Add(Me.btnRead37)
        Me.GroupBox26.Controls.Add(Me.btnWrite37)
        Me.GroupBox26.Controls.Add(Me.cboSS_SR_BUCK1)
        Me.GroupBox26.Controls.Add(Me.Label96)
        Me.GroupBox26.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox26.TabIndex = 92
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Slew Rate (Reg 0x25)"
        '
        'cboDVS_SRdn_BUCK1
        '
        Me.cboDVS_SRdn_BUCK1.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK1.Name = "cboDVS_SRdn_BUCK1"
        Me.cboDVS_SRdn_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK1.TabIndex = 68
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 134)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(59, 13)
        Me.Label107.TabIndex = 67
        Me.Label107.Text = "DVS SRdn"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_BUCK1
        '
        Me.cboDVS_SRup_BUCK1.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK1.Name = "cboDVS_SRup_BUCK1"
        Me.cboDVS_SRup_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK1.TabIndex = 66
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 101)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 13)
        Me.Label70.TabIndex = 65
        Me.Label70.Text = "DVS SRup"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_BUCK1
        '
        Me.cboSD_SR_BUCK1.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK1.Name = "cboSD_SR_BUCK1"
        Me.cboSD_SR_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK1.TabIndex = 64
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 63)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(60, 26)
        Me.Label91.TabIndex = 40
        Me.Label91.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead37
        '
        Me.btnRead37.Location = New System.Drawing.Point(9, 171)
        Me.btnRead37.Name = "btnRead37"
        Me.btnRead37.Size = New System.Drawing.Size(44, 21)
        Me.btnRead37.TabIndex = 38
        Me.btnRead37.Text = "Read"
        Me.btnRead37.UseVisualStyleBackColor = True
        '
        'btnWrite37
        '
        Me.btnWrite37.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite37.Name = "btnWrite37"
        Me.btnWrite37.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite37.TabIndex = 37
        Me.btnWrite37.Text = "Write"
        Me.btnWrite37.UseVisualStyleBackColor = True
        '
        'cboSS_SR_BUCK1
        '
        Me.cboSS_SR_BUCK1.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK1.Name = "cboSS_SR_BUCK1"
        Me.cboSS_SR_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK1.TabIndex = 63
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 29)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(51, 26)
        Me.Label96.TabIndex = 10
        Me.Label96.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.cboDelay_PwrOff_BUCK1)
        Me.GroupBox8.Controls.Add(Me.btnRead36)
        Me.GroupBox8.Controls.Add(Me.btnWrite36)
        Me.GroupBox8.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox8.TabIndex = 91
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Power-Off  (Reg 0x24)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 26)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_BUCK1
        '
        Me.cboDelay_PwrOff_BUCK1.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK1.Name = "cboDelay_PwrOff_BUCK1"
        Me.cboDelay_PwrOff_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK1.TabIndex = 62
        '
        'btnRead36
        '
        Me.btnRead36.Location = New System.Drawing.Point(10, 55)
        Me.btnRead36.Name = "btnRead36"
        Me.btnRead36.Size = New System.Drawing.Size(44, 21)
        Me.btnRead36.TabIndex = 38
        Me.btnRead36.Text = "Read"
        Me.btnRead36.UseVisualStyleBackColor = True
        '
        'btnWrite36
        '
        Me.btnWrite36.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite36.Name = "btnWrite36"
        Me.btnWrite36.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite36.TabIndex = 37
        Me.btnWrite36.Text = "Write"
        Me.btnWrite36.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.cboDelay_PwrOn_BUCK1)
        Me.GroupBox1.Controls.Add(Me.btnRead35)
        Me.GroupBox1.Controls.Add(Me.btnWrite35)
        Me.GroupBox1.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Power-On  (Reg 0x23)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 26)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_BUCK1
        '
        Me.cboDelay_PwrOn_BUCK1.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK1.Name = "cboDelay_PwrOn_BUCK1"
        Me.cboDelay_PwrOn_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK1.TabIndex = 62
        '
        'btnRead35
        '
        Me.btnRead35.Location = New System.Drawing.Point(10, 55)
        Me.btnRead35.Name = "btnRead35"
        Me.btnRead35.Size = New System.Drawing.Size(44, 21)
        Me.btnRead35.TabIndex = 38
        Me.btnRead35.Text = "Read"
        Me.btnRead35.UseVisualStyleBackColor = True
        '
        'btnWrite35
        '
        Me.btnWrite35.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite35.Name = "btnWrite35"
        Me.btnWrite35.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite35.TabIndex = 37
        Me.btnWrite35.Text = "Write"
        Me.btnWrite35.UseVisualStyleBackColor = True
        '
        'gboxVo_BUCK1
        '
        Me.gboxVo_BUCK1.Controls.Add(Me.gboxVoSleep_BUCK1)
        Me.gboxVo_BUCK1.Controls.Add(Me.gboxVoActive_BUCK1)
        Me.gboxVo_BUCK1.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK1.Name = "gboxVo_BUCK1"
        Me.gboxVo_BUCK1.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK1.TabIndex = 82
        Me.gboxVo_BUCK1.TabStop = False
        Me.gboxVo_BUCK1.Text = "Buck Output"
        '
        'gboxVoSleep_BUCK1
        '
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.cboVoModeSleep_BUCK1)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.Label23)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.btnRead34)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.btnWrite34)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.numUpDnVoSleep_BUCK1)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.Label25)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK1)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.Label47)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.txtVoSleep_BUCK1)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.Label67)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.Label69)
        Me.gboxVoSleep_BUCK1.Controls.Add(Me.trkBarVoSleep_BUCK1)
        Me.gboxVoSleep_BUCK1.Location = New System.Drawing.Point(263, 21)
        Me.gboxVoSleep_BUCK1.Name = "gboxVoSleep_BUCK1"
        Me.gboxVoSleep_BUCK1.Size = New System.Drawing.Size(236, 225)
        Me.gboxVoSleep_BUCK1.TabIndex = 46
        Me.gboxVoSleep_BUCK1.TabStop = False
        Me.gboxVoSleep_BUCK1.Text = "Sleep (Reg 0x22)"
        '
        'cboVoModeSleep_BUCK1
        '
        Me.cboVoModeSleep_BUCK1.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK1.Name = "cboVoModeSleep_BUCK1"
        Me.cboVoModeSleep_BUCK1.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeSleep_BUCK1.TabIndex = 128
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(192, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 127
        Me.Label23.Text = "Mode"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead34
        '
        Me.btnRead34.Location = New System.Drawing.Point(110, 196)
        Me.btnRead34.Name = "btnRead34"
        Me.btnRead34.Size = New System.Drawing.Size(48, 21)
        Me.btnRead34.TabIndex = 126
        Me.btnRead34.Text = "Read"
        Me.btnRead34.UseVisualStyleBackColor = True
        '
        'btnWrite34
        '
        Me.btnWrite34.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite34.Name = "btnWrite34"
        Me.btnWrite34.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite34.TabIndex = 125
        Me.btnWrite34.Text = "Write"
        Me.btnWrite34.UseVisualStyleBackColor = True
        '
        'numUpDnVoSleep_BUCK1
        '
        Me.numUpDnVoSleep_BUCK1.Hexadecimal = True
        Me.numUpDnVoSleep_BUCK1.Location = New System.Drawing.Point(76, 146)
        Me.numUpDnVoSleep_BUCK1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoSleep_BUCK1.Name = "numUpDnVoSleep_BUCK1"
        Me.numUpDnVoSleep_BUCK1.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoSleep_BUCK1.TabIndex = 124
        Me.numUpDnVoSleep_BUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(142, 149)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "Code (hex)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoSleep_BUCK1
        '
        Me.chkAutoWrite_VoSleep_BUCK1.AutoSize = True
        Me.chkAutoWrite_VoSleep_BUCK1.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoSleep_BUCK1.Name = "chkAutoWrite_VoSleep_BUCK1"
        Me.chkAutoWrite_VoSleep_BUCK1.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoSleep_BUCK1.TabIndex = 40
        Me.chkAutoWrite_VoSleep_BUCK1.Text = "Auto write"
        Me.chkAutoWrite_VoSleep_BUCK1.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(73, 199)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "V"
        '
        'txtVoSleep_BUCK1
        '
        Me.txtVoSleep_BUCK1.Location = New System.Drawing.Point(6, 196)
        Me.txtVoSleep_BUCK1.Name = "txtVoSleep_BUCK1"
        Me.txtVoSleep_BUCK1.ReadOnly = True
        Me.txtVoSleep_BUCK1.Size = New System.Drawing.Size(61, 20)
        Me.txtVoSleep_BUCK1.TabIndex = 26
        Me.txtVoSleep_BUCK1.Text = "0"
        Me.txtVoSleep_BUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(51, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(26, 13)
        Me.Label67.TabIndex = 25
        Me.Label67.Text = "max"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(51, 172)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 13)
        Me.Label69.TabIndex = 24
        Me.Label69.Text = "min"
        '
        'trkBarVoSleep_BUCK1
        '
        Me.trkBarVoSleep_BUCK1.LargeChange = 1
        Me.trkBarVoSleep_BUCK1.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoSleep_BUCK1.Maximum = 15
        Me.trkBarVoSleep_BUCK1.Name = "trkBarVoSleep_BUCK1"
        Me.trkBarVoSleep_BUCK1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoSleep_BUCK1.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoSleep_BUCK1.TabIndex = 22
        '
        'gboxVoActive_BUCK1
        '
        Me.gboxVoActive_BUCK1.Controls.Add(Me.cboVoModeActive_BUCK1)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.Label1)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.btnRead33)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.btnWrite33)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.numUpDnVoActive_BUCK1)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.Label4)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.chkAutoWrite_VoActive_BUCK1)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.Label6)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.txtVoActive_BUCK1)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.Label12)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.Label18)
        Me.gboxVoActive_BUCK1.Controls.Add(Me.trkBarVoActive_BUCK1)
        Me.gboxVoActive_BUCK1.Location = New System.Drawing.Point(6, 21)
        Me.gboxVoActive_BUCK1.Name = "gboxVoActive_BUCK1"
        Me.gboxVoActive_BUCK1.Size = New System.Drawing.Size(236, 225)
        Me.gboxVoActive_BUCK1.TabIndex = 45
        Me.gboxVoActive_BUCK1.TabStop = False
        Me.gboxVoActive_BUCK1.Text = "Active (Reg 0x21)"
        '
        'cboVoModeActive_BUCK1
        '
        Me.cboVoModeActive_BUCK1.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeActive_BUCK1.Name = "cboVoModeActive_BUCK1"
        Me.cboVoModeActive_BUCK1.Size = New System.Drawing.Size(105, 21)
        Me.cboVoModeActive_BUCK1.TabIndex = 128
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Mode"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead33
        '
        Me.btnRead33.Location = New System.Drawing.Point(110, 196)
        Me.btnRead33.Name = "btnRead33"
        Me.btnRead33.Size = New System.Drawing.Size(48, 21)
        Me.btnRead33.TabIndex = 126
        Me.btnRead33.Text = "Read"
        Me.btnRead33.UseVisualStyleBackColor = True
        '
        'btnWrite33
        '
        Me.btnWrite33.Location = New System.Drawing.Point(178, 196)
        Me.btnWrite33.Name = "btnWrite33"
        Me.btnWrite33.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite33.TabIndex = 125
        Me.btnWrite33.Text = "Write"
        Me.btnWrite33.UseVisualStyleBackColor = True
        '
        'numUpDnVoActive_BUCK1
        '
        Me.numUpDnVoActive_BUCK1.Hexadecimal = True
        Me.numUpDnVoActive_BUCK1.Location = New System.Drawing.Point(76, 147)
        Me.numUpDnVoActive_BUCK1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnVoActive_BUCK1.Name = "numUpDnVoActive_BUCK1"
        Me.numUpDnVoActive_BUCK1.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnVoActive_BUCK1.TabIndex = 124
        Me.numUpDnVoActive_BUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(142, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Code (hex)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAutoWrite_VoActive_BUCK1
        '
        Me.chkAutoWrite_VoActive_BUCK1.AutoSize = True
        Me.chkAutoWrite_VoActive_BUCK1.Location = New System.Drawing.Point(162, 17)
        Me.chkAutoWrite_VoActive_BUCK1.Name = "chkAutoWrite_VoActive_BUCK1"
        Me.chkAutoWrite_VoActive_BUCK1.Size = New System.Drawing.Size(73, 17)
        Me.chkAutoWrite_VoActive_BUCK1.TabIndex = 40
        Me.chkAutoWrite_VoActive_BUCK1.Text = "Auto write"
        Me.chkAutoWrite_VoActive_BUCK1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(73, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "V"
        '
        'txtVoActive_BUCK1
        '
        Me.txtVoActive_BUCK1.Location = New System.Drawing.Point(6, 196)
        Me.txtVoActive_BUCK1.Name = "txtVoActive_BUCK1"
        Me.txtVoActive_BUCK1.ReadOnly = True
        Me.txtVoActive_BUCK1.Size = New System.Drawing.Size(61, 20)
        Me.txtVoActive_BUCK1.TabIndex = 26
        Me.txtVoActive_BUCK1.Text = "0"
        Me.txtVoActive_BUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(51, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "max"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(51, 172)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "min"
        '
        'trkBarVoActive_BUCK1
        '
        Me.trkBarVoActive_BUCK1.LargeChange = 1
        Me.trkBarVoActive_BUCK1.Location = New System.Drawing.Point(6, 19)
        Me.trkBarVoActive_BUCK1.Maximum = 15
        Me.trkBarVoActive_BUCK1.Name = "trkBarVoActive_BUCK1"
        Me.trkBarVoActive_BUCK1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarVoActive_BUCK1.Size = New System.Drawing.Size(45, 171)
        Me.trkBarVoActive_BUCK1.TabIndex = 22
        '
        'gboxENABLE_BUCK_1
        '
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.btnRead32)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.btnWrite32)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel2)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel3)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel4)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel5)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel6)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel7)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel8)
        Me.gboxENABLE_BUCK_1.Controls.Add(Me.Panel9)
        Me.gboxENABLE_BUCK_1.Location = New System.Drawing.Point(1060, 41)
        Me.gboxENABLE_BUCK_1.Name = "gboxENABLE_BUCK_1"
        Me.gboxENABLE_BUCK_1.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BUCK_1.TabIndex = 68
        Me.gboxENABLE_BUCK_1.TabStop = False
        Me.gboxENABLE_BUCK_1.Text = "Enable  (Reg 0x20)"
        '
        'btnRead32
        '
        Me.btnRead32.Location = New System.Drawing.Point(49, 225)
        Me.btnRead32.Name = "btnRead32"
        Me.btnRead32.Size = New System.Drawing.Size(48, 21)
        Me.btnRead32.TabIndex = 49
        Me.btnRead32.Text = "Read"
        Me.btnRead32.UseVisualStyleBackColor = True
        '
        'btnWrite32
        '
        Me.btnWrite32.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite32.Name = "btnWrite32"
        Me.btnWrite32.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite32.TabIndex = 48
        Me.btnWrite32.Text = "Write"
        Me.btnWrite32.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.cboRegENbuckone_0)
        Me.Panel2.Location = New System.Drawing.Point(9, 184)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 24)
        Me.Panel2.TabIndex = 47
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(3, 6)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(85, 13)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "EN ACTIVE"
        '
        'cboRegENbuckone_0
        '
        Me.cboRegENbuckone_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_0.Name = "cboRegENbuckone_0"
        Me.cboRegENbuckone_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_0.TabIndex = 73
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.cboRegENbuckone_1)
        Me.Panel3.Location = New System.Drawing.Point(9, 161)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(160, 24)
        Me.Panel3.TabIndex = 46
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(3, 6)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(85, 13)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "EN SLEEP"
        '
        'cboRegENbuckone_1
        '
        Me.cboRegENbuckone_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_1.Name = "cboRegENbuckone_1"
        Me.cboRegENbuckone_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_1.TabIndex = 72
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.cboRegENbuckone_2)
        Me.Panel4.Location = New System.Drawing.Point(9, 138)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(160, 24)
        Me.Panel4.TabIndex = 45
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(3, 6)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(85, 13)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = "ABS EN"
        '
        'cboRegENbuckone_2
        '
        Me.cboRegENbuckone_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_2.Name = "cboRegENbuckone_2"
        Me.cboRegENbuckone_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_2.TabIndex = 71
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.cboRegENbuckone_3)
        Me.Panel5.Location = New System.Drawing.Point(9, 115)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(160, 24)
        Me.Panel5.TabIndex = 44
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(3, 6)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(85, 13)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = "SS EN"
        '
        'cboRegENbuckone_3
        '
        Me.cboRegENbuckone_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_3.Name = "cboRegENbuckone_3"
        Me.cboRegENbuckone_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_3.TabIndex = 70
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.TextBox5)
        Me.Panel6.Controls.Add(Me.cboRegENbuckone_4)
        Me.Panel6.Location = New System.Drawing.Point(9, 92)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(160, 24)
        Me.Panel6.TabIndex = 39
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(3, 6)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(85, 13)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.Text = "Phase Sync EN"
        '
        'cboRegENbuckone_4
        '
        Me.cboRegENbuckone_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_4.Name = "cboRegENbuckone_4"
        Me.cboRegENbuckone_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_4.TabIndex = 69
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TextBox6)
        Me.Panel7.Controls.Add(Me.cboRegENbuckone_5)
        Me.Panel7.Location = New System.Drawing.Point(9, 69)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(160, 24)
        Me.Panel7.TabIndex = 38
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(3, 6)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(85, 13)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.Text = "Reserved"
        '
        'cboRegENbuckone_5
        '
        Me.cboRegENbuckone_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_5.Name = "cboRegENbuckone_5"
        Me.cboRegENbuckone_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_5.TabIndex = 68
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TextBox7)
        Me.Panel8.Controls.Add(Me.cboRegENbuckone_6)
        Me.Panel8.Location = New System.Drawing.Point(9, 46)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(160, 24)
        Me.Panel8.TabIndex = 37
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(3, 6)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(85, 13)
        Me.TextBox7.TabIndex = 4
        Me.TextBox7.Text = "Reserved"
        '
        'cboRegENbuckone_6
        '
        Me.cboRegENbuckone_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_6.Name = "cboRegENbuckone_6"
        Me.cboRegENbuckone_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_6.TabIndex = 67
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TextBox8)
        Me.Panel9.Controls.Add(Me.cboRegENbuckone_7)
        Me.Panel9.Location = New System.Drawing.Point(9, 23)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(160, 24)
        Me.Panel9.TabIndex = 36
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(3, 6)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(85, 13)
        Me.TextBox8.TabIndex = 4
        Me.TextBox8.Text = "Reserved"
        '
        'cboRegENbuckone_7
        '
        Me.cboRegENbuckone_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENbuckone_7.Name = "cboRegENbuckone_7"
        Me.cboRegENbuckone_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENbuckone_7.TabIndex = 74
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox97)
        Me.TabPage2.Controls.Add(Me.GroupBox98)
        Me.TabPage2.Controls.Add(Me.GroupBox99)
        Me.TabPage2.Controls.Add(Me.GroupBox100)
        Me.TabPage2.Controls.Add(Me.gboxVo_BUCK2)
        Me.TabPage2.Controls.Add(Me.gboxENABLE_BUCK_2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage2.TabIndex = 28
        Me.TabPage2.Text = "Buck 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.cboDchg_BUCK2)
        Me.GroupBox97.Controls.Add(Me.Label292)
        Me.GroupBox97.Controls.Add(Me.cboSWfreq_BUCK2)
        Me.GroupBox97.Controls.Add(Me.Label293)
        Me.GroupBox97.Controls.Add(Me.cboPhaseSyncEN_BUCK2)
        Me.GroupBox97.Controls.Add(Me.Label294)
        Me.GroupBox97.Controls.Add(Me.btnRead45)
        Me.GroupBox97.Controls.Add(Me.btnWrite45)
        Me.GroupBox97.Location = New System.Drawing.Point(903, 41)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox97.TabIndex = 99
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "Config (Reg 0x2D)"
        '
        'cboDchg_BUCK2
        '
        Me.cboDchg_BUCK2.Location = New System.Drawing.Point(68, 131)
        Me.cboDchg_BUCK2.Name = "cboDchg_BUCK2"
        Me.cboDchg_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboDchg_BUCK2.TabIndex = 68
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(6, 134)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(55, 13)
        Me.Label292.TabIndex = 67
        Me.Label292.Text = "Discharge"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSWfreq_BUCK2
        '
        Me.cboSWfreq_BUCK2.Location = New System.Drawing.Point(68, 97)
        Me.cboSWfreq_BUCK2.Name = "cboSWfreq_BUCK2"
        Me.cboSWfreq_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboSWfreq_BUCK2.TabIndex = 66
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(6, 101)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(49, 13)
        Me.Label293.TabIndex = 65
        Me.Label293.Text = "SW Freq"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPhaseSyncEN_BUCK2
        '
        Me.cboPhaseSyncEN_BUCK2.Location = New System.Drawing.Point(68, 63)
        Me.cboPhaseSyncEN_BUCK2.Name = "cboPhaseSyncEN_BUCK2"
        Me.cboPhaseSyncEN_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboPhaseSyncEN_BUCK2.TabIndex = 64
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(6, 63)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(64, 26)
        Me.Label294.TabIndex = 40
        Me.Label294.Text = "Phase Sync" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead45
        '
        Me.btnRead45.Location = New System.Drawing.Point(9, 171)
        Me.btnRead45.Name = "btnRead45"
        Me.btnRead45.Size = New System.Drawing.Size(44, 21)
        Me.btnRead45.TabIndex = 38
        Me.btnRead45.Text = "Read"
        Me.btnRead45.UseVisualStyleBackColor = True
        '
        'btnWrite45
        '
        Me.btnWrite45.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite45.Name = "btnWrite45"
        Me.btnWrite45.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite45.TabIndex = 37
        Me.btnWrite45.Text = "Write"
        Me.btnWrite45.UseVisualStyleBackColor = True
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.cboDVS_SRdn_BUCK2)
        Me.GroupBox98.Controls.Add(Me.Label296)
        Me.GroupBox98.Controls.Add(Me.cboDVS_SRup_BUCK2)
        Me.GroupBox98.Controls.Add(Me.Label297)
        Me.GroupBox98.Controls.Add(Me.cboSD_SR_BUCK2)
        Me.GroupBox98.Controls.Add(Me.Label298)
        Me.GroupBox98.Controls.Add(Me.btnRead44)
        Me.GroupBox98.Controls.Add(Me.btnWrite44)
        Me.GroupBox98.Controls.Add(Me.cboSS_SR_BUCK2)
        Me.GroupBox98.Controls.Add(Me.Label299)
        Me.GroupBox98.Location = New System.Drawing.Point(744, 41)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(145, 203)
        Me.GroupBox98.TabIndex = 98
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "Slew Rate (Reg 0x2C)"
        '
        'cboDVS_SRdn_BUCK2
        '
        Me.cboDVS_SRdn_BUCK2.Location = New System.Drawing.Point(68, 131)
        Me.cboDVS_SRdn_BUCK2.Name = "cboDVS_SRdn_BUCK2"
        Me.cboDVS_SRdn_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRdn_BUCK2.TabIndex = 68
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(6, 134)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(59, 13)
        Me.Label296.TabIndex = 67
        Me.Label296.Text = "DVS SRdn"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDVS_SRup_BUCK2
        '
        Me.cboDVS_SRup_BUCK2.Location = New System.Drawing.Point(68, 97)
        Me.cboDVS_SRup_BUCK2.Name = "cboDVS_SRup_BUCK2"
        Me.cboDVS_SRup_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboDVS_SRup_BUCK2.TabIndex = 66
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(6, 101)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(59, 13)
        Me.Label297.TabIndex = 65
        Me.Label297.Text = "DVS SRup"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSD_SR_BUCK2
        '
        Me.cboSD_SR_BUCK2.Location = New System.Drawing.Point(68, 63)
        Me.cboSD_SR_BUCK2.Name = "cboSD_SR_BUCK2"
        Me.cboSD_SR_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboSD_SR_BUCK2.TabIndex = 64
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(6, 63)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(60, 26)
        Me.Label298.TabIndex = 40
        Me.Label298.Text = "Shut Down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead44
        '
        Me.btnRead44.Location = New System.Drawing.Point(9, 171)
        Me.btnRead44.Name = "btnRead44"
        Me.btnRead44.Size = New System.Drawing.Size(44, 21)
        Me.btnRead44.TabIndex = 38
        Me.btnRead44.Text = "Read"
        Me.btnRead44.UseVisualStyleBackColor = True
        '
        'btnWrite44
        '
        Me.btnWrite44.Location = New System.Drawing.Point(91, 171)
        Me.btnWrite44.Name = "btnWrite44"
        Me.btnWrite44.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite44.TabIndex = 37
        Me.btnWrite44.Text = "Write"
        Me.btnWrite44.UseVisualStyleBackColor = True
        '
        'cboSS_SR_BUCK2
        '
        Me.cboSS_SR_BUCK2.Location = New System.Drawing.Point(68, 29)
        Me.cboSS_SR_BUCK2.Name = "cboSS_SR_BUCK2"
        Me.cboSS_SR_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_SR_BUCK2.TabIndex = 63
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(6, 29)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(51, 26)
        Me.Label299.TabIndex = 10
        Me.Label299.Text = "Soft Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SR"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.Label300)
        Me.GroupBox99.Controls.Add(Me.cboDelay_PwrOff_BUCK2)
        Me.GroupBox99.Controls.Add(Me.btnRead43)
        Me.GroupBox99.Controls.Add(Me.btnWrite43)
        Me.GroupBox99.Location = New System.Drawing.Point(569, 158)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox99.TabIndex = 97
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "Power-Off  (Reg 0x2B)"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(6, 19)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(54, 26)
        Me.Label300.TabIndex = 40
        Me.Label300.Text = "Power-Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOff_BUCK2
        '
        Me.cboDelay_PwrOff_BUCK2.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOff_BUCK2.Name = "cboDelay_PwrOff_BUCK2"
        Me.cboDelay_PwrOff_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOff_BUCK2.TabIndex = 62
        '
        'btnRead43
        '
        Me.btnRead43.Location = New System.Drawing.Point(10, 55)
        Me.btnRead43.Name = "btnRead43"
        Me.btnRead43.Size = New System.Drawing.Size(44, 21)
        Me.btnRead43.TabIndex = 38
        Me.btnRead43.Text = "Read"
        Me.btnRead43.UseVisualStyleBackColor = True
        '
        'btnWrite43
        '
        Me.btnWrite43.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite43.Name = "btnWrite43"
        Me.btnWrite43.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite43.TabIndex = 37
        Me.btnWrite43.Text = "Write"
        Me.btnWrite43.UseVisualStyleBackColor = True
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.Label301)
        Me.GroupBox100.Controls.Add(Me.cboDelay_PwrOn_BUCK2)
        Me.GroupBox100.Controls.Add(Me.btnRead42)
        Me.GroupBox100.Controls.Add(Me.btnWrite42)
        Me.GroupBox100.Location = New System.Drawing.Point(569, 41)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox100.TabIndex = 96
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "Power-On  (Reg 0x2A)"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(6, 19)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(54, 26)
        Me.Label301.TabIndex = 40
        Me.Label301.Text = "Power-On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDelay_PwrOn_BUCK2
        '
        Me.cboDelay_PwrOn_BUCK2.Location = New System.Drawing.Point(78, 19)
        Me.cboDelay_PwrOn_BUCK2.Name = "cboDelay_PwrOn_BUCK2"
        Me.cboDelay_PwrOn_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboDelay_PwrOn_BUCK2.TabIndex = 62
        '
        'btnRead42
        '
        Me.btnRead42.Location = New System.Drawing.Point(10, 55)
        Me.btnRead42.Name = "btnRead42"
        Me.btnRead42.Size = New System.Drawing.Size(44, 21)
        Me.btnRead42.TabIndex = 38
        Me.btnRead42.Text = "Read"
        Me.btnRead42.UseVisualStyleBackColor = True
        '
        'btnWrite42
        '
        Me.btnWrite42.Location = New System.Drawing.Point(105, 55)
        Me.btnWrite42.Name = "btnWrite42"
        Me.btnWrite42.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite42.TabIndex = 37
        Me.btnWrite42.Text = "Write"
        Me.btnWrite42.UseVisualStyleBackColor = True
        '
        'gboxVo_BUCK2
        '
        Me.gboxVo_BUCK2.Controls.Add(Me.GroupBox102)
        Me.gboxVo_BUCK2.Controls.Add(Me.GroupBox103)
        Me.gboxVo_BUCK2.Location = New System.Drawing.Point(46, 41)
        Me.gboxVo_BUCK2.Name = "gboxVo_BUCK2"
        Me.gboxVo_BUCK2.Size = New System.Drawing.Size(506, 254)
        Me.gboxVo_BUCK2.TabIndex = 95
        Me.gboxVo_BUCK2.TabStop = False
        Me.gboxVo_BUCK2.Text = "Buck Output"
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.cboVoModeSleep_BUCK2)
        Me.GroupBox102.Controls.Add(Me.Label302)
        Me.GroupBox102.Controls.Add(Me.btnRead41)
        Me.GroupBox102.Controls.Add(Me.btnWrite41)
        Me.GroupBox102.Controls.Add(Me.numUpDnVoSleep_BUCK2)
        Me.GroupBox102.Controls.Add(Me.Label303)
        Me.GroupBox102.Controls.Add(Me.chkAutoWrite_VoSleep_BUCK2)
        Me.GroupBox102.Controls.Add(Me.Label304)
        Me.GroupBox102.Controls.Add(Me.txtVoSleep_BUCK2)
        Me.GroupBox102.Controls.Add(Me.Label305)
        Me.GroupBox102.Controls.Add(Me.Label306)
        Me.GroupBox102.Controls.Add(Me.trkBarVoSleep_BUCK2)
        Me.GroupBox102.Location = New System.Drawing.Point(263, 21)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(236, 225)
        Me.GroupBox102.TabIndex = 46
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "Sleep (Reg 0x29)"
        '
        'cboVoModeSleep_BUCK2
        '
        Me.cboVoModeSleep_BUCK2.Location = New System.Drawing.Point(76, 45)
        Me.cboVoModeSleep_BUCK2.Name = "cboVoModeSleep_BUCK2"
        Me.cboVoModeSleep_BUCK2.Size = New System.Drawing.Size(105, 21)
    End Sub

#End Region

End Class
