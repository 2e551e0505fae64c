Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.manualbox.Controls.Add(Me.btnCopyAddr)
        Me.manualbox.Controls.Add(Me.btnBit11)
        Me.manualbox.Controls.Add(Me.lblBitName11)
        Me.manualbox.Controls.Add(Me.chkUseWP)
        Me.manualbox.Controls.Add(Me.lblI2CWP)
        Me.manualbox.Controls.Add(Me.txtI2CWP)
        Me.manualbox.Controls.Add(Me.Label16)
        Me.manualbox.Controls.Add(Me.btnManualWrite1)
        Me.manualbox.Controls.Add(Me.Label14)
        Me.manualbox.Controls.Add(Me.txtManualRegaddr)
        Me.manualbox.Controls.Add(Me.txtUpDnManual)
        Me.manualbox.Controls.Add(Me.Label13)
        Me.manualbox.Controls.Add(Me.txtManualI2Caddr)
        Me.manualbox.Controls.Add(Me.btnRead20496)
        Me.manualbox.Controls.Add(Me.btnManualWrite0)
        Me.manualbox.Controls.Add(Me.btnBit0)
        Me.manualbox.Controls.Add(Me.btnBit1)
        Me.manualbox.Controls.Add(Me.btnBit2)
        Me.manualbox.Controls.Add(Me.btnBit3)
        Me.manualbox.Controls.Add(Me.btnBit4)
        Me.manualbox.Controls.Add(Me.btnBit5)
        Me.manualbox.Controls.Add(Me.btnBit6)
        Me.manualbox.Controls.Add(Me.btnBit7)
        Me.manualbox.Controls.Add(Me.btnBit8)
        Me.manualbox.Controls.Add(Me.btnBit9)
        Me.manualbox.Controls.Add(Me.btnBit10)
        Me.manualbox.Controls.Add(Me.lblBitName0)
        Me.manualbox.Controls.Add(Me.lblBitName1)
        Me.manualbox.Controls.Add(Me.lblBitName2)
        Me.manualbox.Controls.Add(Me.lblBitName3)
        Me.manualbox.Controls.Add(Me.lblBitName4)
        Me.manualbox.Controls.Add(Me.lblBitName5)
        Me.manualbox.Controls.Add(Me.lblBitName6)
        Me.manualbox.Controls.Add(Me.lblBitName7)
        Me.manualbox.Controls.Add(Me.lblBitName8)
        Me.manualbox.Controls.Add(Me.lblBitName9)
        Me.manualbox.Controls.Add(Me.lblBitName10)
        Me.manualbox.Location = New System.Drawing.Point(539, 3)
        Me.manualbox.Name = "manualbox"
        Me.manualbox.Size = New System.Drawing.Size(746, 123)
        Me.manualbox.TabIndex = 167
        Me.manualbox.TabStop = False
        Me.manualbox.Text = "Manual Transaction"
        '
        'chk16bitAddr
        '
        Me.chk16bitAddr.AutoSize = True
        Me.chk16bitAddr.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk16bitAddr.Location = New System.Drawing.Point(525, 66)
        Me.chk16bitAddr.Name = "chk16bitAddr"
        Me.chk16bitAddr.Size = New System.Drawing.Size(77, 17)
        Me.chk16bitAddr.TabIndex = 37
        Me.chk16bitAddr.Text = "16-bit Addr"
        Me.chk16bitAddr.UseVisualStyleBackColor = True
        Me.chk16bitAddr.Visible = False
        '
        'btnCopyAddr
        '
        Me.btnCopyAddr.Location = New System.Drawing.Point(428, 90)
        Me.btnCopyAddr.Name = "btnCopyAddr"
        Me.btnCopyAddr.Size = New System.Drawing.Size(77, 20)
        Me.btnCopyAddr.TabIndex = 36
        Me.btnCopyAddr.Text = "Copy Addr"
        Me.btnCopyAddr.UseVisualStyleBackColor = True
        '
        'btnBit11
        '
        Me.btnBit11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit11.Location = New System.Drawing.Point(38, 36)
        Me.btnBit11.Name = "btnBit11"
        Me.btnBit11.Size = New System.Drawing.Size(30, 26)
        Me.btnBit11.TabIndex = 35
        Me.btnBit11.Text = "0"
        Me.btnBit11.UseVisualStyleBackColor = True
        '
        'lblBitName11
        '
        Me.lblBitName11.AutoSize = True
        Me.lblBitName11.Location = New System.Drawing.Point(40, 15)
        Me.lblBitName11.Name = "lblBitName11"
        Me.lblBitName11.Size = New System.Drawing.Size(25, 13)
        Me.lblBitName11.TabIndex = 34
        Me.lblBitName11.Text = "b11"
        '
        'chkUseWP
        '
        Me.chkUseWP.AutoSize = True
        Me.chkUseWP.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUseWP.Location = New System.Drawing.Point(527, 86)
        Me.chkUseWP.Name = "chkUseWP"
        Me.chkUseWP.Size = New System.Drawing.Size(75, 30)
        Me.chkUseWP.TabIndex = 33
        Me.chkUseWP.Text = "Use WP " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sequence"
        Me.chkUseWP.UseVisualStyleBackColor = True
        Me.chkUseWP.Visible = False
        '
        'lblI2CWP
        '
        Me.lblI2CWP.AutoSize = True
        Me.lblI2CWP.Location = New System.Drawing.Point(615, 77)
        Me.lblI2CWP.Name = "lblI2CWP"
        Me.lblI2CWP.Size = New System.Drawing.Size(76, 26)
        Me.lblI2CWP.TabIndex = 32
        Me.lblI2CWP.Text = "7-bit I2C WP " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address (HEX)"
        Me.lblI2CWP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblI2CWP.Visible = False
        '
        'txtI2CWP
        '
        Me.txtI2CWP.Location = New System.Drawing.Point(698, 78)
        Me.txtI2CWP.Name = "txtI2CWP"
        Me.txtI2CWP.Size = New System.Drawing.Size(39, 20)
        Me.txtI2CWP.TabIndex = 31
        Me.txtI2CWP.Text = "74"
        Me.txtI2CWP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtI2CWP.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(524, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Reg Val (HEX)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnManualWrite1
        '
        Me.btnManualWrite1.Location = New System.Drawing.Point(56, 90)
        Me.btnManualWrite1.Name = "btnManualWrite1"
        Me.btnManualWrite1.Size = New System.Drawing.Size(104, 20)
        Me.btnManualWrite1.TabIndex = 29
        Me.btnManualWrite1.Text = "WRITE EEPROM"
        Me.btnManualWrite1.UseVisualStyleBackColor = True
        Me.btnManualWrite1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(615, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 26)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Register " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address (HEX)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtManualRegaddr
        '
        Me.txtManualRegaddr.Location = New System.Drawing.Point(697, 47)
        Me.txtManualRegaddr.Name = "txtManualRegaddr"
        Me.txtManualRegaddr.Size = New System.Drawing.Size(39, 20)
        Me.txtManualRegaddr.TabIndex = 27
        Me.txtManualRegaddr.Text = "00"
        Me.txtManualRegaddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUpDnManual
        '
        Me.txtUpDnManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpDnManual.Hexadecimal = True
        Me.txtUpDnManual.Location = New System.Drawing.Point(522, 36)
        Me.txtUpDnManual.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtUpDnManual.Name = "txtUpDnManual"
        Me.txtUpDnManual.Size = New System.Drawing.Size(74, 20)
        Me.txtUpDnManual.TabIndex = 26
        Me.txtUpDnManual.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(615, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 26)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "7-bit I2C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address (HEX)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtManualI2Caddr
        '
        Me.txtManualI2Caddr.Location = New System.Drawing.Point(698, 16)
        Me.txtManualI2Caddr.Name = "txtManualI2Caddr"
        Me.txtManualI2Caddr.Size = New System.Drawing.Size(39, 20)
        Me.txtManualI2Caddr.TabIndex = 24
        Me.txtManualI2Caddr.Text = "12"
        Me.txtManualI2Caddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRead20496
        '
        Me.btnRead20496.Location = New System.Drawing.Point(301, 90)
        Me.btnRead20496.Name = "btnRead20496"
        Me.btnRead20496.Size = New System.Drawing.Size(104, 20)
        Me.btnRead20496.TabIndex = 23
        Me.btnRead20496.Text = "READ"
        Me.btnRead20496.UseVisualStyleBackColor = True
        '
        'btnManualWrite0
        '
        Me.btnManualWrite0.Location = New System.Drawing.Point(177, 90)
        Me.btnManualWrite0.Name = "btnManualWrite0"
        Me.btnManualWrite0.Size = New System.Drawing.Size(104, 20)
        Me.btnManualWrite0.TabIndex = 22
        Me.btnManualWrite0.Text = "WRITE REG"
        Me.btnManualWrite0.UseVisualStyleBackColor = True
        '
        'btnBit0
        '
        Me.btnBit0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit0.Location = New System.Drawing.Point(428, 37)
        Me.btnBit0.Name = "btnBit0"
        Me.btnBit0.Size = New System.Drawing.Size(30, 26)
        Me.btnBit0.TabIndex = 21
        Me.btnBit0.Text = "0"
        Me.btnBit0.UseVisualStyleBackColor = True
        '
        'btnBit1
        '
        Me.btnBit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit1.Location = New System.Drawing.Point(393, 37)
        Me.btnBit1.Name = "btnBit1"
        Me.btnBit1.Size = New System.Drawing.Size(30, 26)
        Me.btnBit1.TabIndex = 20
        Me.btnBit1.Text = "0"
        Me.btnBit1.UseVisualStyleBackColor = True
        '
        'btnBit2
        '
        Me.btnBit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit2.Location = New System.Drawing.Point(359, 37)
        Me.btnBit2.Name = "btnBit2"
        Me.btnBit2.Size = New System.Drawing.Size(30, 26)
        Me.btnBit2.TabIndex = 19
        Me.btnBit2.Text = "0"
        Me.btnBit2.UseVisualStyleBackColor = True
        '
        'btnBit3
        '
        Me.btnBit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit3.Location = New System.Drawing.Point(323, 37)
        Me.btnBit3.Name = "btnBit3"
        Me.btnBit3.Size = New System.Drawing.Size(30, 26)
        Me.btnBit3.TabIndex = 18
        Me.btnBit3.Text = "0"
        Me.btnBit3.UseVisualStyleBackColor = True
        '
        'btnBit4
        '
        Me.btnBit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit4.Location = New System.Drawing.Point(287, 37)
        Me.btnBit4.Name = "btnBit4"
        Me.btnBit4.Size = New System.Drawing.Size(30, 26)
        Me.btnBit4.TabIndex = 17
        Me.btnBit4.Text = "0"
        Me.btnBit4.UseVisualStyleBackColor = True
        '
        'btnBit5
        '
        Me.btnBit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit5.Location = New System.Drawing.Point(251, 37)
        Me.btnBit5.Name = "btnBit5"
        Me.btnBit5.Size = New System.Drawing.Size(30, 26)
        Me.btnBit5.TabIndex = 16
        Me.btnBit5.Text = "0"
        Me.btnBit5.UseVisualStyleBackColor = True
        '
        'btnBit6
        '
        Me.btnBit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit6.Location = New System.Drawing.Point(217, 37)
        Me.btnBit6.Name = "btnBit6"
        Me.btnBit6.Size = New System.Drawing.Size(30, 26)
        Me.btnBit6.TabIndex = 15
        Me.btnBit6.Text = "0"
        Me.btnBit6.UseVisualStyleBackColor = True
        '
        'btnBit7
        '
        Me.btnBit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit7.Location = New System.Drawing.Point(182, 37)
        Me.btnBit7.Name = "btnBit7"
        Me.btnBit7.Size = New System.Drawing.Size(30, 26)
        Me.btnBit7.TabIndex = 14
        Me.btnBit7.Text = "0"
        Me.btnBit7.UseVisualStyleBackColor = True
        '
        'btnBit8
        '
        Me.btnBit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit8.Location = New System.Drawing.Point(146, 37)
        Me.btnBit8.Name = "btnBit8"
        Me.btnBit8.Size = New System.Drawing.Size(30, 26)
        Me.btnBit8.TabIndex = 13
        Me.btnBit8.Text = "0"
        Me.btnBit8.UseVisualStyleBackColor = True
        '
        'btnBit9
        '
        Me.btnBit9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit9.Location = New System.Drawing.Point(110, 37)
        Me.btnBit9.Name = "btnBit9"
        Me.btnBit9.Size = New System.Drawing.Size(30, 26)
        Me.btnBit9.TabIndex = 12
        Me.btnBit9.Text = "0"
        Me.btnBit9.UseVisualStyleBackColor = True
        '
        'btnBit10
        '
        Me.btnBit10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBit10.Location = New System.Drawing.Point(74, 37)
        Me.btnBit10.Name = "btnBit10"
        Me.btnBit10.Size = New System.Drawing.Size(30, 26)
        Me.btnBit10.TabIndex = 11
        Me.btnBit10.Text = "0"
        Me.btnBit10.UseVisualStyleBackColor = True
        '
        'lblBitName0
        '
        Me.lblBitName0.AutoSize = True
        Me.lblBitName0.Location = New System.Drawing.Point(436, 16)
        Me.lblBitName0.Name = "lblBitName0"
        Me.lblBitName0.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName0.TabIndex = 10
        Me.lblBitName0.Text = "b0"
        '
        'lblBitName1
        '
        Me.lblBitName1.AutoSize = True
        Me.lblBitName1.Location = New System.Drawing.Point(401, 16)
        Me.lblBitName1.Name = "lblBitName1"
        Me.lblBitName1.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName1.TabIndex = 9
        Me.lblBitName1.Text = "b1"
        '
        'lblBitName2
        '
        Me.lblBitName2.AutoSize = True
        Me.lblBitName2.Location = New System.Drawing.Point(360, 16)
        Me.lblBitName2.Name = "lblBitName2"
        Me.lblBitName2.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName2.TabIndex = 8
        Me.lblBitName2.Text = "b2"
        '
        'lblBitName3
        '
        Me.lblBitName3.AutoSize = True
        Me.lblBitName3.Location = New System.Drawing.Point(324, 16)
        Me.lblBitName3.Name = "lblBitName3"
        Me.lblBitName3.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName3.TabIndex = 7
        Me.lblBitName3.Text = "b3"
        '
        'lblBitName4
        '
        Me.lblBitName4.AutoSize = True
        Me.lblBitName4.Location = New System.Drawing.Point(286, 16)
        Me.lblBitName4.Name = "lblBitName4"
        Me.lblBitName4.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName4.TabIndex = 6
        Me.lblBitName4.Text = "b4"
        '
        'lblBitName5
        '
        Me.lblBitName5.AutoSize = True
        Me.lblBitName5.Location = New System.Drawing.Point(245, 16)
        Me.lblBitName5.Name = "lblBitName5"
        Me.lblBitName5.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName5.TabIndex = 5
        Me.lblBitName5.Text = "b5"
        '
        'lblBitName6
        '
        Me.lblBitName6.AutoSize = True
        Me.lblBitName6.Location = New System.Drawing.Point(211, 16)
        Me.lblBitName6.Name = "lblBitName6"
        Me.lblBitName6.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName6.TabIndex = 4
        Me.lblBitName6.Text = "b6"
        '
        'lblBitName7
        '
        Me.lblBitName7.AutoSize = True
        Me.lblBitName7.Location = New System.Drawing.Point(181, 16)
        Me.lblBitName7.Name = "lblBitName7"
        Me.lblBitName7.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName7.TabIndex = 3
        Me.lblBitName7.Text = "b7"
        '
        'lblBitName8
        '
        Me.lblBitName8.AutoSize = True
        Me.lblBitName8.Location = New System.Drawing.Point(150, 16)
        Me.lblBitName8.Name = "lblBitName8"
        Me.lblBitName8.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName8.TabIndex = 2
        Me.lblBitName8.Text = "b8"
        '
        'lblBitName9
        '
        Me.lblBitName9.AutoSize = True
        Me.lblBitName9.Location = New System.Drawing.Point(107, 16)
        Me.lblBitName9.Name = "lblBitName9"
        Me.lblBitName9.Size = New System.Drawing.Size(19, 13)
        Me.lblBitName9.TabIndex = 1
        Me.lblBitName9.Text = "b9"
        '
        'lblBitName10
        '
        Me.lblBitName10.AutoSize = True
        Me.lblBitName10.Location = New System.Drawing.Point(76, 16)
        Me.lblBitName10.Name = "lblBitName10"
        Me.lblBitName10.Size = New System.Drawing.Size(25, 13)
        Me.lblBitName10.TabIndex = 0
        Me.lblBitName10.Text = "b10"
        '
        'gBoxRegDump
        '
        Me.gBoxRegDump.Controls.Add(Me.Label163)
        Me.gBoxRegDump.Controls.Add(Me.btnReadDump)
        Me.gBoxRegDump.Location = New System.Drawing.Point(1103, 125)
        Me.gBoxRegDump.Name = "gBoxRegDump"
        Me.gBoxRegDump.Size = New System.Drawing.Size(183, 76)
        Me.gBoxRegDump.TabIndex = 168
        Me.gBoxRegDump.TabStop = False
        Me.gBoxRegDump.Text = "Dump"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(30, 16)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(118, 26)
        Me.Label163.TabIndex = 1
        Me.Label163.Text = "Read all registers, and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "save values to dumpfile"
        '
        'btnReadDump
        '
        Me.btnReadDump.Location = New System.Drawing.Point(51, 45)
        Me.btnReadDump.Name = "btnReadDump"
        Me.btnReadDump.Size = New System.Drawing.Size(66, 22)
        Me.btnReadDump.TabIndex = 0
        Me.btnReadDump.Text = "Reg Dump"
        Me.btnReadDump.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox58)
        Me.GroupBox20.Controls.Add(Me.chkRepeatStart)
        Me.GroupBox20.Controls.Add(Me.GroupBox28)
        Me.GroupBox20.Controls.Add(Me.GroupBox5)
        Me.GroupBox20.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(437, 323)
        Me.GroupBox20.TabIndex = 24
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "USB Dongle Setup"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.Label444)
        Me.GroupBox58.Controls.Add(Me.Label445)
        Me.GroupBox58.Controls.Add(Me.Label443)
        Me.GroupBox58.Controls.Add(Me.Label442)
        Me.GroupBox58.Controls.Add(Me.Label441)
        Me.GroupBox58.Controls.Add(Me.Label440)
        Me.GroupBox58.Controls.Add(Me.Label439)
        Me.GroupBox58.Controls.Add(Me.Label438)
        Me.GroupBox58.Controls.Add(Me.Label437)
        Me.GroupBox58.Controls.Add(Me.Label436)
        Me.GroupBox58.Controls.Add(Me.Label89)
        Me.GroupBox58.Controls.Add(Me.btnReadGPIO)
        Me.GroupBox58.Controls.Add(Me.btnWriteGPIO)
        Me.GroupBox58.Controls.Add(Me.Label81)
        Me.GroupBox58.Controls.Add(Me.Label82)
        Me.GroupBox58.Controls.Add(Me.Label83)
        Me.GroupBox58.Controls.Add(Me.Label84)
        Me.GroupBox58.Controls.Add(Me.Label85)
        Me.GroupBox58.Controls.Add(Me.Label86)
        Me.GroupBox58.Controls.Add(Me.Label87)
        Me.GroupBox58.Controls.Add(Me.Label88)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two0)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two1)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two2)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two3)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two4)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two5)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two6)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_two7)
        Me.GroupBox58.Controls.Add(Me.Label48)
        Me.GroupBox58.Controls.Add(Me.Label52)
        Me.GroupBox58.Controls.Add(Me.Label53)
        Me.GroupBox58.Controls.Add(Me.Label54)
        Me.GroupBox58.Controls.Add(Me.Label74)
        Me.GroupBox58.Controls.Add(Me.Label75)
        Me.GroupBox58.Controls.Add(Me.Label76)
        Me.GroupBox58.Controls.Add(Me.Label77)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one0)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one1)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one2)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one3)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one4)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one5)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one6)
        Me.GroupBox58.Controls.Add(Me.chkGPIOport_one7)
        Me.GroupBox58.Location = New System.Drawing.Point(16, 179)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(412, 138)
        Me.GroupBox58.TabIndex = 79
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "uC: GPIO Static Set"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(301, 115)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(61, 13)
        Me.Label444.TabIndex = 143
        Me.Label444.Text = "LDO_SEL2"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(242, 115)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(61, 13)
        Me.Label445.TabIndex = 142
        Me.Label445.Text = "LDO_SEL1"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(301, 61)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(49, 13)
        Me.Label443.TabIndex = 141
        Me.Label443.Text = "PWRON"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(266, 61)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(29, 13)
        Me.Label442.TabIndex = 140
        Me.Label442.Text = "CEN"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(217, 61)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(40, 13)
        Me.Label441.TabIndex = 139
        Me.Label441.Text = "MPIO5"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(173, 61)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(40, 13)
        Me.Label440.TabIndex = 138
        Me.Label440.Text = "MPIO4"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(129, 61)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(40, 13)
        Me.Label439.TabIndex = 137
        Me.Label439.Text = "MPIO3"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(85, 61)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(40, 13)
        Me.Label438.TabIndex = 136
        Me.Label438.Text = "MPIO2"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(41, 61)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(40, 13)
        Me.Label437.TabIndex = 135
        Me.Label437.Text = "MPIO1"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(-3, 61)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(40, 13)
        Me.Label436.TabIndex = 134
        Me.Label436.Text = "MPIO0"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(278, 10)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(96, 13)
        Me.Label89.TabIndex = 133
        Me.Label89.Text = "Checked=HIGH '1'"
        '
        'btnReadGPIO
        '
        Me.btnReadGPIO.Location = New System.Drawing.Point(362, 40)
        Me.btnReadGPIO.Name = "btnReadGPIO"
        Me.btnReadGPIO.Size = New System.Drawing.Size(44, 21)
        Me.btnReadGPIO.TabIndex = 132
        Me.btnReadGPIO.Text = "Read"
        Me.btnReadGPIO.UseVisualStyleBackColor = True
        '
        'btnWriteGPIO
        '
        Me.btnWriteGPIO.Location = New System.Drawing.Point(362, 78)
        Me.btnWriteGPIO.Name = "btnWriteGPIO"
        Me.btnWriteGPIO.Size = New System.Drawing.Size(44, 21)
        Me.btnWriteGPIO.TabIndex = 131
        Me.btnWriteGPIO.Text = "Write"
        Me.btnWriteGPIO.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(309, 82)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(29, 13)
        Me.Label81.TabIndex = 126
        Me.Label81.Text = "P2.0"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(265, 82)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 13)
        Me.Label82.TabIndex = 125
        Me.Label82.Text = "P2.1"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(221, 82)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 13)
        Me.Label83.TabIndex = 124
        Me.Label83.Text = "P2.2"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(177, 82)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 13)
        Me.Label84.TabIndex = 123
        Me.Label84.Text = "P2.3"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(133, 82)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(29, 13)
        Me.Label85.TabIndex = 122
        Me.Label85.Text = "P2.4"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(89, 82)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 13)
        Me.Label86.TabIndex = 121
        Me.Label86.Text = "P2.5"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(45, 82)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 13)
        Me.Label87.TabIndex = 120
        Me.Label87.Text = "P2.6"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(1, 82)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 13)
        Me.Label88.TabIndex = 119
        Me.Label88.Text = "P2.7"
        '
        'chkGPIOport_two0
        '
        Me.chkGPIOport_two0.AutoSize = True
        Me.chkGPIOport_two0.Location = New System.Drawing.Point(318, 98)
        Me.chkGPIOport_two0.Name = "chkGPIOport_two0"
        Me.chkGPIOport_two0.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two0.TabIndex = 118
        Me.chkGPIOport_two0.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two1
        '
        Me.chkGPIOport_two1.AutoSize = True
        Me.chkGPIOport_two1.Location = New System.Drawing.Point(274, 98)
        Me.chkGPIOport_two1.Name = "chkGPIOport_two1"
        Me.chkGPIOport_two1.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two1.TabIndex = 117
        Me.chkGPIOport_two1.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two2
        '
        Me.chkGPIOport_two2.AutoSize = True
        Me.chkGPIOport_two2.Location = New System.Drawing.Point(230, 98)
        Me.chkGPIOport_two2.Name = "chkGPIOport_two2"
        Me.chkGPIOport_two2.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two2.TabIndex = 116
        Me.chkGPIOport_two2.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two3
        '
        Me.chkGPIOport_two3.AutoSize = True
        Me.chkGPIOport_two3.Location = New System.Drawing.Point(186, 98)
        Me.chkGPIOport_two3.Name = "chkGPIOport_two3"
        Me.chkGPIOport_two3.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two3.TabIndex = 115
        Me.chkGPIOport_two3.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two4
        '
        Me.chkGPIOport_two4.AutoSize = True
        Me.chkGPIOport_two4.Location = New System.Drawing.Point(142, 98)
        Me.chkGPIOport_two4.Name = "chkGPIOport_two4"
        Me.chkGPIOport_two4.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two4.TabIndex = 114
        Me.chkGPIOport_two4.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two5
        '
        Me.chkGPIOport_two5.AutoSize = True
        Me.chkGPIOport_two5.Location = New System.Drawing.Point(98, 98)
        Me.chkGPIOport_two5.Name = "chkGPIOport_two5"
        Me.chkGPIOport_two5.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two5.TabIndex = 113
        Me.chkGPIOport_two5.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two6
        '
        Me.chkGPIOport_two6.AutoSize = True
        Me.chkGPIOport_two6.Location = New System.Drawing.Point(54, 98)
        Me.chkGPIOport_two6.Name = "chkGPIOport_two6"
        Me.chkGPIOport_two6.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two6.TabIndex = 112
        Me.chkGPIOport_two6.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two7
        '
        Me.chkGPIOport_two7.AutoSize = True
        Me.chkGPIOport_two7.Location = New System.Drawing.Point(10, 98)
        Me.chkGPIOport_two7.Name = "chkGPIOport_two7"
        Me.chkGPIOport_two7.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two7.TabIndex = 111
        Me.chkGPIOport_two7.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(309, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "P1.0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(265, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 13)
        Me.Label52.TabIndex = 109
        Me.Label52.Text = "P1.1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(221, 28)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 13)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "P1.2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(177, 28)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 13)
        Me.Label54.TabIndex = 107
        Me.Label54.Text = "P1.3"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(133, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(29, 13)
        Me.Label74.TabIndex = 106
        Me.Label74.Text = "P1.4"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(89, 28)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 13)
        Me.Label75.TabIndex = 105
        Me.Label75.Text = "P1.5"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(45, 28)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 13)
        Me.Label76.TabIndex = 104
        Me.Label76.Text = "P1.6"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(1, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 13)
        Me.Label77.TabIndex = 103
        Me.Label77.Text = "P1.7"
        '
        'chkGPIOport_one0
        '
        Me.chkGPIOport_one0.AutoSize = True
        Me.chkGPIOport_one0.Location = New System.Drawing.Point(318, 44)
        Me.chkGPIOport_one0.Name = "chkGPIOport_one0"
        Me.chkGPIOport_one0.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one0.TabIndex = 102
        Me.chkGPIOport_one0.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one1
        '
        Me.chkGPIOport_one1.AutoSize = True
        Me.chkGPIOport_one1.Location = New System.Drawing.Point(274, 44)
        Me.chkGPIOport_one1.Name = "chkGPIOport_one1"
        Me.chkGPIOport_one1.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one1.TabIndex = 101
        Me.chkGPIOport_one1.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one2
        '
        Me.chkGPIOport_one2.AutoSize = True
        Me.chkGPIOport_one2.Location = New System.Drawing.Point(230, 44)
        Me.chkGPIOport_one2.Name = "chkGPIOport_one2"
        Me.chkGPIOport_one2.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one2.TabIndex = 100
        Me.chkGPIOport_one2.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one3
        '
        Me.chkGPIOport_one3.AutoSize = True
        Me.chkGPIOport_one3.Location = New System.Drawing.Point(186, 44)
        Me.chkGPIOport_one3.Name = "chkGPIOport_one3"
        Me.chkGPIOport_one3.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one3.TabIndex = 99
        Me.chkGPIOport_one3.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one4
        '
        Me.chkGPIOport_one4.AutoSize = True
        Me.chkGPIOport_one4.Location = New System.Drawing.Point(142, 44)
        Me.chkGPIOport_one4.Name = "chkGPIOport_one4"
        Me.chkGPIOport_one4.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one4.TabIndex = 98
        Me.chkGPIOport_one4.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one5
        '
        Me.chkGPIOport_one5.AutoSize = True
        Me.chkGPIOport_one5.Location = New System.Drawing.Point(98, 44)
        Me.chkGPIOport_one5.Name = "chkGPIOport_one5"
        Me.chkGPIOport_one5.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one5.TabIndex = 97
        Me.chkGPIOport_one5.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one6
        '
        Me.chkGPIOport_one6.AutoSize = True
        Me.chkGPIOport_one6.Location = New System.Drawing.Point(54, 44)
        Me.chkGPIOport_one6.Name = "chkGPIOport_one6"
        Me.chkGPIOport_one6.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one6.TabIndex = 96
        Me.chkGPIOport_one6.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one7
        '
        Me.chkGPIOport_one7.AutoSize = True
        Me.chkGPIOport_one7.Location = New System.Drawing.Point(10, 44)
        Me.chkGPIOport_one7.Name = "chkGPIOport_one7"
        Me.chkGPIOport_one7.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one7.TabIndex = 95
        Me.chkGPIOport_one7.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.radioI2Cfreq15)
        Me.GroupBox28.Controls.Add(Me.radioI2Cfreq12)
        Me.GroupBox28.Controls.Add(Me.radioI2Cfreq11)
        Me.GroupBox28.Controls.Add(Me.radioI2Cfreq10)
        Me.GroupBox28.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(200, 64)
        Me.GroupBox28.TabIndex = 76
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "uC: I2C Frequency"
        '
        'radioI2Cfreq15
        '
        Me.radioI2Cfreq15.AutoSize = True
        Me.radioI2Cfreq15.Location = New System.Drawing.Point(98, 41)
        Me.radioI2Cfreq15.Name = "radioI2Cfreq15"
        Me.radioI2Cfreq15.Size = New System.Drawing.Size(53, 17)
        Me.radioI2Cfreq15.TabIndex = 3
        Me.radioI2Cfreq15.Text = "1MHz" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.radioI2Cfreq15.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq12
        '
        Me.radioI2Cfreq12.AutoSize = True
        Me.radioI2Cfreq12.Checked = True
        Me.radioI2Cfreq12.Location = New System.Drawing.Point(7, 41)
        Me.radioI2Cfreq12.Name = "radioI2Cfreq12"
        Me.radioI2Cfreq12.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq12.TabIndex = 2
        Me.radioI2Cfreq12.TabStop = True
        Me.radioI2Cfreq12.Text = "400kHz" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.radioI2Cfreq12.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq11
        '
        Me.radioI2Cfreq11.AutoSize = True
        Me.radioI2Cfreq11.Location = New System.Drawing.Point(98, 16)
        Me.radioI2Cfreq11.Name = "radioI2Cfreq11"
        Me.radioI2Cfreq11.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq11.TabIndex = 1
        Me.radioI2Cfreq11.Text = "200kHz"
        Me.radioI2Cfreq11.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq10
        '
        Me.radioI2Cfreq10.AutoSize = True
        Me.radioI2Cfreq10.Location = New System.Drawing.Point(7, 16)
        Me.radioI2Cfreq10.Name = "radioI2Cfreq10"
        Me.radioI2Cfreq10.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq10.TabIndex = 0
        Me.radioI2Cfreq10.Text = "100kHz"
        Me.radioI2Cfreq10.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.gboxEVENT4)
        Me.TabPage34.Controls.Add(Me.gboxEVENT3)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage34.TabIndex = 22
        Me.TabPage34.Text = "EVENT3/4"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'gboxEVENT4
        '
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_quickset)
        Me.gboxEVENT4.Controls.Add(Me.btnRead4294)
        Me.gboxEVENT4.Controls.Add(Me.btnWrite4294)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_7)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_0)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_1)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_2)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_3)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_4)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_5)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_FAULT_6)
        Me.gboxEVENT4.Controls.Add(Me.Label149)
        Me.gboxEVENT4.Controls.Add(Me.Label150)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_quickset)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_quickset)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_quickset)
        Me.gboxEVENT4.Controls.Add(Me.btnRead4227)
        Me.gboxEVENT4.Controls.Add(Me.Label151)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_0)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_1)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_2)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_3)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_4)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_5)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_6)
        Me.gboxEVENT4.Controls.Add(Me.btnEVENTfour_STATUS_7)
        Me.gboxEVENT4.Controls.Add(Me.btnRead4323)
        Me.gboxEVENT4.Controls.Add(Me.btnWrite4323)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_7)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_0)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_1)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_2)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_3)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_4)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_5)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_SENSE_6)
        Me.gboxEVENT4.Controls.Add(Me.Label152)
        Me.gboxEVENT4.Controls.Add(Me.btnRead371)
        Me.gboxEVENT4.Controls.Add(Me.btnWrite371)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_7)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_0)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_1)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_2)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_3)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_4)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_5)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_PRIO_6)
        Me.gboxEVENT4.Controls.Add(Me.Label153)
        Me.gboxEVENT4.Controls.Add(Me.btnRead4291)
        Me.gboxEVENT4.Controls.Add(Me.btnWrite4291)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_7)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_0)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_1)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_2)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_3)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_4)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_5)
        Me.gboxEVENT4.Controls.Add(Me.cboEVENTfour_MASK_6)
        Me.gboxEVENT4.Controls.Add(Me.Label154)
        Me.gboxEVENT4.Controls.Add(Me.Label155)
        Me.gboxEVENT4.Controls.Add(Me.btnRead4163)
        Me.gboxEVENT4.Controls.Add(Me.btnWrite4163)
        Me.gboxEVENT4.Controls.Add(Me.Panel43)
        Me.gboxEVENT4.Controls.Add(Me.Panel44)
        Me.gboxEVENT4.Controls.Add(Me.Panel45)
        Me.gboxEVENT4.Controls.Add(Me.Panel46)
        Me.gboxEVENT4.Controls.Add(Me.Panel47)
        Me.gboxEVENT4.Controls.Add(Me.Panel48)
        Me.gboxEVENT4.Controls.Add(Me.Panel49)
        Me.gboxEVENT4.Controls.Add(Me.Panel50)
        Me.gboxEVENT4.Location = New System.Drawing.Point(597, 18)
        Me.gboxEVENT4.Name = "gboxEVENT4"
        Me.gboxEVENT4.Size = New System.Drawing.Size(590, 313)
        Me.gboxEVENT4.TabIndex = 43
        Me.gboxEVENT4.TabStop = False
        Me.gboxEVENT4.Text = "EVENT 4 (Reg 0x1043) :: STATUS 4 (Reg0x1083)"
        '
        'cboEVENTfour_FAULT_quickset
        '
        Me.cboEVENTfour_FAULT_quickset.Location = New System.Drawing.Point(518, 284)
        Me.cboEVENTfour_FAULT_quickset.Name = "cboEVENTfour_FAULT_quickset"
        Me.cboEVENTfour_FAULT_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_quickset.TabIndex = 124
        '
        'btnRead4294
        '
        Me.btnRead4294.Location = New System.Drawing.Point(532, 229)
        Me.btnRead4294.Name = "btnRead4294"
        Me.btnRead4294.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4294.TabIndex = 123
        Me.btnRead4294.Text = "Read"
        Me.btnRead4294.UseVisualStyleBackColor = True
        '
        'btnWrite4294
        '
        Me.btnWrite4294.Location = New System.Drawing.Point(532, 257)
        Me.btnWrite4294.Name = "btnWrite4294"
        Me.btnWrite4294.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4294.TabIndex = 122
        Me.btnWrite4294.Text = "Write"
        Me.btnWrite4294.UseVisualStyleBackColor = True
        '
        'cboEVENTfour_FAULT_7
        '
        Me.cboEVENTfour_FAULT_7.Location = New System.Drawing.Point(518, 36)
        Me.cboEVENTfour_FAULT_7.Name = "cboEVENTfour_FAULT_7"
        Me.cboEVENTfour_FAULT_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_7.TabIndex = 121
        '
        'cboEVENTfour_FAULT_0
        '
        Me.cboEVENTfour_FAULT_0.Location = New System.Drawing.Point(518, 197)
        Me.cboEVENTfour_FAULT_0.Name = "cboEVENTfour_FAULT_0"
        Me.cboEVENTfour_FAULT_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_0.TabIndex = 120
        '
        'cboEVENTfour_FAULT_1
        '
        Me.cboEVENTfour_FAULT_1.Location = New System.Drawing.Point(518, 174)
        Me.cboEVENTfour_FAULT_1.Name = "cboEVENTfour_FAULT_1"
        Me.cboEVENTfour_FAULT_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_1.TabIndex = 119
        '
        'cboEVENTfour_FAULT_2
        '
        Me.cboEVENTfour_FAULT_2.Location = New System.Drawing.Point(518, 151)
        Me.cboEVENTfour_FAULT_2.Name = "cboEVENTfour_FAULT_2"
        Me.cboEVENTfour_FAULT_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_2.TabIndex = 118
        '
        'cboEVENTfour_FAULT_3
        '
        Me.cboEVENTfour_FAULT_3.Location = New System.Drawing.Point(518, 128)
        Me.cboEVENTfour_FAULT_3.Name = "cboEVENTfour_FAULT_3"
        Me.cboEVENTfour_FAULT_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_3.TabIndex = 117
        '
        'cboEVENTfour_FAULT_4
        '
        Me.cboEVENTfour_FAULT_4.Location = New System.Drawing.Point(518, 105)
        Me.cboEVENTfour_FAULT_4.Name = "cboEVENTfour_FAULT_4"
        Me.cboEVENTfour_FAULT_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_4.TabIndex = 116
        '
        'cboEVENTfour_FAULT_5
        '
        Me.cboEVENTfour_FAULT_5.Location = New System.Drawing.Point(518, 82)
        Me.cboEVENTfour_FAULT_5.Name = "cboEVENTfour_FAULT_5"
        Me.cboEVENTfour_FAULT_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_5.TabIndex = 115
        '
        'cboEVENTfour_FAULT_6
        '
        Me.cboEVENTfour_FAULT_6.Location = New System.Drawing.Point(518, 59)
        Me.cboEVENTfour_FAULT_6.Name = "cboEVENTfour_FAULT_6"
        Me.cboEVENTfour_FAULT_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_FAULT_6.TabIndex = 114
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(515, 7)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(74, 26)
        Me.Label149.TabIndex = 113
        Me.Label149.Text = "FAULT MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C6"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(216, 292)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(54, 13)
        Me.Label150.TabIndex = 112
        Me.Label150.Text = "Quick Set"
        '
        'cboEVENTfour_PRIO_quickset
        '
        Me.cboEVENTfour_PRIO_quickset.Location = New System.Drawing.Point(440, 284)
        Me.cboEVENTfour_PRIO_quickset.Name = "cboEVENTfour_PRIO_quickset"
        Me.cboEVENTfour_PRIO_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_quickset.TabIndex = 111
        '
        'cboEVENTfour_MASK_quickset
        '
        Me.cboEVENTfour_MASK_quickset.Location = New System.Drawing.Point(362, 284)
        Me.cboEVENTfour_MASK_quickset.Name = "cboEVENTfour_MASK_quickset"
        Me.cboEVENTfour_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_quickset.TabIndex = 110
        '
        'cboEVENTfour_SENSE_quickset
        '
        Me.cboEVENTfour_SENSE_quickset.Location = New System.Drawing.Point(283, 284)
        Me.cboEVENTfour_SENSE_quickset.Name = "cboEVENTfour_SENSE_quickset"
        Me.cboEVENTfour_SENSE_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_quickset.TabIndex = 109
        '
        'btnRead4227
        '
        Me.btnRead4227.Location = New System.Drawing.Point(217, 229)
        Me.btnRead4227.Name = "btnRead4227"
        Me.btnRead4227.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4227.TabIndex = 108
        Me.btnRead4227.Text = "Read"
        Me.btnRead4227.UseVisualStyleBackColor = True
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(212, 20)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(56, 13)
        Me.Label151.TabIndex = 107
        Me.Label151.Text = "STATUS4"
        '
        'btnEVENTfour_STATUS_0
        '
        Me.btnEVENTfour_STATUS_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_0.Location = New System.Drawing.Point(210, 197)
        Me.btnEVENTfour_STATUS_0.Name = "btnEVENTfour_STATUS_0"
        Me.btnEVENTfour_STATUS_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_0.TabIndex = 106
        Me.btnEVENTfour_STATUS_0.Text = "--"
        Me.btnEVENTfour_STATUS_0.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_1
        '
        Me.btnEVENTfour_STATUS_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_1.Location = New System.Drawing.Point(210, 174)
        Me.btnEVENTfour_STATUS_1.Name = "btnEVENTfour_STATUS_1"
        Me.btnEVENTfour_STATUS_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_1.TabIndex = 105
        Me.btnEVENTfour_STATUS_1.Text = "--"
        Me.btnEVENTfour_STATUS_1.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_2
        '
        Me.btnEVENTfour_STATUS_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_2.Location = New System.Drawing.Point(210, 151)
        Me.btnEVENTfour_STATUS_2.Name = "btnEVENTfour_STATUS_2"
        Me.btnEVENTfour_STATUS_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_2.TabIndex = 104
        Me.btnEVENTfour_STATUS_2.Text = "--"
        Me.btnEVENTfour_STATUS_2.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_3
        '
        Me.btnEVENTfour_STATUS_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_3.Location = New System.Drawing.Point(210, 128)
        Me.btnEVENTfour_STATUS_3.Name = "btnEVENTfour_STATUS_3"
        Me.btnEVENTfour_STATUS_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_3.TabIndex = 103
        Me.btnEVENTfour_STATUS_3.Text = "--"
        Me.btnEVENTfour_STATUS_3.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_4
        '
        Me.btnEVENTfour_STATUS_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_4.Location = New System.Drawing.Point(210, 105)
        Me.btnEVENTfour_STATUS_4.Name = "btnEVENTfour_STATUS_4"
        Me.btnEVENTfour_STATUS_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_4.TabIndex = 102
        Me.btnEVENTfour_STATUS_4.Text = "--"
        Me.btnEVENTfour_STATUS_4.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_5
        '
        Me.btnEVENTfour_STATUS_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_5.Location = New System.Drawing.Point(210, 82)
        Me.btnEVENTfour_STATUS_5.Name = "btnEVENTfour_STATUS_5"
        Me.btnEVENTfour_STATUS_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_5.TabIndex = 101
        Me.btnEVENTfour_STATUS_5.Text = "--"
        Me.btnEVENTfour_STATUS_5.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_6
        '
        Me.btnEVENTfour_STATUS_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_6.Location = New System.Drawing.Point(210, 59)
        Me.btnEVENTfour_STATUS_6.Name = "btnEVENTfour_STATUS_6"
        Me.btnEVENTfour_STATUS_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_6.TabIndex = 100
        Me.btnEVENTfour_STATUS_6.Text = "--"
        Me.btnEVENTfour_STATUS_6.UseVisualStyleBackColor = False
        '
        'btnEVENTfour_STATUS_7
        '
        Me.btnEVENTfour_STATUS_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_STATUS_7.Location = New System.Drawing.Point(210, 36)
        Me.btnEVENTfour_STATUS_7.Name = "btnEVENTfour_STATUS_7"
        Me.btnEVENTfour_STATUS_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_STATUS_7.TabIndex = 99
        Me.btnEVENTfour_STATUS_7.Text = "--"
        Me.btnEVENTfour_STATUS_7.UseVisualStyleBackColor = False
        '
        'btnRead4323
        '
        Me.btnRead4323.Location = New System.Drawing.Point(297, 229)
        Me.btnRead4323.Name = "btnRead4323"
        Me.btnRead4323.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4323.TabIndex = 98
        Me.btnRead4323.Text = "Read"
        Me.btnRead4323.UseVisualStyleBackColor = True
        '
        'btnWrite4323
        '
        Me.btnWrite4323.Location = New System.Drawing.Point(297, 257)
        Me.btnWrite4323.Name = "btnWrite4323"
        Me.btnWrite4323.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4323.TabIndex = 97
        Me.btnWrite4323.Text = "Write"
        Me.btnWrite4323.UseVisualStyleBackColor = True
        '
        'cboEVENTfour_SENSE_7
        '
        Me.cboEVENTfour_SENSE_7.Location = New System.Drawing.Point(283, 36)
        Me.cboEVENTfour_SENSE_7.Name = "cboEVENTfour_SENSE_7"
        Me.cboEVENTfour_SENSE_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_7.TabIndex = 96
        '
        'cboEVENTfour_SENSE_0
        '
        Me.cboEVENTfour_SENSE_0.Location = New System.Drawing.Point(283, 197)
        Me.cboEVENTfour_SENSE_0.Name = "cboEVENTfour_SENSE_0"
        Me.cboEVENTfour_SENSE_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_0.TabIndex = 95
        '
        'cboEVENTfour_SENSE_1
        '
        Me.cboEVENTfour_SENSE_1.Location = New System.Drawing.Point(283, 174)
        Me.cboEVENTfour_SENSE_1.Name = "cboEVENTfour_SENSE_1"
        Me.cboEVENTfour_SENSE_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_1.TabIndex = 94
        '
        'cboEVENTfour_SENSE_2
        '
        Me.cboEVENTfour_SENSE_2.Location = New System.Drawing.Point(283, 151)
        Me.cboEVENTfour_SENSE_2.Name = "cboEVENTfour_SENSE_2"
        Me.cboEVENTfour_SENSE_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_2.TabIndex = 93
        '
        'cboEVENTfour_SENSE_3
        '
        Me.cboEVENTfour_SENSE_3.Location = New System.Drawing.Point(283, 128)
        Me.cboEVENTfour_SENSE_3.Name = "cboEVENTfour_SENSE_3"
        Me.cboEVENTfour_SENSE_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_3.TabIndex = 92
        '
        'cboEVENTfour_SENSE_4
        '
        Me.cboEVENTfour_SENSE_4.Location = New System.Drawing.Point(283, 105)
        Me.cboEVENTfour_SENSE_4.Name = "cboEVENTfour_SENSE_4"
        Me.cboEVENTfour_SENSE_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_4.TabIndex = 91
        '
        'cboEVENTfour_SENSE_5
        '
        Me.cboEVENTfour_SENSE_5.Location = New System.Drawing.Point(283, 82)
        Me.cboEVENTfour_SENSE_5.Name = "cboEVENTfour_SENSE_5"
        Me.cboEVENTfour_SENSE_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_5.TabIndex = 90
        '
        'cboEVENTfour_SENSE_6
        '
        Me.cboEVENTfour_SENSE_6.Location = New System.Drawing.Point(283, 59)
        Me.cboEVENTfour_SENSE_6.Name = "cboEVENTfour_SENSE_6"
        Me.cboEVENTfour_SENSE_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_SENSE_6.TabIndex = 89
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(280, 7)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(73, 26)
        Me.Label152.TabIndex = 88
        Me.Label152.Text = "SENSITIVITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10E3"
        '
        'btnRead371
        '
        Me.btnRead371.Location = New System.Drawing.Point(454, 229)
        Me.btnRead371.Name = "btnRead371"
        Me.btnRead371.Size = New System.Drawing.Size(48, 21)
        Me.btnRead371.TabIndex = 87
        Me.btnRead371.Text = "Read"
        Me.btnRead371.UseVisualStyleBackColor = True
        '
        'btnWrite371
        '
        Me.btnWrite371.Location = New System.Drawing.Point(454, 257)
        Me.btnWrite371.Name = "btnWrite371"
        Me.btnWrite371.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite371.TabIndex = 86
        Me.btnWrite371.Text = "Write"
        Me.btnWrite371.UseVisualStyleBackColor = True
        '
        'cboEVENTfour_PRIO_7
        '
        Me.cboEVENTfour_PRIO_7.Location = New System.Drawing.Point(440, 36)
        Me.cboEVENTfour_PRIO_7.Name = "cboEVENTfour_PRIO_7"
    End Sub
End Class
