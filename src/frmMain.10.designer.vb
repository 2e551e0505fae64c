Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.Panel162.Size = New System.Drawing.Size(160, 24)
        Me.Panel162.TabIndex = 47
        '
        'TextBox121
        '
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Location = New System.Drawing.Point(3, 6)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(85, 13)
        Me.TextBox121.TabIndex = 4
        Me.TextBox121.Text = "MPIO0 I2C OUT"
        '
        'cboMPIOI2Coutput_0
        '
        Me.cboMPIOI2Coutput_0.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_0.Name = "cboMPIOI2Coutput_0"
        Me.cboMPIOI2Coutput_0.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_0.TabIndex = 73
        '
        'Panel163
        '
        Me.Panel163.Controls.Add(Me.TextBox122)
        Me.Panel163.Controls.Add(Me.cboMPIOI2Coutput_1)
        Me.Panel163.Location = New System.Drawing.Point(9, 161)
        Me.Panel163.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(160, 24)
        Me.Panel163.TabIndex = 46
        '
        'TextBox122
        '
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Location = New System.Drawing.Point(3, 6)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(85, 13)
        Me.TextBox122.TabIndex = 4
        Me.TextBox122.Text = "MPIO1 I2C OUT"
        '
        'cboMPIOI2Coutput_1
        '
        Me.cboMPIOI2Coutput_1.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_1.Name = "cboMPIOI2Coutput_1"
        Me.cboMPIOI2Coutput_1.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_1.TabIndex = 72
        '
        'Panel164
        '
        Me.Panel164.Controls.Add(Me.TextBox163)
        Me.Panel164.Controls.Add(Me.cboMPIOI2Coutput_2)
        Me.Panel164.Location = New System.Drawing.Point(9, 138)
        Me.Panel164.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(160, 24)
        Me.Panel164.TabIndex = 45
        '
        'TextBox163
        '
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Location = New System.Drawing.Point(3, 6)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(85, 13)
        Me.TextBox163.TabIndex = 4
        Me.TextBox163.Text = "MPIO2 I2C OUT"
        '
        'cboMPIOI2Coutput_2
        '
        Me.cboMPIOI2Coutput_2.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_2.Name = "cboMPIOI2Coutput_2"
        Me.cboMPIOI2Coutput_2.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_2.TabIndex = 71
        '
        'Panel165
        '
        Me.Panel165.Controls.Add(Me.TextBox164)
        Me.Panel165.Controls.Add(Me.cboMPIOI2Coutput_3)
        Me.Panel165.Location = New System.Drawing.Point(9, 115)
        Me.Panel165.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(160, 24)
        Me.Panel165.TabIndex = 44
        '
        'TextBox164
        '
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.Location = New System.Drawing.Point(3, 6)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(85, 13)
        Me.TextBox164.TabIndex = 4
        Me.TextBox164.Text = "MPIO3 I2C OUT"
        '
        'cboMPIOI2Coutput_3
        '
        Me.cboMPIOI2Coutput_3.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_3.Name = "cboMPIOI2Coutput_3"
        Me.cboMPIOI2Coutput_3.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_3.TabIndex = 70
        '
        'Panel166
        '
        Me.Panel166.Controls.Add(Me.TextBox165)
        Me.Panel166.Controls.Add(Me.cboMPIOI2Coutput_4)
        Me.Panel166.Location = New System.Drawing.Point(9, 92)
        Me.Panel166.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(160, 24)
        Me.Panel166.TabIndex = 39
        '
        'TextBox165
        '
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Location = New System.Drawing.Point(3, 6)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(85, 13)
        Me.TextBox165.TabIndex = 4
        Me.TextBox165.Text = "MPIO4 I2C OUT"
        '
        'cboMPIOI2Coutput_4
        '
        Me.cboMPIOI2Coutput_4.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_4.Name = "cboMPIOI2Coutput_4"
        Me.cboMPIOI2Coutput_4.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_4.TabIndex = 69
        '
        'Panel167
        '
        Me.Panel167.Controls.Add(Me.TextBox166)
        Me.Panel167.Controls.Add(Me.cboMPIOI2Coutput_5)
        Me.Panel167.Location = New System.Drawing.Point(9, 69)
        Me.Panel167.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(160, 24)
        Me.Panel167.TabIndex = 38
        '
        'TextBox166
        '
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Location = New System.Drawing.Point(3, 6)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(85, 13)
        Me.TextBox166.TabIndex = 4
        Me.TextBox166.Text = "MPIO5 I2C OUT"
        '
        'cboMPIOI2Coutput_5
        '
        Me.cboMPIOI2Coutput_5.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_5.Name = "cboMPIOI2Coutput_5"
        Me.cboMPIOI2Coutput_5.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_5.TabIndex = 68
        '
        'Panel168
        '
        Me.Panel168.Controls.Add(Me.TextBox167)
        Me.Panel168.Controls.Add(Me.cboMPIOI2Coutput_6)
        Me.Panel168.Location = New System.Drawing.Point(9, 46)
        Me.Panel168.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(160, 24)
        Me.Panel168.TabIndex = 37
        '
        'TextBox167
        '
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Location = New System.Drawing.Point(3, 6)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(85, 13)
        Me.TextBox167.TabIndex = 4
        Me.TextBox167.Text = "Reserved"
        '
        'cboMPIOI2Coutput_6
        '
        Me.cboMPIOI2Coutput_6.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_6.Name = "cboMPIOI2Coutput_6"
        Me.cboMPIOI2Coutput_6.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_6.TabIndex = 67
        '
        'Panel169
        '
        Me.Panel169.Controls.Add(Me.TextBox168)
        Me.Panel169.Controls.Add(Me.cboMPIOI2Coutput_7)
        Me.Panel169.Location = New System.Drawing.Point(9, 23)
        Me.Panel169.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(160, 24)
        Me.Panel169.TabIndex = 36
        '
        'TextBox168
        '
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Location = New System.Drawing.Point(3, 6)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(85, 13)
        Me.TextBox168.TabIndex = 4
        Me.TextBox168.Text = "Reserved"
        '
        'cboMPIOI2Coutput_7
        '
        Me.cboMPIOI2Coutput_7.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOI2Coutput_7.Name = "cboMPIOI2Coutput_7"
        Me.cboMPIOI2Coutput_7.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOI2Coutput_7.TabIndex = 74
        '
        'gboxMPIO_STATUS
        '
        Me.gboxMPIO_STATUS.Controls.Add(Me.btnRead126)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel170)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel171)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel172)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel173)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel174)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel175)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel176)
        Me.gboxMPIO_STATUS.Controls.Add(Me.Panel177)
        Me.gboxMPIO_STATUS.Location = New System.Drawing.Point(19, 42)
        Me.gboxMPIO_STATUS.Name = "gboxMPIO_STATUS"
        Me.gboxMPIO_STATUS.Size = New System.Drawing.Size(183, 254)
        Me.gboxMPIO_STATUS.TabIndex = 102
        Me.gboxMPIO_STATUS.TabStop = False
        Me.gboxMPIO_STATUS.Text = "MPIO Input Status (Reg 0x7E)"
        '
        'btnRead126
        '
        Me.btnRead126.Location = New System.Drawing.Point(49, 225)
        Me.btnRead126.Name = "btnRead126"
        Me.btnRead126.Size = New System.Drawing.Size(48, 21)
        Me.btnRead126.TabIndex = 49
        Me.btnRead126.Text = "Read"
        Me.btnRead126.UseVisualStyleBackColor = True
        '
        'Panel170
        '
        Me.Panel170.Controls.Add(Me.TextBox169)
        Me.Panel170.Controls.Add(Me.cboMPIOstatus_0)
        Me.Panel170.Location = New System.Drawing.Point(9, 184)
        Me.Panel170.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(160, 24)
        Me.Panel170.TabIndex = 47
        '
        'TextBox169
        '
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Location = New System.Drawing.Point(3, 6)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(85, 13)
        Me.TextBox169.TabIndex = 4
        Me.TextBox169.Text = "MPIO0 Status"
        '
        'cboMPIOstatus_0
        '
        Me.cboMPIOstatus_0.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_0.Name = "cboMPIOstatus_0"
        Me.cboMPIOstatus_0.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_0.TabIndex = 73
        '
        'Panel171
        '
        Me.Panel171.Controls.Add(Me.TextBox170)
        Me.Panel171.Controls.Add(Me.cboMPIOstatus_1)
        Me.Panel171.Location = New System.Drawing.Point(9, 161)
        Me.Panel171.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(160, 24)
        Me.Panel171.TabIndex = 46
        '
        'TextBox170
        '
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.Location = New System.Drawing.Point(3, 6)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(85, 13)
        Me.TextBox170.TabIndex = 4
        Me.TextBox170.Text = "MPIO1 Status"
        '
        'cboMPIOstatus_1
        '
        Me.cboMPIOstatus_1.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_1.Name = "cboMPIOstatus_1"
        Me.cboMPIOstatus_1.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_1.TabIndex = 72
        '
        'Panel172
        '
        Me.Panel172.Controls.Add(Me.TextBox171)
        Me.Panel172.Controls.Add(Me.cboMPIOstatus_2)
        Me.Panel172.Location = New System.Drawing.Point(9, 138)
        Me.Panel172.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(160, 24)
        Me.Panel172.TabIndex = 45
        '
        'TextBox171
        '
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Location = New System.Drawing.Point(3, 6)
        Me.TextBox171.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(85, 13)
        Me.TextBox171.TabIndex = 4
        Me.TextBox171.Text = "MPIO2 Status"
        '
        'cboMPIOstatus_2
        '
        Me.cboMPIOstatus_2.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_2.Name = "cboMPIOstatus_2"
        Me.cboMPIOstatus_2.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_2.TabIndex = 71
        '
        'Panel173
        '
        Me.Panel173.Controls.Add(Me.TextBox172)
        Me.Panel173.Controls.Add(Me.cboMPIOstatus_3)
        Me.Panel173.Location = New System.Drawing.Point(9, 115)
        Me.Panel173.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(160, 24)
        Me.Panel173.TabIndex = 44
        '
        'TextBox172
        '
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Location = New System.Drawing.Point(3, 6)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(85, 13)
        Me.TextBox172.TabIndex = 4
        Me.TextBox172.Text = "MPIO3 Status"
        '
        'cboMPIOstatus_3
        '
        Me.cboMPIOstatus_3.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_3.Name = "cboMPIOstatus_3"
        Me.cboMPIOstatus_3.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_3.TabIndex = 70
        '
        'Panel174
        '
        Me.Panel174.Controls.Add(Me.TextBox173)
        Me.Panel174.Controls.Add(Me.cboMPIOstatus_4)
        Me.Panel174.Location = New System.Drawing.Point(9, 92)
        Me.Panel174.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(160, 24)
        Me.Panel174.TabIndex = 39
        '
        'TextBox173
        '
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Location = New System.Drawing.Point(3, 6)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(85, 13)
        Me.TextBox173.TabIndex = 4
        Me.TextBox173.Text = "MPIO4 Status"
        '
        'cboMPIOstatus_4
        '
        Me.cboMPIOstatus_4.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_4.Name = "cboMPIOstatus_4"
        Me.cboMPIOstatus_4.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_4.TabIndex = 69
        '
        'Panel175
        '
        Me.Panel175.Controls.Add(Me.TextBox174)
        Me.Panel175.Controls.Add(Me.cboMPIOstatus_5)
        Me.Panel175.Location = New System.Drawing.Point(9, 69)
        Me.Panel175.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(160, 24)
        Me.Panel175.TabIndex = 38
        '
        'TextBox174
        '
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Location = New System.Drawing.Point(3, 6)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(85, 13)
        Me.TextBox174.TabIndex = 4
        Me.TextBox174.Text = "MPIO5 Status"
        '
        'cboMPIOstatus_5
        '
        Me.cboMPIOstatus_5.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_5.Name = "cboMPIOstatus_5"
        Me.cboMPIOstatus_5.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_5.TabIndex = 68
        '
        'Panel176
        '
        Me.Panel176.Controls.Add(Me.TextBox175)
        Me.Panel176.Controls.Add(Me.cboMPIOstatus_6)
        Me.Panel176.Location = New System.Drawing.Point(9, 46)
        Me.Panel176.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(160, 24)
        Me.Panel176.TabIndex = 37
        '
        'TextBox175
        '
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Location = New System.Drawing.Point(3, 6)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(85, 13)
        Me.TextBox175.TabIndex = 4
        Me.TextBox175.Text = "Reserved"
        '
        'cboMPIOstatus_6
        '
        Me.cboMPIOstatus_6.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_6.Name = "cboMPIOstatus_6"
        Me.cboMPIOstatus_6.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_6.TabIndex = 67
        '
        'Panel177
        '
        Me.Panel177.Controls.Add(Me.TextBox176)
        Me.Panel177.Controls.Add(Me.cboMPIOstatus_7)
        Me.Panel177.Location = New System.Drawing.Point(9, 23)
        Me.Panel177.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(160, 24)
        Me.Panel177.TabIndex = 36
        '
        'TextBox176
        '
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.Location = New System.Drawing.Point(3, 6)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(85, 13)
        Me.TextBox176.TabIndex = 4
        Me.TextBox176.Text = "Reserved"
        '
        'cboMPIOstatus_7
        '
        Me.cboMPIOstatus_7.Location = New System.Drawing.Point(92, 1)
        Me.cboMPIOstatus_7.Name = "cboMPIOstatus_7"
        Me.cboMPIOstatus_7.Size = New System.Drawing.Size(65, 21)
        Me.cboMPIOstatus_7.TabIndex = 74
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox143)
        Me.TabPage15.Controls.Add(Me.GroupBox139)
        Me.TabPage15.Controls.Add(Me.GroupBox138)
        Me.TabPage15.Controls.Add(Me.GroupBox136)
        Me.TabPage15.Controls.Add(Me.GroupBox77)
        Me.TabPage15.Controls.Add(Me.GroupBox80)
        Me.TabPage15.Controls.Add(Me.GroupBox79)
        Me.TabPage15.Controls.Add(Me.GroupBox78)
        Me.TabPage15.Controls.Add(Me.gboxENABLE_BLOCK)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage15.TabIndex = 37
        Me.TabPage15.Text = "Config 2"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox143
        '
        Me.GroupBox143.Controls.Add(Me.btnRead144)
        Me.GroupBox143.Controls.Add(Me.btnWrite144)
        Me.GroupBox143.Controls.Add(Me.cboPWRON_POL)
        Me.GroupBox143.Controls.Add(Me.Label452)
        Me.GroupBox143.Location = New System.Drawing.Point(1104, 144)
        Me.GroupBox143.Name = "GroupBox143"
        Me.GroupBox143.Size = New System.Drawing.Size(170, 103)
        Me.GroupBox143.TabIndex = 104
        Me.GroupBox143.TabStop = False
        Me.GroupBox143.Text = "PWRON Config (Reg 0x90)"
        '
        'btnRead144
        '
        Me.btnRead144.Location = New System.Drawing.Point(37, 67)
        Me.btnRead144.Name = "btnRead144"
        Me.btnRead144.Size = New System.Drawing.Size(44, 21)
        Me.btnRead144.TabIndex = 38
        Me.btnRead144.Text = "Read"
        Me.btnRead144.UseVisualStyleBackColor = True
        '
        'btnWrite144
        '
        Me.btnWrite144.Location = New System.Drawing.Point(116, 67)
        Me.btnWrite144.Name = "btnWrite144"
        Me.btnWrite144.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite144.TabIndex = 37
        Me.btnWrite144.Text = "Write"
        Me.btnWrite144.UseVisualStyleBackColor = True
        '
        'cboPWRON_POL
        '
        Me.cboPWRON_POL.Location = New System.Drawing.Point(90, 29)
        Me.cboPWRON_POL.Name = "cboPWRON_POL"
        Me.cboPWRON_POL.Size = New System.Drawing.Size(71, 21)
        Me.cboPWRON_POL.TabIndex = 63
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(6, 25)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(49, 26)
        Me.Label452.TabIndex = 10
        Me.Label452.Text = "PWRON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Polarity"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox139
        '
        Me.GroupBox139.Controls.Add(Me.btnRead136)
        Me.GroupBox139.Controls.Add(Me.btnWrite136)
        Me.GroupBox139.Controls.Add(Me.cboSS_PWM_MOD)
        Me.GroupBox139.Controls.Add(Me.Label422)
        Me.GroupBox139.Location = New System.Drawing.Point(1104, 6)
        Me.GroupBox139.Name = "GroupBox139"
        Me.GroupBox139.Size = New System.Drawing.Size(170, 103)
        Me.GroupBox139.TabIndex = 103
        Me.GroupBox139.TabStop = False
        Me.GroupBox139.Text = "Spread Spectrum 3 (Reg 0x88)"
        '
        'btnRead136
        '
        Me.btnRead136.Location = New System.Drawing.Point(37, 67)
        Me.btnRead136.Name = "btnRead136"
        Me.btnRead136.Size = New System.Drawing.Size(44, 21)
        Me.btnRead136.TabIndex = 38
        Me.btnRead136.Text = "Read"
        Me.btnRead136.UseVisualStyleBackColor = True
        '
        'btnWrite136
        '
        Me.btnWrite136.Location = New System.Drawing.Point(116, 67)
        Me.btnWrite136.Name = "btnWrite136"
        Me.btnWrite136.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite136.TabIndex = 37
        Me.btnWrite136.Text = "Write"
        Me.btnWrite136.UseVisualStyleBackColor = True
        '
        'cboSS_PWM_MOD
        '
        Me.cboSS_PWM_MOD.Location = New System.Drawing.Point(90, 29)
        Me.cboSS_PWM_MOD.Name = "cboSS_PWM_MOD"
        Me.cboSS_PWM_MOD.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PWM_MOD.TabIndex = 63
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(6, 25)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(62, 26)
        Me.Label422.TabIndex = 10
        Me.Label422.Text = "SS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PWM MOD"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox138
        '
        Me.GroupBox138.Controls.Add(Me.cboSS_PFMAM_BUCK1)
        Me.GroupBox138.Controls.Add(Me.Label417)
        Me.GroupBox138.Controls.Add(Me.cboSS_PFMAM_BUCK2)
        Me.GroupBox138.Controls.Add(Me.Label418)
        Me.GroupBox138.Controls.Add(Me.cboSS_PFMAM_BUCK3)
        Me.GroupBox138.Controls.Add(Me.Label419)
        Me.GroupBox138.Controls.Add(Me.btnRead135)
        Me.GroupBox138.Controls.Add(Me.btnWrite135)
        Me.GroupBox138.Controls.Add(Me.cboSS_PFMAM_BUCK4)
        Me.GroupBox138.Controls.Add(Me.Label420)
        Me.GroupBox138.Location = New System.Drawing.Point(928, 6)
        Me.GroupBox138.Name = "GroupBox138"
        Me.GroupBox138.Size = New System.Drawing.Size(170, 241)
        Me.GroupBox138.TabIndex = 102
        Me.GroupBox138.TabStop = False
        Me.GroupBox138.Text = "Spread Spectrum 2 (Reg 0x87)"
        '
        'cboSS_PFMAM_BUCK1
        '
        Me.cboSS_PFMAM_BUCK1.Location = New System.Drawing.Point(90, 158)
        Me.cboSS_PFMAM_BUCK1.Name = "cboSS_PFMAM_BUCK1"
        Me.cboSS_PFMAM_BUCK1.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK1.TabIndex = 68
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(6, 153)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(48, 26)
        Me.Label417.TabIndex = 67
        Me.Label417.Text = "Buck1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSS_PFMAM_BUCK2
        '
        Me.cboSS_PFMAM_BUCK2.Location = New System.Drawing.Point(90, 115)
        Me.cboSS_PFMAM_BUCK2.Name = "cboSS_PFMAM_BUCK2"
        Me.cboSS_PFMAM_BUCK2.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK2.TabIndex = 66
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(6, 110)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(48, 26)
        Me.Label418.TabIndex = 65
        Me.Label418.Text = "Buck2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSS_PFMAM_BUCK3
        '
        Me.cboSS_PFMAM_BUCK3.Location = New System.Drawing.Point(90, 72)
        Me.cboSS_PFMAM_BUCK3.Name = "cboSS_PFMAM_BUCK3"
        Me.cboSS_PFMAM_BUCK3.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK3.TabIndex = 64
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(6, 67)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(48, 26)
        Me.Label419.TabIndex = 40
        Me.Label419.Text = "Buck3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead135
        '
        Me.btnRead135.Location = New System.Drawing.Point(34, 203)
        Me.btnRead135.Name = "btnRead135"
        Me.btnRead135.Size = New System.Drawing.Size(44, 21)
        Me.btnRead135.TabIndex = 38
        Me.btnRead135.Text = "Read"
        Me.btnRead135.UseVisualStyleBackColor = True
        '
        'btnWrite135
        '
        Me.btnWrite135.Location = New System.Drawing.Point(113, 203)
        Me.btnWrite135.Name = "btnWrite135"
        Me.btnWrite135.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite135.TabIndex = 37
        Me.btnWrite135.Text = "Write"
        Me.btnWrite135.UseVisualStyleBackColor = True
        '
        'cboSS_PFMAM_BUCK4
        '
        Me.cboSS_PFMAM_BUCK4.Location = New System.Drawing.Point(90, 29)
        Me.cboSS_PFMAM_BUCK4.Name = "cboSS_PFMAM_BUCK4"
        Me.cboSS_PFMAM_BUCK4.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK4.TabIndex = 63
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(6, 24)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(48, 26)
        Me.Label420.TabIndex = 10
        Me.Label420.Text = "Buck4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox136
        '
        Me.GroupBox136.Controls.Add(Me.cboSS_PFMAM_BUCK5)
        Me.GroupBox136.Controls.Add(Me.Label416)
        Me.GroupBox136.Controls.Add(Me.cboSS_PFMAM_BUCK6)
        Me.GroupBox136.Controls.Add(Me.Label409)
        Me.GroupBox136.Controls.Add(Me.cboSS_PWM_AM)
        Me.GroupBox136.Controls.Add(Me.Label410)
        Me.GroupBox136.Controls.Add(Me.btnRead134)
        Me.GroupBox136.Controls.Add(Me.btnWrite134)
        Me.GroupBox136.Controls.Add(Me.cboSS_FreqSS)
        Me.GroupBox136.Controls.Add(Me.Label415)
        Me.GroupBox136.Location = New System.Drawing.Point(752, 6)
        Me.GroupBox136.Name = "GroupBox136"
        Me.GroupBox136.Size = New System.Drawing.Size(170, 241)
        Me.GroupBox136.TabIndex = 101
        Me.GroupBox136.TabStop = False
        Me.GroupBox136.Text = "Spread Spectrum 1 (Reg 0x86)"
        '
        'cboSS_PFMAM_BUCK5
        '
        Me.cboSS_PFMAM_BUCK5.Location = New System.Drawing.Point(90, 158)
        Me.cboSS_PFMAM_BUCK5.Name = "cboSS_PFMAM_BUCK5"
        Me.cboSS_PFMAM_BUCK5.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK5.TabIndex = 68
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(6, 154)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(48, 26)
        Me.Label416.TabIndex = 67
        Me.Label416.Text = "Buck5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSS_PFMAM_BUCK6
        '
        Me.cboSS_PFMAM_BUCK6.Location = New System.Drawing.Point(90, 115)
        Me.cboSS_PFMAM_BUCK6.Name = "cboSS_PFMAM_BUCK6"
        Me.cboSS_PFMAM_BUCK6.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PFMAM_BUCK6.TabIndex = 66
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(6, 110)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(48, 26)
        Me.Label409.TabIndex = 65
        Me.Label409.Text = "Buck6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PFM AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSS_PWM_AM
        '
        Me.cboSS_PWM_AM.Location = New System.Drawing.Point(90, 72)
        Me.cboSS_PWM_AM.Name = "cboSS_PWM_AM"
        Me.cboSS_PWM_AM.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_PWM_AM.TabIndex = 64
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(6, 77)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(53, 13)
        Me.Label410.TabIndex = 40
        Me.Label410.Text = "PWM AM"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead134
        '
        Me.btnRead134.Location = New System.Drawing.Point(34, 203)
        Me.btnRead134.Name = "btnRead134"
        Me.btnRead134.Size = New System.Drawing.Size(44, 21)
        Me.btnRead134.TabIndex = 38
        Me.btnRead134.Text = "Read"
        Me.btnRead134.UseVisualStyleBackColor = True
        '
        'btnWrite134
        '
        Me.btnWrite134.Location = New System.Drawing.Point(113, 203)
        Me.btnWrite134.Name = "btnWrite134"
        Me.btnWrite134.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite134.TabIndex = 37
        Me.btnWrite134.Text = "Write"
        Me.btnWrite134.UseVisualStyleBackColor = True
        '
        'cboSS_FreqSS
        '
        Me.cboSS_FreqSS.Location = New System.Drawing.Point(90, 29)
        Me.cboSS_FreqSS.Name = "cboSS_FreqSS"
        Me.cboSS_FreqSS.Size = New System.Drawing.Size(71, 21)
        Me.cboSS_FreqSS.TabIndex = 63
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(6, 32)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(45, 13)
        Me.Label415.TabIndex = 10
        Me.Label415.Text = "Freq SS"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.cboShtDnOption_BUCK)
        Me.GroupBox77.Controls.Add(Me.Label218)
        Me.GroupBox77.Controls.Add(Me.btnRead137)
        Me.GroupBox77.Controls.Add(Me.btnWrite137)
        Me.GroupBox77.Controls.Add(Me.cboShtDnOption_LDO)
        Me.GroupBox77.Controls.Add(Me.Label228)
        Me.GroupBox77.Location = New System.Drawing.Point(548, 172)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Size = New System.Drawing.Size(170, 162)
        Me.GroupBox77.TabIndex = 100
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "Shutdown (Reg 0x89)"
        '
        'cboShtDnOption_BUCK
        '
        Me.cboShtDnOption_BUCK.Location = New System.Drawing.Point(90, 81)
        Me.cboShtDnOption_BUCK.Name = "cboShtDnOption_BUCK"
        Me.cboShtDnOption_BUCK.Size = New System.Drawing.Size(71, 21)
        Me.cboShtDnOption_BUCK.TabIndex = 64
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(6, 77)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(66, 26)
        Me.Label218.TabIndex = 40
        Me.Label218.Text = "Shutdown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Buck"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead137
        '
        Me.btnRead137.Location = New System.Drawing.Point(37, 127)
        Me.btnRead137.Name = "btnRead137"
        Me.btnRead137.Size = New System.Drawing.Size(44, 21)
        Me.btnRead137.TabIndex = 38
        Me.btnRead137.Text = "Read"
        Me.btnRead137.UseVisualStyleBackColor = True
        '
        'btnWrite137
        '
        Me.btnWrite137.Location = New System.Drawing.Point(116, 127)
        Me.btnWrite137.Name = "btnWrite137"
        Me.btnWrite137.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite137.TabIndex = 37
        Me.btnWrite137.Text = "Write"
        Me.btnWrite137.UseVisualStyleBackColor = True
        '
        'cboShtDnOption_LDO
        '
        Me.cboShtDnOption_LDO.Location = New System.Drawing.Point(90, 29)
        Me.cboShtDnOption_LDO.Name = "cboShtDnOption_LDO"
        Me.cboShtDnOption_LDO.Size = New System.Drawing.Size(71, 21)
        Me.cboShtDnOption_LDO.TabIndex = 63
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(6, 25)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(63, 26)
        Me.Label228.TabIndex = 10
        Me.Label228.Text = "Shutdown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option LDO"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.cboColdReset_Delay)
        Me.GroupBox80.Controls.Add(Me.Label223)
        Me.GroupBox80.Controls.Add(Me.btnRead113)
        Me.GroupBox80.Controls.Add(Me.btnWrite113)
        Me.GroupBox80.Controls.Add(Me.cboVIO_Timeout)
        Me.GroupBox80.Controls.Add(Me.Label227)
        Me.GroupBox80.Location = New System.Drawing.Point(548, 6)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(170, 162)
        Me.GroupBox80.TabIndex = 99
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "Config 3 (Reg 0x71)"
        '
        'cboColdReset_Delay
        '
        Me.cboColdReset_Delay.Location = New System.Drawing.Point(90, 81)
        Me.cboColdReset_Delay.Name = "cboColdReset_Delay"
        Me.cboColdReset_Delay.Size = New System.Drawing.Size(71, 21)
        Me.cboColdReset_Delay.TabIndex = 64
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(6, 77)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(59, 26)
        Me.Label223.TabIndex = 40
        Me.Label223.Text = "Cold Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead113
        '
        Me.btnRead113.Location = New System.Drawing.Point(34, 129)
        Me.btnRead113.Name = "btnRead113"
        Me.btnRead113.Size = New System.Drawing.Size(44, 21)
        Me.btnRead113.TabIndex = 38
        Me.btnRead113.Text = "Read"
        Me.btnRead113.UseVisualStyleBackColor = True
        '
        'btnWrite113
        '
        Me.btnWrite113.Location = New System.Drawing.Point(113, 129)
        Me.btnWrite113.Name = "btnWrite113"
        Me.btnWrite113.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite113.TabIndex = 37
        Me.btnWrite113.Text = "Write"
        Me.btnWrite113.UseVisualStyleBackColor = True
        '
        'cboVIO_Timeout
        '
        Me.cboVIO_Timeout.Location = New System.Drawing.Point(90, 29)
        Me.cboVIO_Timeout.Name = "cboVIO_Timeout"
        Me.cboVIO_Timeout.Size = New System.Drawing.Size(71, 21)
        Me.cboVIO_Timeout.TabIndex = 63
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(6, 25)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(45, 26)
        Me.Label227.TabIndex = 10
        Me.Label227.Text = "VIO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Timeout"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.cboPWRON_HoldPeriod)
        Me.GroupBox79.Controls.Add(Me.Label224)
        Me.GroupBox79.Controls.Add(Me.cboSleepToDPFM_Delay)
        Me.GroupBox79.Controls.Add(Me.Label225)
        Me.GroupBox79.Controls.Add(Me.btnRead112)
        Me.GroupBox79.Controls.Add(Me.btnWrite112)
        Me.GroupBox79.Controls.Add(Me.cboVCCBAT)
        Me.GroupBox79.Controls.Add(Me.Label226)
        Me.GroupBox79.Location = New System.Drawing.Point(372, 6)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(170, 241)
        Me.GroupBox79.TabIndex = 98
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "Config 2 (Reg 0x70)"
        '
        'cboPWRON_HoldPeriod
        '
        Me.cboPWRON_HoldPeriod.Location = New System.Drawing.Point(90, 133)
        Me.cboPWRON_HoldPeriod.Name = "cboPWRON_HoldPeriod"
        Me.cboPWRON_HoldPeriod.Size = New System.Drawing.Size(71, 21)
        Me.cboPWRON_HoldPeriod.TabIndex = 66
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(6, 129)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(74, 26)
        Me.Label224.TabIndex = 65
        Me.Label224.Text = "PWRON Hold" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Period" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSleepToDPFM_Delay
        '
        Me.cboSleepToDPFM_Delay.Location = New System.Drawing.Point(90, 81)
        Me.cboSleepToDPFM_Delay.Name = "cboSleepToDPFM_Delay"
        Me.cboSleepToDPFM_Delay.Size = New System.Drawing.Size(71, 21)
        Me.cboSleepToDPFM_Delay.TabIndex = 64
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(6, 77)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(79, 26)
        Me.Label225.TabIndex = 40
        Me.Label225.Text = "Sleep to DPFM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead112
        '
        Me.btnRead112.Location = New System.Drawing.Point(34, 203)
        Me.btnRead112.Name = "btnRead112"
        Me.btnRead112.Size = New System.Drawing.Size(44, 21)
        Me.btnRead112.TabIndex = 38
        Me.btnRead112.Text = "Read"
        Me.btnRead112.UseVisualStyleBackColor = True
        '
        'btnWrite112
        '
        Me.btnWrite112.Location = New System.Drawing.Point(113, 203)
        Me.btnWrite112.Name = "btnWrite112"
        Me.btnWrite112.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite112.TabIndex = 37
        Me.btnWrite112.Text = "Write"
        Me.btnWrite112.UseVisualStyleBackColor = True
        '
        'cboVCCBAT
        '
        Me.cboVCCBAT.Location = New System.Drawing.Point(90, 29)
        Me.cboVCCBAT.Name = "cboVCCBAT"
        Me.cboVCCBAT.Size = New System.Drawing.Size(71, 21)
        Me.cboVCCBAT.TabIndex = 63
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(6, 32)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(49, 13)
        Me.Label226.TabIndex = 10
        Me.Label226.Text = "VCCBAT"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.cboPWRON)
        Me.GroupBox78.Controls.Add(Me.Label201)
        Me.GroupBox78.Controls.Add(Me.cboAVDD_UVLO)
        Me.GroupBox78.Controls.Add(Me.Label196)
        Me.GroupBox78.Controls.Add(Me.cboBk1_HighCurr_Thresh)
        Me.GroupBox78.Controls.Add(Me.Label198)
        Me.GroupBox78.Controls.Add(Me.cboTWarn_Thresh)
        Me.GroupBox78.Controls.Add(Me.Label199)
        Me.GroupBox78.Controls.Add(Me.btnRead111)
        Me.GroupBox78.Controls.Add(Me.btnWrite111)
        Me.GroupBox78.Controls.Add(Me.cboICharge)
        Me.GroupBox78.Controls.Add(Me.Label200)
        Me.GroupBox78.Location = New System.Drawing.Point(196, 6)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Size = New System.Drawing.Size(170, 241)
        Me.GroupBox78.TabIndex = 97
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Config 1 (Reg 0x6F)"
        '
        'cboPWRON
        '
        Me.cboPWRON.Location = New System.Drawing.Point(90, 165)
        Me.cboPWRON.Name = "cboPWRON"
        Me.cboPWRON.Size = New System.Drawing.Size(71, 21)
        Me.cboPWRON.TabIndex = 70
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(6, 168)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(82, 13)
        Me.Label201.TabIndex = 69
        Me.Label201.Text = "PWRON Config" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAVDD_UVLO
        '
        Me.cboAVDD_UVLO.Location = New System.Drawing.Point(90, 131)
        Me.cboAVDD_UVLO.Name = "cboAVDD_UVLO"
        Me.cboAVDD_UVLO.Size = New System.Drawing.Size(71, 21)
        Me.cboAVDD_UVLO.TabIndex = 68
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(6, 127)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(70, 26)
        Me.Label196.TabIndex = 67
        Me.Label196.Text = "AVDD UVPD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Config" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBk1_HighCurr_Thresh
        '
        Me.cboBk1_HighCurr_Thresh.Location = New System.Drawing.Point(90, 97)
        Me.cboBk1_HighCurr_Thresh.Name = "cboBk1_HighCurr_Thresh"
        Me.cboBk1_HighCurr_Thresh.Size = New System.Drawing.Size(71, 21)
        Me.cboBk1_HighCurr_Thresh.TabIndex = 66
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(6, 93)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(77, 26)
        Me.Label198.TabIndex = 65
        Me.Label198.Text = "Buck1 High " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current Thresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTWarn_Thresh
        '
        Me.cboTWarn_Thresh.Location = New System.Drawing.Point(90, 63)
        Me.cboTWarn_Thresh.Name = "cboTWarn_Thresh"
        Me.cboTWarn_Thresh.Size = New System.Drawing.Size(71, 21)
        Me.cboTWarn_Thresh.TabIndex = 64
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(6, 59)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(77, 26)
        Me.Label199.TabIndex = 40
        Me.Label199.Text = "Temp Warning" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threshold"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead111
        '
        Me.btnRead111.Location = New System.Drawing.Point(34, 203)
        Me.btnRead111.Name = "btnRead111"
        Me.btnRead111.Size = New System.Drawing.Size(44, 21)
        Me.btnRead111.TabIndex = 38
        Me.btnRead111.Text = "Read"
        Me.btnRead111.UseVisualStyleBackColor = True
        '
        'btnWrite111
        '
        Me.btnWrite111.Location = New System.Drawing.Point(113, 203)
        Me.btnWrite111.Name = "btnWrite111"
        Me.btnWrite111.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite111.TabIndex = 37
        Me.btnWrite111.Text = "Write"
        Me.btnWrite111.UseVisualStyleBackColor = True
        '
        'cboICharge
        '
        Me.cboICharge.Location = New System.Drawing.Point(90, 29)
        Me.cboICharge.Name = "cboICharge"
        Me.cboICharge.Size = New System.Drawing.Size(71, 21)
        Me.cboICharge.TabIndex = 63
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(6, 25)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(78, 26)
        Me.Label200.TabIndex = 10
        Me.Label200.Text = "Charge Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gboxENABLE_BLOCK
        '
        Me.gboxENABLE_BLOCK.Controls.Add(Me.btnRead108)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.btnWrite108)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel10)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel67)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel68)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel69)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel70)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel71)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel72)
        Me.gboxENABLE_BLOCK.Controls.Add(Me.Panel73)
        Me.gboxENABLE_BLOCK.Location = New System.Drawing.Point(7, 6)
        Me.gboxENABLE_BLOCK.Name = "gboxENABLE_BLOCK"
        Me.gboxENABLE_BLOCK.Size = New System.Drawing.Size(183, 254)
        Me.gboxENABLE_BLOCK.TabIndex = 69
        Me.gboxENABLE_BLOCK.TabStop = False
        Me.gboxENABLE_BLOCK.Text = "Block Enable  (Reg 0x6C)"
        '
        'btnRead108
        '
        Me.btnRead108.Location = New System.Drawing.Point(49, 225)
        Me.btnRead108.Name = "btnRead108"
        Me.btnRead108.Size = New System.Drawing.Size(48, 21)
        Me.btnRead108.TabIndex = 49
        Me.btnRead108.Text = "Read"
        Me.btnRead108.UseVisualStyleBackColor = True
        '
        'btnWrite108
        '
        Me.btnWrite108.Location = New System.Drawing.Point(109, 225)
        Me.btnWrite108.Name = "btnWrite108"
        Me.btnWrite108.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite108.TabIndex = 48
        Me.btnWrite108.Text = "Write"
        Me.btnWrite108.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TextBox10)
        Me.Panel10.Controls.Add(Me.cboRegENblock_0)
        Me.Panel10.Location = New System.Drawing.Point(9, 184)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(160, 24)
        Me.Panel10.TabIndex = 47
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Location = New System.Drawing.Point(3, 6)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(85, 13)
        Me.TextBox10.TabIndex = 4
        Me.TextBox10.Text = "CRST Fault"
        '
        'cboRegENblock_0
        '
        Me.cboRegENblock_0.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_0.Name = "cboRegENblock_0"
        Me.cboRegENblock_0.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_0.TabIndex = 73
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.TextBox13)
        Me.Panel67.Controls.Add(Me.cboRegENblock_1)
        Me.Panel67.Location = New System.Drawing.Point(9, 161)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(160, 24)
        Me.Panel67.TabIndex = 46
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Location = New System.Drawing.Point(3, 6)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(85, 13)
        Me.TextBox13.TabIndex = 4
        Me.TextBox13.Text = "WD RST"
        '
        'cboRegENblock_1
        '
        Me.cboRegENblock_1.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_1.Name = "cboRegENblock_1"
        Me.cboRegENblock_1.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_1.TabIndex = 72
        '
        'Panel68
        '
        Me.Panel68.Controls.Add(Me.TextBox14)
        Me.Panel68.Controls.Add(Me.cboRegENblock_2)
        Me.Panel68.Location = New System.Drawing.Point(9, 138)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(160, 24)
        Me.Panel68.TabIndex = 45
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Location = New System.Drawing.Point(3, 6)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(85, 13)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.Text = "WD PD"
        '
        'cboRegENblock_2
        '
        Me.cboRegENblock_2.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_2.Name = "cboRegENblock_2"
        Me.cboRegENblock_2.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_2.TabIndex = 71
        '
        'Panel69
        '
        Me.Panel69.Controls.Add(Me.TextBox68)
        Me.Panel69.Controls.Add(Me.cboRegENblock_3)
        Me.Panel69.Location = New System.Drawing.Point(9, 115)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(160, 24)
        Me.Panel69.TabIndex = 44
        '
        'TextBox68
        '
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Location = New System.Drawing.Point(3, 6)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(85, 13)
        Me.TextBox68.TabIndex = 4
        Me.TextBox68.Text = "WD"
        '
        'cboRegENblock_3
        '
        Me.cboRegENblock_3.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_3.Name = "cboRegENblock_3"
        Me.cboRegENblock_3.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_3.TabIndex = 70
        '
        'Panel70
        '
        Me.Panel70.Controls.Add(Me.TextBox69)
        Me.Panel70.Controls.Add(Me.cboRegENblock_4)
        Me.Panel70.Location = New System.Drawing.Point(9, 92)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(160, 24)
        Me.Panel70.TabIndex = 39
        '
        'TextBox69
        '
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Location = New System.Drawing.Point(3, 6)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(85, 13)
        Me.TextBox69.TabIndex = 4
        Me.TextBox69.Text = "CCBAT Comp"
        '
        'cboRegENblock_4
        '
        Me.cboRegENblock_4.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_4.Name = "cboRegENblock_4"
        Me.cboRegENblock_4.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_4.TabIndex = 69
        '
        'Panel71
        '
        Me.Panel71.Controls.Add(Me.TextBox70)
        Me.Panel71.Controls.Add(Me.cboRegENblock_5)
        Me.Panel71.Location = New System.Drawing.Point(9, 69)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(160, 24)
        Me.Panel71.TabIndex = 38
        '
        'TextBox70
        '
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Location = New System.Drawing.Point(3, 6)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(85, 13)
        Me.TextBox70.TabIndex = 4
        Me.TextBox70.Text = "CC Charger"
        '
        'cboRegENblock_5
        '
        Me.cboRegENblock_5.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_5.Name = "cboRegENblock_5"
        Me.cboRegENblock_5.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_5.TabIndex = 68
        '
        'Panel72
        '
        Me.Panel72.Controls.Add(Me.TextBox71)
        Me.Panel72.Controls.Add(Me.cboRegENblock_6)
        Me.Panel72.Location = New System.Drawing.Point(9, 46)
        Me.Panel72.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(160, 24)
        Me.Panel72.TabIndex = 37
        '
        'TextBox71
        '
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Location = New System.Drawing.Point(3, 6)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(85, 13)
        Me.TextBox71.TabIndex = 4
        Me.TextBox71.Text = "RTC"
        '
        'cboRegENblock_6
        '
        Me.cboRegENblock_6.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_6.Name = "cboRegENblock_6"
        Me.cboRegENblock_6.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_6.TabIndex = 67
        '
        'Panel73
        '
        Me.Panel73.Controls.Add(Me.TextBox72)
        Me.Panel73.Controls.Add(Me.cboRegENblock_7)
        Me.Panel73.Location = New System.Drawing.Point(9, 23)
        Me.Panel73.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(160, 24)
        Me.Panel73.TabIndex = 36
        '
        'TextBox72
        '
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Location = New System.Drawing.Point(3, 6)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(85, 13)
        Me.TextBox72.TabIndex = 4
        Me.TextBox72.Text = "Sleep State"
        '
        'cboRegENblock_7
        '
        Me.cboRegENblock_7.Location = New System.Drawing.Point(92, 1)
        Me.cboRegENblock_7.Name = "cboRegENblock_7"
        Me.cboRegENblock_7.Size = New System.Drawing.Size(65, 21)
        Me.cboRegENblock_7.TabIndex = 74
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.chk_HourFormat)
        Me.TabPage9.Controls.Add(Me.chk_SyncDate)
        Me.TabPage9.Controls.Add(Me.btnSyncRTC)
        Me.TabPage9.Controls.Add(Me.btnWriteAllRTCReg)
        Me.TabPage9.Controls.Add(Me.btnReadAllRTCReg)
        Me.TabPage9.Controls.Add(Me.gboxRTC_UserReg2)
        Me.TabPage9.Controls.Add(Me.gboxRTC_UserReg1)
        Me.TabPage9.Controls.Add(Me.gboxRTC_Interrupt)
        Me.TabPage9.Controls.Add(Me.gboxRTC_AnalogTrm)
        Me.TabPage9.Controls.Add(Me.GroupBox22)
        Me.TabPage9.Controls.Add(Me.gboxAlarm_DDMMYY)
        Me.TabPage9.Controls.Add(Me.GroupBox53)
        Me.TabPage9.Controls.Add(Me.gboxRTC_Setup)
        Me.TabPage9.Controls.Add(Me.gboxRTC_DDMMYY)
        Me.TabPage9.Controls.Add(Me.gboxRTC_Time)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage9.TabIndex = 42
        Me.TabPage9.Text = "RTC"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'chk_HourFormat
        '
        Me.chk_HourFormat.AutoSize = True
        Me.chk_HourFormat.Location = New System.Drawing.Point(840, 301)
        Me.chk_HourFormat.Name = "chk_HourFormat"
        Me.chk_HourFormat.Size = New System.Drawing.Size(79, 17)
        Me.chk_HourFormat.TabIndex = 182
        Me.chk_HourFormat.Text = "24hr format"
        Me.chk_HourFormat.UseVisualStyleBackColor = True
        '
        'chk_SyncDate
        '
        Me.chk_SyncDate.AutoSize = True
        Me.chk_SyncDate.Location = New System.Drawing.Point(840, 282)
        Me.chk_SyncDate.Name = "chk_SyncDate"
        Me.chk_SyncDate.Size = New System.Drawing.Size(76, 17)
        Me.chk_SyncDate.TabIndex = 181
        Me.chk_SyncDate.Text = "Sync Date"
        Me.chk_SyncDate.UseVisualStyleBackColor = True
        '
        'btnSyncRTC
        '
        Me.btnSyncRTC.Location = New System.Drawing.Point(752, 282)
        Me.btnSyncRTC.Name = "btnSyncRTC"
        Me.btnSyncRTC.Size = New System.Drawing.Size(82, 38)
        Me.btnSyncRTC.TabIndex = 180
        Me.btnSyncRTC.Text = "Sync RTC to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sys Clk"
        Me.btnSyncRTC.UseVisualStyleBackColor = True
        '
        'btnWriteAllRTCReg
        '
        Me.btnWriteAllRTCReg.Location = New System.Drawing.Point(981, 282)
        Me.btnWriteAllRTCReg.Name = "btnWriteAllRTCReg"
        Me.btnWriteAllRTCReg.Size = New System.Drawing.Size(55, 38)
        Me.btnWriteAllRTCReg.TabIndex = 179
        Me.btnWriteAllRTCReg.Text = "Write All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RTC"
        Me.btnWriteAllRTCReg.UseVisualStyleBackColor = True
        '
        'btnReadAllRTCReg
        '
        Me.btnReadAllRTCReg.Location = New System.Drawing.Point(920, 282)
        Me.btnReadAllRTCReg.Name = "btnReadAllRTCReg"
        Me.btnReadAllRTCReg.Size = New System.Drawing.Size(55, 38)
        Me.btnReadAllRTCReg.TabIndex = 178
        Me.btnReadAllRTCReg.Text = "Read All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RTC"
        Me.btnReadAllRTCReg.UseVisualStyleBackColor = True
        '
        'gboxRTC_UserReg2
        '
        Me.gboxRTC_UserReg2.Controls.Add(Me.btnRead19)
        Me.gboxRTC_UserReg2.Controls.Add(Me.btnWrite19)
        Me.gboxRTC_UserReg2.Controls.Add(Me.numUpDnRTC_UserReg2)
        Me.gboxRTC_UserReg2.Location = New System.Drawing.Point(883, 202)
        Me.gboxRTC_UserReg2.Name = "gboxRTC_UserReg2"
        Me.gboxRTC_UserReg2.Size = New System.Drawing.Size(153, 67)
        Me.gboxRTC_UserReg2.TabIndex = 177
        Me.gboxRTC_UserReg2.TabStop = False
        Me.gboxRTC_UserReg2.Text = "User2 (Reg 0x13)"
        '
        'btnRead19
        '
        Me.btnRead19.Location = New System.Drawing.Point(99, 12)
        Me.btnRead19.Name = "btnRead19"
        Me.btnRead19.Size = New System.Drawing.Size(48, 21)
        Me.btnRead19.TabIndex = 126
        Me.btnRead19.Text = "Read"
        Me.btnRead19.UseVisualStyleBackColor = True
        '
        'btnWrite19
        '
        Me.btnWrite19.Location = New System.Drawing.Point(99, 39)
        Me.btnWrite19.Name = "btnWrite19"
        Me.btnWrite19.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite19.TabIndex = 125
        Me.btnWrite19.Text = "Write"
        Me.btnWrite19.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_UserReg2
        '
        Me.numUpDnRTC_UserReg2.Hexadecimal = True
        Me.numUpDnRTC_UserReg2.Location = New System.Drawing.Point(21, 30)
        Me.numUpDnRTC_UserReg2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnRTC_UserReg2.Name = "numUpDnRTC_UserReg2"
        Me.numUpDnRTC_UserReg2.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnRTC_UserReg2.TabIndex = 124
        Me.numUpDnRTC_UserReg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_UserReg1
        '
        Me.gboxRTC_UserReg1.Controls.Add(Me.btnRead18)
        Me.gboxRTC_UserReg1.Controls.Add(Me.btnWrite18)
        Me.gboxRTC_UserReg1.Controls.Add(Me.numUpDnRTC_UserReg1)
        Me.gboxRTC_UserReg1.Location = New System.Drawing.Point(882, 132)
        Me.gboxRTC_UserReg1.Name = "gboxRTC_UserReg1"
        Me.gboxRTC_UserReg1.Size = New System.Drawing.Size(153, 67)
        Me.gboxRTC_UserReg1.TabIndex = 176
        Me.gboxRTC_UserReg1.TabStop = False
        Me.gboxRTC_UserReg1.Text = "User1 (Reg 0x12)"
        '
        'btnRead18
        '
        Me.btnRead18.Location = New System.Drawing.Point(99, 12)
        Me.btnRead18.Name = "btnRead18"
        Me.btnRead18.Size = New System.Drawing.Size(48, 21)
        Me.btnRead18.TabIndex = 126
        Me.btnRead18.Text = "Read"
    End Sub

End Class
