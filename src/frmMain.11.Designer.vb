Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.btnRead18.UseVisualStyleBackColor = True
        Me.btnWrite18.Location = New System.Drawing.Point(99, 39)
        Me.btnWrite18.Name = "btnWrite18"
        Me.btnWrite18.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite18.TabIndex = 125
        Me.btnWrite18.Text = "Write"
        Me.btnWrite18.UseVisualStyleBackColor = True
        Me.numUpDnRTC_UserReg1.Hexadecimal = True
        Me.numUpDnRTC_UserReg1.Location = New System.Drawing.Point(21, 30)
        Me.numUpDnRTC_UserReg1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnRTC_UserReg1.Name = "numUpDnRTC_UserReg1"
        Me.numUpDnRTC_UserReg1.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnRTC_UserReg1.TabIndex = 124
        Me.numUpDnRTC_UserReg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gboxRTC_Interrupt.Controls.Add(Me.cboRTC_Fout)
        Me.gboxRTC_Interrupt.Controls.Add(Me.Label7)
        Me.gboxRTC_Interrupt.Controls.Add(Me.cboRTC_FoutIRQ)
        Me.gboxRTC_Interrupt.Controls.Add(Me.Label21)
        Me.gboxRTC_Interrupt.Controls.Add(Me.cboRTC_LPMode)
        Me.gboxRTC_Interrupt.Controls.Add(Me.Label24)
        Me.gboxRTC_Interrupt.Controls.Add(Me.cboRTC_AlarmFunction)
        Me.gboxRTC_Interrupt.Controls.Add(Me.Label26)
        Me.gboxRTC_Interrupt.Controls.Add(Me.btnRead8)
        Me.gboxRTC_Interrupt.Controls.Add(Me.btnWrite8)
        Me.gboxRTC_Interrupt.Controls.Add(Me.cboRTC_IntMode)
        Me.gboxRTC_Interrupt.Controls.Add(Me.Label28)
        Me.gboxRTC_Interrupt.Location = New System.Drawing.Point(1041, 170)
        Me.gboxRTC_Interrupt.Name = "gboxRTC_Interrupt"
        Me.gboxRTC_Interrupt.Size = New System.Drawing.Size(240, 158)
        Me.gboxRTC_Interrupt.TabIndex = 175
        Me.gboxRTC_Interrupt.TabStop = False
        Me.gboxRTC_Interrupt.Text = "RTC Interrupt (Reg 0x08)"
        Me.cboRTC_Fout.Location = New System.Drawing.Point(101, 78)
        Me.cboRTC_Fout.Name = "cboRTC_Fout"
        Me.cboRTC_Fout.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_Fout.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(100, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Freq Output"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_FoutIRQ
        '
        Me.cboRTC_FoutIRQ.Location = New System.Drawing.Point(101, 32)
        Me.cboRTC_FoutIRQ.Name = "cboRTC_FoutIRQ"
        Me.cboRTC_FoutIRQ.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_FoutIRQ.TabIndex = 68
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(100, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "Freq/IRQ"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_LPMode
        '
        Me.cboRTC_LPMode.Location = New System.Drawing.Point(13, 129)
        Me.cboRTC_LPMode.Name = "cboRTC_LPMode"
        Me.cboRTC_LPMode.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_LPMode.TabIndex = 66
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 65
        Me.Label24.Text = "Low Power Mode"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_AlarmFunction
        '
        Me.cboRTC_AlarmFunction.Location = New System.Drawing.Point(13, 78)
        Me.cboRTC_AlarmFunction.Name = "cboRTC_AlarmFunction"
        Me.cboRTC_AlarmFunction.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_AlarmFunction.TabIndex = 64
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 62)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 13)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "Alarm Function"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(183, 62)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8.TabIndex = 38
        Me.btnRead8.Text = "Read"
        Me.btnRead8.UseVisualStyleBackColor = True
        '
        'btnWrite8
        '
        Me.btnWrite8.Location = New System.Drawing.Point(181, 91)
        Me.btnWrite8.Name = "btnWrite8"
        Me.btnWrite8.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8.TabIndex = 37
        Me.btnWrite8.Text = "Write"
        Me.btnWrite8.UseVisualStyleBackColor = True
        '
        'cboRTC_IntMode
        '
        Me.cboRTC_IntMode.Location = New System.Drawing.Point(13, 32)
        Me.cboRTC_IntMode.Name = "cboRTC_IntMode"
        Me.cboRTC_IntMode.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_IntMode.TabIndex = 63
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Interrupt"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gboxRTC_AnalogTrm
        '
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.Label30)
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.cboRTC_AnaTrim)
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.Label32)
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.cboRTC_BattAnaTrim)
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.btnRead10)
        Me.gboxRTC_AnalogTrm.Controls.Add(Me.btnWrite10)
        Me.gboxRTC_AnalogTrm.Location = New System.Drawing.Point(8, 273)
        Me.gboxRTC_AnalogTrm.Name = "gboxRTC_AnalogTrm"
        Me.gboxRTC_AnalogTrm.Size = New System.Drawing.Size(484, 55)
        Me.gboxRTC_AnalogTrm.TabIndex = 174
        Me.gboxRTC_AnalogTrm.TabStop = False
        Me.gboxRTC_AnalogTrm.Text = "Analog Trim  (Reg 0x0A)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(205, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "ATR"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_AnaTrim
        '
        Me.cboRTC_AnaTrim.Location = New System.Drawing.Point(240, 21)
        Me.cboRTC_AnaTrim.Name = "cboRTC_AnaTrim"
        Me.cboRTC_AnaTrim.Size = New System.Drawing.Size(104, 21)
        Me.cboRTC_AnaTrim.TabIndex = 64
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "BM ATR"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_BattAnaTrim
        '
        Me.cboRTC_BattAnaTrim.Location = New System.Drawing.Point(66, 21)
        Me.cboRTC_BattAnaTrim.Name = "cboRTC_BattAnaTrim"
        Me.cboRTC_BattAnaTrim.Size = New System.Drawing.Size(104, 21)
        Me.cboRTC_BattAnaTrim.TabIndex = 62
        '
        'btnRead10
        '
        Me.btnRead10.Location = New System.Drawing.Point(370, 20)
        Me.btnRead10.Name = "btnRead10"
        Me.btnRead10.Size = New System.Drawing.Size(44, 21)
        Me.btnRead10.TabIndex = 38
        Me.btnRead10.Text = "Read"
        Me.btnRead10.UseVisualStyleBackColor = True
        '
        'btnWrite10
        '
        Me.btnWrite10.Location = New System.Drawing.Point(424, 20)
        Me.btnWrite10.Name = "btnWrite10"
        Me.btnWrite10.Size = New System.Drawing.Size(44, 21)
        Me.btnWrite10.TabIndex = 37
        Me.btnWrite10.Text = "Write"
        Me.btnWrite10.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label34)
        Me.GroupBox22.Controls.Add(Me.cboRTC_DigTrim)
        Me.GroupBox22.Controls.Add(Me.btnRead11)
        Me.GroupBox22.Controls.Add(Me.btnWrite11)
        Me.GroupBox22.Location = New System.Drawing.Point(498, 273)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(248, 55)
        Me.GroupBox22.TabIndex = 173
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Digital Trim  (Reg 0x0B)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 26)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 13)
        Me.Label34.TabIndex = 40
        Me.Label34.Text = "DTR"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_DigTrim
        '
        Me.cboRTC_DigTrim.Location = New System.Drawing.Point(43, 21)
        Me.cboRTC_DigTrim.Name = "cboRTC_DigTrim"
        Me.cboRTC_DigTrim.Size = New System.Drawing.Size(81, 21)
        Me.cboRTC_DigTrim.TabIndex = 62
        '
        'btnRead11
        '
        Me.btnRead11.Location = New System.Drawing.Point(136, 20)
        Me.btnRead11.Name = "btnRead11"
        Me.btnRead11.Size = New System.Drawing.Size(48, 21)
        Me.btnRead11.TabIndex = 38
        Me.btnRead11.Text = "Read"
        Me.btnRead11.UseVisualStyleBackColor = True
        '
        'btnWrite11
        '
        Me.btnWrite11.Location = New System.Drawing.Point(190, 19)
        Me.btnWrite11.Name = "btnWrite11"
        Me.btnWrite11.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite11.TabIndex = 37
        Me.btnWrite11.Text = "Write"
        Me.btnWrite11.UseVisualStyleBackColor = True
        '
        'gboxAlarm_DDMMYY
        '
        Me.gboxAlarm_DDMMYY.Controls.Add(Me.gboxAlarm_Day)
        Me.gboxAlarm_DDMMYY.Controls.Add(Me.gboxAlarm_Month)
        Me.gboxAlarm_DDMMYY.Controls.Add(Me.gboxAlarm_Date)
        Me.gboxAlarm_DDMMYY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_DDMMYY.Location = New System.Drawing.Point(498, 132)
        Me.gboxAlarm_DDMMYY.Name = "gboxAlarm_DDMMYY"
        Me.gboxAlarm_DDMMYY.Size = New System.Drawing.Size(379, 137)
        Me.gboxAlarm_DDMMYY.TabIndex = 172
        Me.gboxAlarm_DDMMYY.TabStop = False
        Me.gboxAlarm_DDMMYY.Text = "Alarm Date (Day-DD-MM)"
        '
        'gboxAlarm_Day
        '
        Me.gboxAlarm_Day.Controls.Add(Me.cboAlarm_DateDay)
        Me.gboxAlarm_Day.Controls.Add(Me.cboEN_AlarmDay)
        Me.gboxAlarm_Day.Controls.Add(Me.btnRead17)
        Me.gboxAlarm_Day.Controls.Add(Me.btnWrite17)
        Me.gboxAlarm_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Day.Location = New System.Drawing.Point(6, 20)
        Me.gboxAlarm_Day.Name = "gboxAlarm_Day"
        Me.gboxAlarm_Day.Size = New System.Drawing.Size(118, 112)
        Me.gboxAlarm_Day.TabIndex = 127
        Me.gboxAlarm_Day.TabStop = False
        Me.gboxAlarm_Day.Text = "Day (Reg 0x11)"
        '
        'cboAlarm_DateDay
        '
        Me.cboAlarm_DateDay.Location = New System.Drawing.Point(20, 20)
        Me.cboAlarm_DateDay.Name = "cboAlarm_DateDay"
        Me.cboAlarm_DateDay.Size = New System.Drawing.Size(80, 21)
        Me.cboAlarm_DateDay.TabIndex = 132
        '
        'cboEN_AlarmDay
        '
        Me.cboEN_AlarmDay.Location = New System.Drawing.Point(20, 49)
        Me.cboEN_AlarmDay.Name = "cboEN_AlarmDay"
        Me.cboEN_AlarmDay.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmDay.TabIndex = 131
        '
        'btnRead17
        '
        Me.btnRead17.Location = New System.Drawing.Point(6, 85)
        Me.btnRead17.Name = "btnRead17"
        Me.btnRead17.Size = New System.Drawing.Size(48, 21)
        Me.btnRead17.TabIndex = 126
        Me.btnRead17.Text = "Read"
        Me.btnRead17.UseVisualStyleBackColor = True
        '
        'btnWrite17
        '
        Me.btnWrite17.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite17.Name = "btnWrite17"
        Me.btnWrite17.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite17.TabIndex = 125
        Me.btnWrite17.Text = "Write"
        Me.btnWrite17.UseVisualStyleBackColor = True
        '
        'gboxAlarm_Month
        '
        Me.gboxAlarm_Month.Controls.Add(Me.numUpDnAlarm_MonthLSB)
        Me.gboxAlarm_Month.Controls.Add(Me.cboEN_AlarmMonth)
        Me.gboxAlarm_Month.Controls.Add(Me.btnRead16)
        Me.gboxAlarm_Month.Controls.Add(Me.btnWrite16)
        Me.gboxAlarm_Month.Controls.Add(Me.numUpDnAlarm_MonthMSB)
        Me.gboxAlarm_Month.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Month.Location = New System.Drawing.Point(254, 20)
        Me.gboxAlarm_Month.Name = "gboxAlarm_Month"
        Me.gboxAlarm_Month.Size = New System.Drawing.Size(118, 112)
        Me.gboxAlarm_Month.TabIndex = 46
        Me.gboxAlarm_Month.TabStop = False
        Me.gboxAlarm_Month.Text = "Month (Reg 0x10)"
        '
        'numUpDnAlarm_MonthLSB
        '
        Me.numUpDnAlarm_MonthLSB.Hexadecimal = True
        Me.numUpDnAlarm_MonthLSB.Location = New System.Drawing.Point(60, 20)
        Me.numUpDnAlarm_MonthLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnAlarm_MonthLSB.Name = "numUpDnAlarm_MonthLSB"
        Me.numUpDnAlarm_MonthLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_MonthLSB.TabIndex = 134
        Me.numUpDnAlarm_MonthLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboEN_AlarmMonth
        '
        Me.cboEN_AlarmMonth.Location = New System.Drawing.Point(20, 47)
        Me.cboEN_AlarmMonth.Name = "cboEN_AlarmMonth"
        Me.cboEN_AlarmMonth.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmMonth.TabIndex = 133
        '
        'btnRead16
        '
        Me.btnRead16.Location = New System.Drawing.Point(6, 85)
        Me.btnRead16.Name = "btnRead16"
        Me.btnRead16.Size = New System.Drawing.Size(48, 21)
        Me.btnRead16.TabIndex = 126
        Me.btnRead16.Text = "Read"
        Me.btnRead16.UseVisualStyleBackColor = True
        '
        'btnWrite16
        '
        Me.btnWrite16.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite16.Name = "btnWrite16"
        Me.btnWrite16.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite16.TabIndex = 125
        Me.btnWrite16.Text = "Write"
        Me.btnWrite16.UseVisualStyleBackColor = True
        '
        'numUpDnAlarm_MonthMSB
        '
        Me.numUpDnAlarm_MonthMSB.Hexadecimal = True
        Me.numUpDnAlarm_MonthMSB.Location = New System.Drawing.Point(20, 20)
        Me.numUpDnAlarm_MonthMSB.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDnAlarm_MonthMSB.Name = "numUpDnAlarm_MonthMSB"
        Me.numUpDnAlarm_MonthMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_MonthMSB.TabIndex = 124
        Me.numUpDnAlarm_MonthMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxAlarm_Date
        '
        Me.gboxAlarm_Date.Controls.Add(Me.numUpDnAlarm_DateLSB)
        Me.gboxAlarm_Date.Controls.Add(Me.cboEN_AlarmDate)
        Me.gboxAlarm_Date.Controls.Add(Me.btnRead15)
        Me.gboxAlarm_Date.Controls.Add(Me.btnWrite15)
        Me.gboxAlarm_Date.Controls.Add(Me.numUpDnAlarm_DateMSB)
        Me.gboxAlarm_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Date.Location = New System.Drawing.Point(130, 20)
        Me.gboxAlarm_Date.Name = "gboxAlarm_Date"
        Me.gboxAlarm_Date.Size = New System.Drawing.Size(118, 112)
        Me.gboxAlarm_Date.TabIndex = 45
        Me.gboxAlarm_Date.TabStop = False
        Me.gboxAlarm_Date.Text = "Date (Reg 0x0F)"
        '
        'numUpDnAlarm_DateLSB
        '
        Me.numUpDnAlarm_DateLSB.Hexadecimal = True
        Me.numUpDnAlarm_DateLSB.Location = New System.Drawing.Point(60, 20)
        Me.numUpDnAlarm_DateLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnAlarm_DateLSB.Name = "numUpDnAlarm_DateLSB"
        Me.numUpDnAlarm_DateLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_DateLSB.TabIndex = 133
        Me.numUpDnAlarm_DateLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboEN_AlarmDate
        '
        Me.cboEN_AlarmDate.Location = New System.Drawing.Point(20, 47)
        Me.cboEN_AlarmDate.Name = "cboEN_AlarmDate"
        Me.cboEN_AlarmDate.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmDate.TabIndex = 132
        '
        'btnRead15
        '
        Me.btnRead15.Location = New System.Drawing.Point(6, 85)
        Me.btnRead15.Name = "btnRead15"
        Me.btnRead15.Size = New System.Drawing.Size(48, 21)
        Me.btnRead15.TabIndex = 126
        Me.btnRead15.Text = "Read"
        Me.btnRead15.UseVisualStyleBackColor = True
        '
        'btnWrite15
        '
        Me.btnWrite15.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite15.Name = "btnWrite15"
        Me.btnWrite15.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite15.TabIndex = 125
        Me.btnWrite15.Text = "Write"
        Me.btnWrite15.UseVisualStyleBackColor = True
        '
        'numUpDnAlarm_DateMSB
        '
        Me.numUpDnAlarm_DateMSB.Hexadecimal = True
        Me.numUpDnAlarm_DateMSB.Location = New System.Drawing.Point(20, 20)
        Me.numUpDnAlarm_DateMSB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDnAlarm_DateMSB.Name = "numUpDnAlarm_DateMSB"
        Me.numUpDnAlarm_DateMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_DateMSB.TabIndex = 124
        Me.numUpDnAlarm_DateMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.gboxAlarm_Minutes)
        Me.GroupBox53.Controls.Add(Me.gboxAlarm_Hours)
        Me.GroupBox53.Controls.Add(Me.gboxAlarm_Seconds)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox53.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(484, 137)
        Me.GroupBox53.TabIndex = 171
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Alarm Time (HH:MM:SS)"
        '
        'gboxAlarm_Minutes
        '
        Me.gboxAlarm_Minutes.Controls.Add(Me.numUpDnAlarm_MinutesLSB)
        Me.gboxAlarm_Minutes.Controls.Add(Me.cboEN_AlarmMinutes)
        Me.gboxAlarm_Minutes.Controls.Add(Me.btnRead13)
        Me.gboxAlarm_Minutes.Controls.Add(Me.btnWrite13)
        Me.gboxAlarm_Minutes.Controls.Add(Me.numUpDnAlarm_MinutesMSB)
        Me.gboxAlarm_Minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Minutes.Location = New System.Drawing.Point(236, 20)
        Me.gboxAlarm_Minutes.Name = "gboxAlarm_Minutes"
        Me.gboxAlarm_Minutes.Size = New System.Drawing.Size(118, 112)
        Me.gboxAlarm_Minutes.TabIndex = 47
        Me.gboxAlarm_Minutes.TabStop = False
        Me.gboxAlarm_Minutes.Text = "Minutes (Reg 0x0D)"
        '
        'numUpDnAlarm_MinutesLSB
        '
        Me.numUpDnAlarm_MinutesLSB.Hexadecimal = True
        Me.numUpDnAlarm_MinutesLSB.Location = New System.Drawing.Point(60, 20)
        Me.numUpDnAlarm_MinutesLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnAlarm_MinutesLSB.Name = "numUpDnAlarm_MinutesLSB"
        Me.numUpDnAlarm_MinutesLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_MinutesLSB.TabIndex = 131
        Me.numUpDnAlarm_MinutesLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboEN_AlarmMinutes
        '
        Me.cboEN_AlarmMinutes.Location = New System.Drawing.Point(20, 49)
        Me.cboEN_AlarmMinutes.Name = "cboEN_AlarmMinutes"
        Me.cboEN_AlarmMinutes.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmMinutes.TabIndex = 130
        '
        'btnRead13
        '
        Me.btnRead13.Location = New System.Drawing.Point(6, 85)
        Me.btnRead13.Name = "btnRead13"
        Me.btnRead13.Size = New System.Drawing.Size(48, 21)
        Me.btnRead13.TabIndex = 126
        Me.btnRead13.Text = "Read"
        Me.btnRead13.UseVisualStyleBackColor = True
        '
        'btnWrite13
        '
        Me.btnWrite13.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite13.Name = "btnWrite13"
        Me.btnWrite13.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite13.TabIndex = 125
        Me.btnWrite13.Text = "Write"
        Me.btnWrite13.UseVisualStyleBackColor = True
        '
        'numUpDnAlarm_MinutesMSB
        '
        Me.numUpDnAlarm_MinutesMSB.Hexadecimal = True
        Me.numUpDnAlarm_MinutesMSB.Location = New System.Drawing.Point(20, 20)
        Me.numUpDnAlarm_MinutesMSB.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnAlarm_MinutesMSB.Name = "numUpDnAlarm_MinutesMSB"
        Me.numUpDnAlarm_MinutesMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_MinutesMSB.TabIndex = 124
        Me.numUpDnAlarm_MinutesMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxAlarm_Hours
        '
        Me.gboxAlarm_Hours.Controls.Add(Me.cboAlarm_HoursFormat)
        Me.gboxAlarm_Hours.Controls.Add(Me.Label63)
        Me.gboxAlarm_Hours.Controls.Add(Me.numUpDnAlarm_HoursLSB)
        Me.gboxAlarm_Hours.Controls.Add(Me.Label64)
        Me.gboxAlarm_Hours.Controls.Add(Me.cboEN_AlarmHours)
        Me.gboxAlarm_Hours.Controls.Add(Me.cboAlarm_HoursAmPm)
        Me.gboxAlarm_Hours.Controls.Add(Me.btnRead14)
        Me.gboxAlarm_Hours.Controls.Add(Me.btnWrite14)
        Me.gboxAlarm_Hours.Controls.Add(Me.numUpDnAlarm_HoursMSB)
        Me.gboxAlarm_Hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Hours.Location = New System.Drawing.Point(6, 19)
        Me.gboxAlarm_Hours.Name = "gboxAlarm_Hours"
        Me.gboxAlarm_Hours.Size = New System.Drawing.Size(224, 112)
        Me.gboxAlarm_Hours.TabIndex = 46
        Me.gboxAlarm_Hours.TabStop = False
        Me.gboxAlarm_Hours.Text = "Hours (Reg 0x0E)"
        '
        'cboAlarm_HoursFormat
        '
        Me.cboAlarm_HoursFormat.Location = New System.Drawing.Point(108, 48)
        Me.cboAlarm_HoursFormat.Name = "cboAlarm_HoursFormat"
        Me.cboAlarm_HoursFormat.Size = New System.Drawing.Size(48, 21)
        Me.cboAlarm_HoursFormat.TabIndex = 134
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(159, 53)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 13)
        Me.Label63.TabIndex = 133
        Me.Label63.Text = "(12/24 hr)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numUpDnAlarm_HoursLSB
        '
        Me.numUpDnAlarm_HoursLSB.Hexadecimal = True
        Me.numUpDnAlarm_HoursLSB.Location = New System.Drawing.Point(60, 20)
        Me.numUpDnAlarm_HoursLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnAlarm_HoursLSB.Name = "numUpDnAlarm_HoursLSB"
        Me.numUpDnAlarm_HoursLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_HoursLSB.TabIndex = 131
        Me.numUpDnAlarm_HoursLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(162, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 13)
        Me.Label64.TabIndex = 130
        Me.Label64.Text = "(AM/PM)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboEN_AlarmHours
        '
        Me.cboEN_AlarmHours.Location = New System.Drawing.Point(20, 50)
        Me.cboEN_AlarmHours.Name = "cboEN_AlarmHours"
        Me.cboEN_AlarmHours.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmHours.TabIndex = 129
        '
        'cboAlarm_HoursAmPm
        '
        Me.cboAlarm_HoursAmPm.Location = New System.Drawing.Point(108, 21)
        Me.cboAlarm_HoursAmPm.Name = "cboAlarm_HoursAmPm"
        Me.cboAlarm_HoursAmPm.Size = New System.Drawing.Size(48, 21)
        Me.cboAlarm_HoursAmPm.TabIndex = 128
        '
        'btnRead14
        '
        Me.btnRead14.Location = New System.Drawing.Point(6, 85)
        Me.btnRead14.Name = "btnRead14"
        Me.btnRead14.Size = New System.Drawing.Size(48, 21)
        Me.btnRead14.TabIndex = 126
        Me.btnRead14.Text = "Read"
        Me.btnRead14.UseVisualStyleBackColor = True
        '
        'btnWrite14
        '
        Me.btnWrite14.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite14.Name = "btnWrite14"
        Me.btnWrite14.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite14.TabIndex = 125
        Me.btnWrite14.Text = "Write"
        Me.btnWrite14.UseVisualStyleBackColor = True
        '
        'numUpDnAlarm_HoursMSB
        '
        Me.numUpDnAlarm_HoursMSB.Hexadecimal = True
        Me.numUpDnAlarm_HoursMSB.Location = New System.Drawing.Point(20, 20)
        Me.numUpDnAlarm_HoursMSB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDnAlarm_HoursMSB.Name = "numUpDnAlarm_HoursMSB"
        Me.numUpDnAlarm_HoursMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_HoursMSB.TabIndex = 124
        Me.numUpDnAlarm_HoursMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxAlarm_Seconds
        '
        Me.gboxAlarm_Seconds.Controls.Add(Me.numUpDnAlarm_SecondsLSB)
        Me.gboxAlarm_Seconds.Controls.Add(Me.cboEN_AlarmSeconds)
        Me.gboxAlarm_Seconds.Controls.Add(Me.btnRead12)
        Me.gboxAlarm_Seconds.Controls.Add(Me.btnWrite12)
        Me.gboxAlarm_Seconds.Controls.Add(Me.numUpDnAlarm_SecondsMSB)
        Me.gboxAlarm_Seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAlarm_Seconds.Location = New System.Drawing.Point(360, 20)
        Me.gboxAlarm_Seconds.Name = "gboxAlarm_Seconds"
        Me.gboxAlarm_Seconds.Size = New System.Drawing.Size(119, 112)
        Me.gboxAlarm_Seconds.TabIndex = 45
        Me.gboxAlarm_Seconds.TabStop = False
        Me.gboxAlarm_Seconds.Text = "Seconds (Reg 0x0C)"
        '
        'numUpDnAlarm_SecondsLSB
        '
        Me.numUpDnAlarm_SecondsLSB.Hexadecimal = True
        Me.numUpDnAlarm_SecondsLSB.Location = New System.Drawing.Point(60, 20)
        Me.numUpDnAlarm_SecondsLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnAlarm_SecondsLSB.Name = "numUpDnAlarm_SecondsLSB"
        Me.numUpDnAlarm_SecondsLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_SecondsLSB.TabIndex = 131
        Me.numUpDnAlarm_SecondsLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboEN_AlarmSeconds
        '
        Me.cboEN_AlarmSeconds.Location = New System.Drawing.Point(20, 49)
        Me.cboEN_AlarmSeconds.Name = "cboEN_AlarmSeconds"
        Me.cboEN_AlarmSeconds.Size = New System.Drawing.Size(80, 21)
        Me.cboEN_AlarmSeconds.TabIndex = 130
        '
        'btnRead12
        '
        Me.btnRead12.Location = New System.Drawing.Point(6, 85)
        Me.btnRead12.Name = "btnRead12"
        Me.btnRead12.Size = New System.Drawing.Size(48, 21)
        Me.btnRead12.TabIndex = 126
        Me.btnRead12.Text = "Read"
        Me.btnRead12.UseVisualStyleBackColor = True
        '
        'btnWrite12
        '
        Me.btnWrite12.Location = New System.Drawing.Point(62, 85)
        Me.btnWrite12.Name = "btnWrite12"
        Me.btnWrite12.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite12.TabIndex = 125
        Me.btnWrite12.Text = "Write"
        Me.btnWrite12.UseVisualStyleBackColor = True
        '
        'numUpDnAlarm_SecondsMSB
        '
        Me.numUpDnAlarm_SecondsMSB.Hexadecimal = True
        Me.numUpDnAlarm_SecondsMSB.Location = New System.Drawing.Point(20, 20)
        Me.numUpDnAlarm_SecondsMSB.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnAlarm_SecondsMSB.Name = "numUpDnAlarm_SecondsMSB"
        Me.numUpDnAlarm_SecondsMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnAlarm_SecondsMSB.TabIndex = 124
        Me.numUpDnAlarm_SecondsMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Setup
        '
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_Failure)
        Me.gboxRTC_Setup.Controls.Add(Me.Label65)
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_Battery)
        Me.gboxRTC_Setup.Controls.Add(Me.Label66)
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_Alarm)
        Me.gboxRTC_Setup.Controls.Add(Me.Label186)
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_Write)
        Me.gboxRTC_Setup.Controls.Add(Me.Label429)
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_XTOSC)
        Me.gboxRTC_Setup.Controls.Add(Me.Label431)
        Me.gboxRTC_Setup.Controls.Add(Me.btnRead7)
        Me.gboxRTC_Setup.Controls.Add(Me.btnWrite7)
        Me.gboxRTC_Setup.Controls.Add(Me.cboRTC_AutoRst)
        Me.gboxRTC_Setup.Controls.Add(Me.Label432)
        Me.gboxRTC_Setup.Location = New System.Drawing.Point(1041, 8)
        Me.gboxRTC_Setup.Name = "gboxRTC_Setup"
        Me.gboxRTC_Setup.Size = New System.Drawing.Size(240, 158)
        Me.gboxRTC_Setup.TabIndex = 170
        Me.gboxRTC_Setup.TabStop = False
        Me.gboxRTC_Setup.Text = "RTC Setup (Reg 0x07)"
        '
        'cboRTC_Failure
        '
        Me.cboRTC_Failure.Location = New System.Drawing.Point(101, 129)
        Me.cboRTC_Failure.Name = "cboRTC_Failure"
        Me.cboRTC_Failure.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_Failure.TabIndex = 72
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(100, 112)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 13)
        Me.Label65.TabIndex = 71
        Me.Label65.Text = "RTC Failure"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_Battery
        '
        Me.cboRTC_Battery.Location = New System.Drawing.Point(101, 78)
        Me.cboRTC_Battery.Name = "cboRTC_Battery"
        Me.cboRTC_Battery.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_Battery.TabIndex = 70
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(100, 62)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 13)
        Me.Label66.TabIndex = 69
        Me.Label66.Text = "Battery Backup"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_Alarm
        '
        Me.cboRTC_Alarm.Location = New System.Drawing.Point(101, 32)
        Me.cboRTC_Alarm.Name = "cboRTC_Alarm"
        Me.cboRTC_Alarm.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_Alarm.TabIndex = 68
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(100, 16)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(75, 13)
        Me.Label186.TabIndex = 67
        Me.Label186.Text = "Alarm vs. RTC"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_Write
        '
        Me.cboRTC_Write.Location = New System.Drawing.Point(13, 129)
        Me.cboRTC_Write.Name = "cboRTC_Write"
        Me.cboRTC_Write.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_Write.TabIndex = 66
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(10, 112)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(80, 13)
        Me.Label429.TabIndex = 65
        Me.Label429.Text = "RTC Reg Write"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_XTOSC
        '
        Me.cboRTC_XTOSC.Location = New System.Drawing.Point(13, 78)
        Me.cboRTC_XTOSC.Name = "cboRTC_XTOSC"
        Me.cboRTC_XTOSC.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_XTOSC.TabIndex = 64
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(10, 62)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(82, 13)
        Me.Label431.TabIndex = 40
        Me.Label431.Text = "Int XT Oscillator"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead7
        '
        Me.btnRead7.Location = New System.Drawing.Point(183, 62)
        Me.btnRead7.Name = "btnRead7"
        Me.btnRead7.Size = New System.Drawing.Size(44, 21)
        Me.btnRead7.TabIndex = 38
        Me.btnRead7.Text = "Read"
        Me.btnRead7.UseVisualStyleBackColor = True
        '
        'btnWrite7
        '
        Me.btnWrite7.Location = New System.Drawing.Point(181, 91)
        Me.btnWrite7.Name = "btnWrite7"
        Me.btnWrite7.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite7.TabIndex = 37
        Me.btnWrite7.Text = "Write"
        Me.btnWrite7.UseVisualStyleBackColor = True
        '
        'cboRTC_AutoRst
        '
        Me.cboRTC_AutoRst.Location = New System.Drawing.Point(13, 32)
        Me.cboRTC_AutoRst.Name = "cboRTC_AutoRst"
        Me.cboRTC_AutoRst.Size = New System.Drawing.Size(75, 21)
        Me.cboRTC_AutoRst.TabIndex = 63
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(10, 16)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(60, 13)
        Me.Label432.TabIndex = 10
        Me.Label432.Text = "Auto Reset"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gboxRTC_DDMMYY
        '
        Me.gboxRTC_DDMMYY.Controls.Add(Me.gboxRTC_Day)
        Me.gboxRTC_DDMMYY.Controls.Add(Me.gboxRTC_Year)
        Me.gboxRTC_DDMMYY.Controls.Add(Me.gboxRTC_Month)
        Me.gboxRTC_DDMMYY.Controls.Add(Me.gboxRTC_Date)
        Me.gboxRTC_DDMMYY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_DDMMYY.Location = New System.Drawing.Point(498, 8)
        Me.gboxRTC_DDMMYY.Name = "gboxRTC_DDMMYY"
        Me.gboxRTC_DDMMYY.Size = New System.Drawing.Size(WM_DEVICECHANGE, 120)
        Me.gboxRTC_DDMMYY.TabIndex = 169
        Me.gboxRTC_DDMMYY.TabStop = False
        Me.gboxRTC_DDMMYY.Text = "RTC Date (Day-DD-MM-YY)"
        '
        'gboxRTC_Day
        '
        Me.gboxRTC_Day.Controls.Add(Me.cboRTC_DateDay)
        Me.gboxRTC_Day.Controls.Add(Me.btnRead6)
        Me.gboxRTC_Day.Controls.Add(Me.btnWrite6)
        Me.gboxRTC_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Day.Location = New System.Drawing.Point(6, 20)
        Me.gboxRTC_Day.Name = "gboxRTC_Day"
        Me.gboxRTC_Day.Size = New System.Drawing.Size(118, 94)
        Me.gboxRTC_Day.TabIndex = 127
        Me.gboxRTC_Day.TabStop = False
        Me.gboxRTC_Day.Text = "Day (Reg 0x06)"
        '
        'cboRTC_DateDay
        '
        Me.cboRTC_DateDay.Location = New System.Drawing.Point(20, 30)
        Me.cboRTC_DateDay.Name = "cboRTC_DateDay"
        Me.cboRTC_DateDay.Size = New System.Drawing.Size(80, 21)
        Me.cboRTC_DateDay.TabIndex = 132
        '
        'btnRead6
        '
        Me.btnRead6.Location = New System.Drawing.Point(6, 61)
        Me.btnRead6.Name = "btnRead6"
        Me.btnRead6.Size = New System.Drawing.Size(48, 21)
        Me.btnRead6.TabIndex = 126
        Me.btnRead6.Text = "Read"
        Me.btnRead6.UseVisualStyleBackColor = True
        '
        'btnWrite6
        '
        Me.btnWrite6.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite6.Name = "btnWrite6"
        Me.btnWrite6.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite6.TabIndex = 125
        Me.btnWrite6.Text = "Write"
        Me.btnWrite6.UseVisualStyleBackColor = True
        '
        'gboxRTC_Year
        '
        Me.gboxRTC_Year.Controls.Add(Me.numUpDnRTC_YearLSB)
        Me.gboxRTC_Year.Controls.Add(Me.btnRead5)
        Me.gboxRTC_Year.Controls.Add(Me.btnWrite5)
        Me.gboxRTC_Year.Controls.Add(Me.numUpDnRTC_YearMSB)
        Me.gboxRTC_Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Year.Location = New System.Drawing.Point(378, 18)
        Me.gboxRTC_Year.Name = "gboxRTC_Year"
        Me.gboxRTC_Year.Size = New System.Drawing.Size(118, 94)
        Me.gboxRTC_Year.TabIndex = 47
        Me.gboxRTC_Year.TabStop = False
        Me.gboxRTC_Year.Text = "Year (Reg 0x05)"
        '
        'numUpDnRTC_YearLSB
        '
        Me.numUpDnRTC_YearLSB.Hexadecimal = True
        Me.numUpDnRTC_YearLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_YearLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_YearLSB.Name = "numUpDnRTC_YearLSB"
        Me.numUpDnRTC_YearLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_YearLSB.TabIndex = 127
        Me.numUpDnRTC_YearLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead5
        '
        Me.btnRead5.Location = New System.Drawing.Point(6, 61)
        Me.btnRead5.Name = "btnRead5"
        Me.btnRead5.Size = New System.Drawing.Size(48, 21)
        Me.btnRead5.TabIndex = 126
        Me.btnRead5.Text = "Read"
        Me.btnRead5.UseVisualStyleBackColor = True
        '
        'btnWrite5
        '
        Me.btnWrite5.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite5.Name = "btnWrite5"
        Me.btnWrite5.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite5.TabIndex = 125
        Me.btnWrite5.Text = "Write"
        Me.btnWrite5.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_YearMSB
        '
        Me.numUpDnRTC_YearMSB.Hexadecimal = True
        Me.numUpDnRTC_YearMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_YearMSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_YearMSB.Name = "numUpDnRTC_YearMSB"
        Me.numUpDnRTC_YearMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_YearMSB.TabIndex = 124
        Me.numUpDnRTC_YearMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Month
        '
        Me.gboxRTC_Month.Controls.Add(Me.numUpDnRTC_MonthLSB)
        Me.gboxRTC_Month.Controls.Add(Me.btnRead4)
        Me.gboxRTC_Month.Controls.Add(Me.btnWrite4)
        Me.gboxRTC_Month.Controls.Add(Me.numUpDnRTC_MonthMSB)
        Me.gboxRTC_Month.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Month.Location = New System.Drawing.Point(254, 18)
        Me.gboxRTC_Month.Name = "gboxRTC_Month"
        Me.gboxRTC_Month.Size = New System.Drawing.Size(118, 94)
        Me.gboxRTC_Month.TabIndex = 46
        Me.gboxRTC_Month.TabStop = False
        Me.gboxRTC_Month.Text = "Month (Reg 0x04)"
        '
        'numUpDnRTC_MonthLSB
        '
        Me.numUpDnRTC_MonthLSB.Hexadecimal = True
        Me.numUpDnRTC_MonthLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_MonthLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_MonthLSB.Name = "numUpDnRTC_MonthLSB"
        Me.numUpDnRTC_MonthLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_MonthLSB.TabIndex = 127
        Me.numUpDnRTC_MonthLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead4
        '
        Me.btnRead4.Location = New System.Drawing.Point(6, 61)
        Me.btnRead4.Name = "btnRead4"
        Me.btnRead4.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4.TabIndex = 126
        Me.btnRead4.Text = "Read"
        Me.btnRead4.UseVisualStyleBackColor = True
        '
        'btnWrite4
        '
        Me.btnWrite4.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite4.Name = "btnWrite4"
        Me.btnWrite4.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4.TabIndex = 125
        Me.btnWrite4.Text = "Write"
        Me.btnWrite4.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_MonthMSB
        '
        Me.numUpDnRTC_MonthMSB.Hexadecimal = True
        Me.numUpDnRTC_MonthMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_MonthMSB.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDnRTC_MonthMSB.Name = "numUpDnRTC_MonthMSB"
        Me.numUpDnRTC_MonthMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_MonthMSB.TabIndex = 124
        Me.numUpDnRTC_MonthMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Date
        '
        Me.gboxRTC_Date.Controls.Add(Me.numUpDnRTC_DateLSB)
        Me.gboxRTC_Date.Controls.Add(Me.btnRead3)
        Me.gboxRTC_Date.Controls.Add(Me.btnWrite3)
        Me.gboxRTC_Date.Controls.Add(Me.numUpDnRTC_DateMSB)
        Me.gboxRTC_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Date.Location = New System.Drawing.Point(130, 19)
        Me.gboxRTC_Date.Name = "gboxRTC_Date"
        Me.gboxRTC_Date.Size = New System.Drawing.Size(118, 94)
        Me.gboxRTC_Date.TabIndex = 45
        Me.gboxRTC_Date.TabStop = False
        Me.gboxRTC_Date.Text = "Date (Reg 0x03)"
        '
        'numUpDnRTC_DateLSB
        '
        Me.numUpDnRTC_DateLSB.Hexadecimal = True
        Me.numUpDnRTC_DateLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_DateLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_DateLSB.Name = "numUpDnRTC_DateLSB"
        Me.numUpDnRTC_DateLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_DateLSB.TabIndex = 127
        Me.numUpDnRTC_DateLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead3
        '
        Me.btnRead3.Location = New System.Drawing.Point(6, 61)
        Me.btnRead3.Name = "btnRead3"
        Me.btnRead3.Size = New System.Drawing.Size(48, 21)
        Me.btnRead3.TabIndex = 126
        Me.btnRead3.Text = "Read"
        Me.btnRead3.UseVisualStyleBackColor = True
        '
        'btnWrite3
        '
        Me.btnWrite3.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite3.Name = "btnWrite3"
        Me.btnWrite3.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite3.TabIndex = 125
        Me.btnWrite3.Text = "Write"
        Me.btnWrite3.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_DateMSB
        '
        Me.numUpDnRTC_DateMSB.Hexadecimal = True
        Me.numUpDnRTC_DateMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_DateMSB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDnRTC_DateMSB.Name = "numUpDnRTC_DateMSB"
        Me.numUpDnRTC_DateMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_DateMSB.TabIndex = 124
        Me.numUpDnRTC_DateMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Time
        '
        Me.gboxRTC_Time.Controls.Add(Me.gboxRTC_Minutes)
        Me.gboxRTC_Time.Controls.Add(Me.gboxRTC_Hours)
        Me.gboxRTC_Time.Controls.Add(Me.gboxRTC_Seconds)
        Me.gboxRTC_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Time.Location = New System.Drawing.Point(8, 8)
        Me.gboxRTC_Time.Name = "gboxRTC_Time"
        Me.gboxRTC_Time.Size = New System.Drawing.Size(484, 120)
        Me.gboxRTC_Time.TabIndex = 168
        Me.gboxRTC_Time.TabStop = False
        Me.gboxRTC_Time.Text = "RTC Time (HH:MM:SS)"
        '
        'gboxRTC_Minutes
        '
        Me.gboxRTC_Minutes.Controls.Add(Me.numUpDnRTC_MinutesLSB)
        Me.gboxRTC_Minutes.Controls.Add(Me.btnRead1)
        Me.gboxRTC_Minutes.Controls.Add(Me.btnWrite1)
        Me.gboxRTC_Minutes.Controls.Add(Me.numUpDnRTC_MinutesMSB)
        Me.gboxRTC_Minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Minutes.Location = New System.Drawing.Point(236, 20)
        Me.gboxRTC_Minutes.Name = "gboxRTC_Minutes"
        Me.gboxRTC_Minutes.Size = New System.Drawing.Size(118, 94)
        Me.gboxRTC_Minutes.TabIndex = 47
        Me.gboxRTC_Minutes.TabStop = False
        Me.gboxRTC_Minutes.Text = "Minutes (Reg 0x01)"
        '
        'numUpDnRTC_MinutesLSB
        '
        Me.numUpDnRTC_MinutesLSB.Hexadecimal = True
        Me.numUpDnRTC_MinutesLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_MinutesLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_MinutesLSB.Name = "numUpDnRTC_MinutesLSB"
        Me.numUpDnRTC_MinutesLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_MinutesLSB.TabIndex = 127
        Me.numUpDnRTC_MinutesLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead1
        '
        Me.btnRead1.Location = New System.Drawing.Point(6, 61)
        Me.btnRead1.Name = "btnRead1"
        Me.btnRead1.Size = New System.Drawing.Size(48, 21)
        Me.btnRead1.TabIndex = 126
        Me.btnRead1.Text = "Read"
        Me.btnRead1.UseVisualStyleBackColor = True
        '
        'btnWrite1
        '
        Me.btnWrite1.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite1.Name = "btnWrite1"
        Me.btnWrite1.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite1.TabIndex = 125
        Me.btnWrite1.Text = "Write"
        Me.btnWrite1.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_MinutesMSB
        '
        Me.numUpDnRTC_MinutesMSB.Hexadecimal = True
        Me.numUpDnRTC_MinutesMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_MinutesMSB.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnRTC_MinutesMSB.Name = "numUpDnRTC_MinutesMSB"
        Me.numUpDnRTC_MinutesMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_MinutesMSB.TabIndex = 124
        Me.numUpDnRTC_MinutesMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Hours
        '
        Me.gboxRTC_Hours.Controls.Add(Me.numUpDnRTC_HoursLSB)
        Me.gboxRTC_Hours.Controls.Add(Me.Label433)
        Me.gboxRTC_Hours.Controls.Add(Me.cboRTC_HoursFormat)
        Me.gboxRTC_Hours.Controls.Add(Me.cboRTC_HoursAmPm)
        Me.gboxRTC_Hours.Controls.Add(Me.Label434)
        Me.gboxRTC_Hours.Controls.Add(Me.btnRead2)
        Me.gboxRTC_Hours.Controls.Add(Me.btnWrite2)
        Me.gboxRTC_Hours.Controls.Add(Me.numUpDnRTC_HoursMSB)
        Me.gboxRTC_Hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Hours.Location = New System.Drawing.Point(6, 20)
        Me.gboxRTC_Hours.Name = "gboxRTC_Hours"
        Me.gboxRTC_Hours.Size = New System.Drawing.Size(224, 94)
        Me.gboxRTC_Hours.TabIndex = 46
        Me.gboxRTC_Hours.TabStop = False
        Me.gboxRTC_Hours.Text = "Hours (Reg 0x02)"
        '
        'numUpDnRTC_HoursLSB
        '
        Me.numUpDnRTC_HoursLSB.Hexadecimal = True
        Me.numUpDnRTC_HoursLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_HoursLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_HoursLSB.Name = "numUpDnRTC_HoursLSB"
        Me.numUpDnRTC_HoursLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_HoursLSB.TabIndex = 131
        Me.numUpDnRTC_HoursLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(162, 14)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(54, 13)
        Me.Label433.TabIndex = 130
        Me.Label433.Text = "(12/24 hr)"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRTC_HoursFormat
        '
        Me.cboRTC_HoursFormat.Location = New System.Drawing.Point(165, 30)
        Me.cboRTC_HoursFormat.Name = "cboRTC_HoursFormat"
        Me.cboRTC_HoursFormat.Size = New System.Drawing.Size(48, 21)
        Me.cboRTC_HoursFormat.TabIndex = 129
        '
        'cboRTC_HoursAmPm
        '
        Me.cboRTC_HoursAmPm.Location = New System.Drawing.Point(108, 30)
        Me.cboRTC_HoursAmPm.Name = "cboRTC_HoursAmPm"
        Me.cboRTC_HoursAmPm.Size = New System.Drawing.Size(48, 21)
        Me.cboRTC_HoursAmPm.TabIndex = 128
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(108, 14)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(50, 13)
        Me.Label434.TabIndex = 127
        Me.Label434.Text = "(AM/PM)"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead2
        '
        Me.btnRead2.Location = New System.Drawing.Point(6, 61)
        Me.btnRead2.Name = "btnRead2"
        Me.btnRead2.Size = New System.Drawing.Size(48, 21)
        Me.btnRead2.TabIndex = 126
        Me.btnRead2.Text = "Read"
        Me.btnRead2.UseVisualStyleBackColor = True
        '
        'btnWrite2
        '
        Me.btnWrite2.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite2.Name = "btnWrite2"
        Me.btnWrite2.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite2.TabIndex = 125
        Me.btnWrite2.Text = "Write"
        Me.btnWrite2.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_HoursMSB
        '
        Me.numUpDnRTC_HoursMSB.Hexadecimal = True
        Me.numUpDnRTC_HoursMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_HoursMSB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDnRTC_HoursMSB.Name = "numUpDnRTC_HoursMSB"
        Me.numUpDnRTC_HoursMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_HoursMSB.TabIndex = 124
        Me.numUpDnRTC_HoursMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxRTC_Seconds
        '
        Me.gboxRTC_Seconds.Controls.Add(Me.numUpDnRTC_SecondsLSB)
        Me.gboxRTC_Seconds.Controls.Add(Me.btnRead0)
        Me.gboxRTC_Seconds.Controls.Add(Me.btnWrite0)
        Me.gboxRTC_Seconds.Controls.Add(Me.numUpDnRTC_SecondsMSB)
        Me.gboxRTC_Seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxRTC_Seconds.Location = New System.Drawing.Point(360, 20)
        Me.gboxRTC_Seconds.Name = "gboxRTC_Seconds"
        Me.gboxRTC_Seconds.Size = New System.Drawing.Size(119, 94)
        Me.gboxRTC_Seconds.TabIndex = 45
        Me.gboxRTC_Seconds.TabStop = False
        Me.gboxRTC_Seconds.Text = "Seconds (Reg 0x00)"
        '
        'numUpDnRTC_SecondsLSB
        '
        Me.numUpDnRTC_SecondsLSB.Hexadecimal = True
        Me.numUpDnRTC_SecondsLSB.Location = New System.Drawing.Point(60, 30)
        Me.numUpDnRTC_SecondsLSB.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDnRTC_SecondsLSB.Name = "numUpDnRTC_SecondsLSB"
        Me.numUpDnRTC_SecondsLSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_SecondsLSB.TabIndex = 127
        Me.numUpDnRTC_SecondsLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead0
        '
        Me.btnRead0.Location = New System.Drawing.Point(6, 61)
        Me.btnRead0.Name = "btnRead0"
        Me.btnRead0.Size = New System.Drawing.Size(48, 21)
        Me.btnRead0.TabIndex = 126
        Me.btnRead0.Text = "Read"
        Me.btnRead0.UseVisualStyleBackColor = True
        '
        'btnWrite0
        '
        Me.btnWrite0.Location = New System.Drawing.Point(62, 61)
        Me.btnWrite0.Name = "btnWrite0"
        Me.btnWrite0.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite0.TabIndex = 125
        Me.btnWrite0.Text = "Write"
        Me.btnWrite0.UseVisualStyleBackColor = True
        '
        'numUpDnRTC_SecondsMSB
        '
        Me.numUpDnRTC_SecondsMSB.Hexadecimal = True
        Me.numUpDnRTC_SecondsMSB.Location = New System.Drawing.Point(20, 30)
        Me.numUpDnRTC_SecondsMSB.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.numUpDnRTC_SecondsMSB.Name = "numUpDnRTC_SecondsMSB"
        Me.numUpDnRTC_SecondsMSB.Size = New System.Drawing.Size(40, 20)
        Me.numUpDnRTC_SecondsMSB.TabIndex = 124
        Me.numUpDnRTC_SecondsMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage90
        '
        Me.TabPage90.Controls.Add(Me.btnBitwiseCustomerForm)
        Me.TabPage90.Controls.Add(Me.gBox_CSVwrite)
        Me.TabPage90.Controls.Add(Me.GroupBox21)
        Me.TabPage90.Controls.Add(Me.manualbox)
        Me.TabPage90.Controls.Add(Me.gBoxRegDump)
        Me.TabPage90.Controls.Add(Me.GroupBox20)
        Me.TabPage90.Location = New System.Drawing.Point(4, 22)
        Me.TabPage90.Name = "TabPage90"
        Me.TabPage90.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage90.TabIndex = 25
        Me.TabPage90.Text = "General"
        Me.ToolTip1.SetToolTip(Me.TabPage90, "Checked = Enable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked = Disable")
        Me.TabPage90.UseVisualStyleBackColor = True
        '
        'btnBitwiseCustomerForm
        '
        Me.btnBitwiseCustomerForm.Location = New System.Drawing.Point(606, 243)
        Me.btnBitwiseCustomerForm.Name = "btnBitwiseCustomerForm"
        Me.btnBitwiseCustomerForm.Size = New System.Drawing.Size(102, 83)
        Me.btnBitwiseCustomerForm.TabIndex = 169
        Me.btnBitwiseCustomerForm.Text = "Open Bitwise Access"
        Me.btnBitwiseCustomerForm.UseVisualStyleBackColor = True
        Me.btnBitwiseCustomerForm.Visible = False
        '
        'gBox_CSVwrite
        '
        Me.gBox_CSVwrite.Controls.Add(Me.rbtn_CSVwrite2)
        Me.gBox_CSVwrite.Controls.Add(Me.rbtn_CSVwrite1)
        Me.gBox_CSVwrite.Controls.Add(Me.rbtn_CSVwrite0)
        Me.gBox_CSVwrite.Location = New System.Drawing.Point(731, 243)
        Me.gBox_CSVwrite.Name = "gBox_CSVwrite"
        Me.gBox_CSVwrite.Size = New System.Drawing.Size(431, 84)
        Me.gBox_CSVwrite.TabIndex = 26
        Me.gBox_CSVwrite.TabStop = False
        Me.gBox_CSVwrite.Text = "Load File - Auto Write Selection"
        '
        'rbtn_CSVwrite2
        '
        Me.rbtn_CSVwrite2.AutoSize = True
        Me.rbtn_CSVwrite2.Location = New System.Drawing.Point(6, 64)
        Me.rbtn_CSVwrite2.Name = "rbtn_CSVwrite2"
        Me.rbtn_CSVwrite2.Size = New System.Drawing.Size(366, 17)
        Me.rbtn_CSVwrite2.TabIndex = 2
        Me.rbtn_CSVwrite2.Text = "Auto Write Reg+EE: Update GUI controls and write Registers+EEPROM"
        Me.rbtn_CSVwrite2.UseVisualStyleBackColor = True
        Me.rbtn_CSVwrite2.Visible = False
        '
        'rbtn_CSVwrite1
        '
        Me.rbtn_CSVwrite1.AutoSize = True
        Me.rbtn_CSVwrite1.Location = New System.Drawing.Point(6, 41)
        Me.rbtn_CSVwrite1.Name = "rbtn_CSVwrite1"
        Me.rbtn_CSVwrite1.Size = New System.Drawing.Size(316, 17)
        Me.rbtn_CSVwrite1.TabIndex = 1
        Me.rbtn_CSVwrite1.Text = "Auto Write Reg: Update GUI controls and write Registers only"
        Me.rbtn_CSVwrite1.UseVisualStyleBackColor = True
        '
        'rbtn_CSVwrite0
        '
        Me.rbtn_CSVwrite0.AutoSize = True
        Me.rbtn_CSVwrite0.Checked = True
        Me.rbtn_CSVwrite0.Location = New System.Drawing.Point(6, 19)
        Me.rbtn_CSVwrite0.Name = "rbtn_CSVwrite0"
        Me.rbtn_CSVwrite0.Size = New System.Drawing.Size(415, 17)
        Me.rbtn_CSVwrite0.TabIndex = 0
        Me.rbtn_CSVwrite0.TabStop = True
        Me.rbtn_CSVwrite0.Text = "No Auto Write: GUI controls updated to match load file settings, no registers writ"& _ 
    "ten"
        Me.rbtn_CSVwrite0.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.txtHEXfromDEC)
        Me.GroupBox21.Controls.Add(Me.Label20)
        Me.GroupBox21.Controls.Add(Me.txtUpDnDecCalc)
        Me.GroupBox21.Controls.Add(Me.txtDECfromHEX)
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.txtUpDnHexCalc)
        Me.GroupBox21.Location = New System.Drawing.Point(1172, 205)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(114, 122)
        Me.GroupBox21.TabIndex = 166
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "16-bit Converter Tool"
        '
        'txtHEXfromDEC
        '
        Me.txtHEXfromDEC.Location = New System.Drawing.Point(72, 84)
        Me.txtHEXfromDEC.Name = "txtHEXfromDEC"
        Me.txtHEXfromDEC.ReadOnly = True
        Me.txtHEXfromDEC.Size = New System.Drawing.Size(38, 20)
        Me.txtHEXfromDEC.TabIndex = 7
        Me.txtHEXfromDEC.Text = "0"
        Me.txtHEXfromDEC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(34, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "DEC-to-HEX"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtUpDnDecCalc
        '
        Me.txtUpDnDecCalc.Location = New System.Drawing.Point(11, 84)
        Me.txtUpDnDecCalc.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtUpDnDecCalc.Name = "txtUpDnDecCalc"
        Me.txtUpDnDecCalc.Size = New System.Drawing.Size(55, 20)
        Me.txtUpDnDecCalc.TabIndex = 5
        Me.txtUpDnDecCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDECfromHEX
        '
        Me.txtDECfromHEX.Location = New System.Drawing.Point(72, 37)
        Me.txtDECfromHEX.Name = "txtDECfromHEX"
        Me.txtDECfromHEX.ReadOnly = True
        Me.txtDECfromHEX.Size = New System.Drawing.Size(38, 20)
        Me.txtDECfromHEX.TabIndex = 3
        Me.txtDECfromHEX.Text = "0"
        Me.txtDECfromHEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(31, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 13)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "HEX-to-DEC"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtUpDnHexCalc
        '
        Me.txtUpDnHexCalc.Hexadecimal = True
        Me.txtUpDnHexCalc.Location = New System.Drawing.Point(11, 38)
        Me.txtUpDnHexCalc.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtUpDnHexCalc.Name = "txtUpDnHexCalc"
        Me.txtUpDnHexCalc.Size = New System.Drawing.Size(55, 20)
        Me.txtUpDnHexCalc.TabIndex = 1
        Me.txtUpDnHexCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'manualbox
        '
        Me.manualbox.Controls.Add(Me.chk16bitAddr)
    End Sub

End Class
