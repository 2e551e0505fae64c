Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1.SetToolTip(Me.btnHIDConnect, "Click to (re)Connect to HID USB Dongle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: will reset all GPIOs to default state" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnHIDConnect.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1314, 24)
        Me.MenuStrip1.TabIndex = 154
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileSave, Me.mnuFileOpen, Me.mnuExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSave.Size = New System.Drawing.Size(146, 22)
        Me.mnuFileSave.Text = "&Save"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileOpen.Size = New System.Drawing.Size(146, 22)
        Me.mnuFileOpen.Text = "&Open"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(146, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(107, 22)
        Me.mnuAbout.Text = "&About"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(1169, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(138, 38)
        Me.Panel1.TabIndex = 155
        '
        'gboxInterfaceSel
        '
        Me.gboxInterfaceSel.Controls.Add(Me.cboInterfaceSel)
        Me.gboxInterfaceSel.Location = New System.Drawing.Point(1033, 27)
        Me.gboxInterfaceSel.Name = "gboxInterfaceSel"
        Me.gboxInterfaceSel.Size = New System.Drawing.Size(132, 43)
        Me.gboxInterfaceSel.TabIndex = 156
        Me.gboxInterfaceSel.TabStop = False
        Me.gboxInterfaceSel.Text = "Interface"
        '
        'cboInterfaceSel
        '
        Me.cboInterfaceSel.FormattingEnabled = True
        Me.cboInterfaceSel.Location = New System.Drawing.Point(6, 14)
        Me.cboInterfaceSel.Name = "cboInterfaceSel"
        Me.cboInterfaceSel.Size = New System.Drawing.Size(120, 21)
        Me.cboInterfaceSel.TabIndex = 0
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.gBoxBtnEnable)
        Me.TabPage32.Controls.Add(Me.btnSkewID)
        Me.TabPage32.Controls.Add(Me.btnWriteUART)
        Me.TabPage32.Controls.Add(Me.btnAsync)
        Me.TabPage32.Controls.Add(Me.gboxUART_LOG)
        Me.TabPage32.Controls.Add(Me.btnCancel)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage32.TabIndex = 19
        Me.TabPage32.Text = "HID/UART"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'gBoxBtnEnable
        '
        Me.gBoxBtnEnable.Controls.Add(Me.Label166)
        Me.gBoxBtnEnable.Controls.Add(Me.Label45)
        Me.gBoxBtnEnable.Controls.Add(Me.numUpDnBtnEnableIndex)
        Me.gBoxBtnEnable.Controls.Add(Me.btnBtnEnable)
        Me.gBoxBtnEnable.Location = New System.Drawing.Point(962, 224)
        Me.gBoxBtnEnable.Name = "gBoxBtnEnable"
        Me.gBoxBtnEnable.Size = New System.Drawing.Size(224, 94)
        Me.gBoxBtnEnable.TabIndex = 156
        Me.gBoxBtnEnable.TabStop = False
        Me.gBoxBtnEnable.Text = "Force Enable Read Button by RegAddr"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(100, 64)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(118, 26)
        Me.Label166.TabIndex = 157
        Me.Label166.Text = "Note, for Manual Read " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "button enter ""5010'"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(74, 27)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 13)
        Me.Label45.TabIndex = 156
        Me.Label45.Text = "Register Address (hex)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'numUpDnBtnEnableIndex
        '
        Me.numUpDnBtnEnableIndex.Hexadecimal = True
        Me.numUpDnBtnEnableIndex.Location = New System.Drawing.Point(17, 25)
        Me.numUpDnBtnEnableIndex.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUpDnBtnEnableIndex.Name = "numUpDnBtnEnableIndex"
        Me.numUpDnBtnEnableIndex.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnBtnEnableIndex.TabIndex = 155
        Me.numUpDnBtnEnableIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBtnEnable
        '
        Me.btnBtnEnable.Location = New System.Drawing.Point(17, 55)
        Me.btnBtnEnable.Name = "btnBtnEnable"
        Me.btnBtnEnable.Size = New System.Drawing.Size(64, 26)
        Me.btnBtnEnable.TabIndex = 154
        Me.btnBtnEnable.Text = "Btn EN"
        Me.btnBtnEnable.UseVisualStyleBackColor = True
        '
        'btnSkewID
        '
        Me.btnSkewID.Location = New System.Drawing.Point(1093, 61)
        Me.btnSkewID.Name = "btnSkewID"
        Me.btnSkewID.Size = New System.Drawing.Size(75, 23)
        Me.btnSkewID.TabIndex = 153
        Me.btnSkewID.Text = "Skew ID"
        Me.btnSkewID.UseVisualStyleBackColor = True
        Me.btnSkewID.Visible = False
        '
        'btnWriteUART
        '
        Me.btnWriteUART.Location = New System.Drawing.Point(966, 55)
        Me.btnWriteUART.Name = "btnWriteUART"
        Me.btnWriteUART.Size = New System.Drawing.Size(105, 29)
        Me.btnWriteUART.TabIndex = 42
        Me.btnWriteUART.Text = "Write UART"
        Me.btnWriteUART.UseVisualStyleBackColor = True
        Me.btnWriteUART.Visible = False
        '
        'btnAsync
        '
        Me.btnAsync.Location = New System.Drawing.Point(798, 103)
        Me.btnAsync.Name = "btnAsync"
        Me.btnAsync.Size = New System.Drawing.Size(114, 66)
        Me.btnAsync.TabIndex = 0
        Me.btnAsync.Text = "Listen to HID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for SPMI data)"
        Me.btnAsync.UseVisualStyleBackColor = True
        '
        'gboxUART_LOG
        '
        Me.gboxUART_LOG.Controls.Add(Me.btnClearLog1)
        Me.gboxUART_LOG.Controls.Add(Me.btnSaveLog1)
        Me.gboxUART_LOG.Controls.Add(Me.clearlog)
        Me.gboxUART_LOG.Controls.Add(Me.listBox_HID)
        Me.gboxUART_LOG.Controls.Add(Me.savelog)
        Me.gboxUART_LOG.Location = New System.Drawing.Point(18, 15)
        Me.gboxUART_LOG.Name = "gboxUART_LOG"
        Me.gboxUART_LOG.Size = New System.Drawing.Size(752, 303)
        Me.gboxUART_LOG.TabIndex = 151
        Me.gboxUART_LOG.TabStop = False
        Me.gboxUART_LOG.Text = "HID Report/UART Packet Rx Log"
        '
        'btnClearLog1
        '
        Me.btnClearLog1.Location = New System.Drawing.Point(150, 268)
        Me.btnClearLog1.Name = "btnClearLog1"
        Me.btnClearLog1.Size = New System.Drawing.Size(96, 22)
        Me.btnClearLog1.TabIndex = 156
        Me.btnClearLog1.Text = "Clear Log"
        Me.btnClearLog1.UseVisualStyleBackColor = True
        '
        'btnSaveLog1
        '
        Me.btnSaveLog1.Location = New System.Drawing.Point(13, 268)
        Me.btnSaveLog1.Name = "btnSaveLog1"
        Me.btnSaveLog1.Size = New System.Drawing.Size(96, 22)
        Me.btnSaveLog1.TabIndex = 155
        Me.btnSaveLog1.Text = "Save Log"
        Me.btnSaveLog1.UseVisualStyleBackColor = True
        Me.btnSaveLog1.Visible = False
        '
        'clearlog
        '
        Me.clearlog.Location = New System.Drawing.Point(170, 395)
        Me.clearlog.Name = "clearlog"
        Me.clearlog.Size = New System.Drawing.Size(96, 20)
        Me.clearlog.TabIndex = 154
        Me.clearlog.Text = "Clear Log"
        Me.clearlog.UseVisualStyleBackColor = True
        '
        'listBox_HID
        '
        Me.listBox_HID.FormattingEnabled = True
        Me.listBox_HID.Location = New System.Drawing.Point(19, 31)
        Me.listBox_HID.Margin = New System.Windows.Forms.Padding(2)
        Me.listBox_HID.Name = "listBox_HID"
        Me.listBox_HID.Size = New System.Drawing.Size(728, 225)
        Me.listBox_HID.TabIndex = 146
        '
        'savelog
        '
        Me.savelog.Location = New System.Drawing.Point(34, 395)
        Me.savelog.Name = "savelog"
        Me.savelog.Size = New System.Drawing.Size(96, 20)
        Me.savelog.TabIndex = 2
        Me.savelog.Text = "Save Log"
        Me.savelog.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(798, 186)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(114, 66)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel Listening"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'TabPage99
        '
        Me.TabPage99.Controls.Add(Me.gBox_Search_I2C_ADDR)
        Me.TabPage99.Controls.Add(Me.GroupBox42)
        Me.TabPage99.Controls.Add(Me.GroupBox27)
        Me.TabPage99.Controls.Add(Me.btnTestTrimForm)
        Me.TabPage99.Controls.Add(Me.GroupBox19)
        Me.TabPage99.Controls.Add(Me.GroupBox73)
        Me.TabPage99.Location = New System.Drawing.Point(4, 22)
        Me.TabPage99.Name = "TabPage99"
        Me.TabPage99.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage99.TabIndex = 5
        Me.TabPage99.Text = "Engineering"
        Me.TabPage99.UseVisualStyleBackColor = True
        '
        'gBox_Search_I2C_ADDR
        '
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.Label450)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.chkboxLinkRegAddrStSp)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.numUpDnSlaveAddrSweep3)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.numUpDnSlaveAddrSweep2)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.numUpDnSlaveAddrSweep1)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.numUpDnSlaveAddrSweep0)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.Label446)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.Label447)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.Label448)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.Label449)
        Me.gBox_Search_I2C_ADDR.Controls.Add(Me.btnSearchAllSlaveAddr0)
        Me.gBox_Search_I2C_ADDR.Location = New System.Drawing.Point(969, 84)
        Me.gBox_Search_I2C_ADDR.Name = "gBox_Search_I2C_ADDR"
        Me.gBox_Search_I2C_ADDR.Size = New System.Drawing.Size(312, 154)
        Me.gBox_Search_I2C_ADDR.TabIndex = 183
        Me.gBox_Search_I2C_ADDR.TabStop = False
        Me.gBox_Search_I2C_ADDR.Text = "General I2C Slave and Reg Addr Sweep (via Reads)"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(1, 125)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(182, 26)
        Me.Label450.TabIndex = 197
        Me.Label450.Text = "NOTE: Start/Stop Slave or Reg Addr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "can be set " & _
    "to any valid values"
        '
        'chkboxLinkRegAddrStSp
        '
        Me.chkboxLinkRegAddrStSp.AutoSize = True
        Me.chkboxLinkRegAddrStSp.Checked = True
        Me.chkboxLinkRegAddrStSp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxLinkRegAddrStSp.Location = New System.Drawing.Point(38, 102)
        Me.chkboxLinkRegAddrStSp.Name = "chkboxLinkRegAddrStSp"
        Me.chkboxLinkRegAddrStSp.Size = New System.Drawing.Size(147, 17)
        Me.chkboxLinkRegAddrStSp.TabIndex = 196
        Me.chkboxLinkRegAddrStSp.Text = "Link RegAddr Start->Stop"
        Me.chkboxLinkRegAddrStSp.UseVisualStyleBackColor = True
        '
        'numUpDnSlaveAddrSweep3
        '
        Me.numUpDnSlaveAddrSweep3.Enabled = False
        Me.numUpDnSlaveAddrSweep3.Hexadecimal = True
        Me.numUpDnSlaveAddrSweep3.Location = New System.Drawing.Point(226, 76)
        Me.numUpDnSlaveAddrSweep3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnSlaveAddrSweep3.Name = "numUpDnSlaveAddrSweep3"
        Me.numUpDnSlaveAddrSweep3.Size = New System.Drawing.Size(69, 20)
        Me.numUpDnSlaveAddrSweep3.TabIndex = 193
        Me.numUpDnSlaveAddrSweep3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numUpDnSlaveAddrSweep2
        '
        Me.numUpDnSlaveAddrSweep2.Hexadecimal = True
        Me.numUpDnSlaveAddrSweep2.Location = New System.Drawing.Point(116, 76)
        Me.numUpDnSlaveAddrSweep2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnSlaveAddrSweep2.Name = "numUpDnSlaveAddrSweep2"
        Me.numUpDnSlaveAddrSweep2.Size = New System.Drawing.Size(69, 20)
        Me.numUpDnSlaveAddrSweep2.TabIndex = 191
        Me.numUpDnSlaveAddrSweep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numUpDnSlaveAddrSweep1
        '
        Me.numUpDnSlaveAddrSweep1.Hexadecimal = True
        Me.numUpDnSlaveAddrSweep1.Location = New System.Drawing.Point(226, 39)
        Me.numUpDnSlaveAddrSweep1.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.numUpDnSlaveAddrSweep1.Name = "numUpDnSlaveAddrSweep1"
        Me.numUpDnSlaveAddrSweep1.Size = New System.Drawing.Size(69, 20)
        Me.numUpDnSlaveAddrSweep1.TabIndex = 190
        Me.numUpDnSlaveAddrSweep1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numUpDnSlaveAddrSweep1.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'numUpDnSlaveAddrSweep0
        '
        Me.numUpDnSlaveAddrSweep0.Hexadecimal = True
        Me.numUpDnSlaveAddrSweep0.Location = New System.Drawing.Point(116, 39)
        Me.numUpDnSlaveAddrSweep0.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.numUpDnSlaveAddrSweep0.Name = "numUpDnSlaveAddrSweep0"
        Me.numUpDnSlaveAddrSweep0.Size = New System.Drawing.Size(69, 20)
        Me.numUpDnSlaveAddrSweep0.TabIndex = 189
        Me.numUpDnSlaveAddrSweep0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numUpDnSlaveAddrSweep0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(4, 71)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(104, 26)
        Me.Label446.TabIndex = 188
        Me.Label446.Text = "8-bit Reg Addr (hex) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to ping (0x00~FF)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(23, 34)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(85, 26)
        Me.Label447.TabIndex = 187
        Me.Label447.Text = "7-bit Slave Addr " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hex) (0x00~7F)"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(223, 22)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(54, 13)
        Me.Label448.TabIndex = 186
        Me.Label448.Text = "Stop Addr"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(114, 22)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(54, 13)
        Me.Label449.TabIndex = 185
        Me.Label449.Text = "Start Addr"
        '
        'btnSearchAllSlaveAddr0
        '
        Me.btnSearchAllSlaveAddr0.Location = New System.Drawing.Point(208, 108)
        Me.btnSearchAllSlaveAddr0.Name = "btnSearchAllSlaveAddr0"
        Me.btnSearchAllSlaveAddr0.Size = New System.Drawing.Size(87, 37)
        Me.btnSearchAllSlaveAddr0.TabIndex = 181
        Me.btnSearchAllSlaveAddr0.Text = "Sweep All Slave Addr"
        Me.btnSearchAllSlaveAddr0.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.radioSPIfreq4)
        Me.GroupBox42.Controls.Add(Me.radioSPIfreq3)
        Me.GroupBox42.Controls.Add(Me.radioSPIfreq2)
        Me.GroupBox42.Controls.Add(Me.radioSPIfreq1)
        Me.GroupBox42.Controls.Add(Me.radioSPIfreq0)
        Me.GroupBox42.Enabled = False
        Me.GroupBox42.Location = New System.Drawing.Point(4, 244)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(415, 49)
        Me.GroupBox42.TabIndex = 74
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "SPI Frequency"
        Me.GroupBox42.Visible = False
        '
        'radioSPIfreq4
        '
        Me.radioSPIfreq4.AutoSize = True
        Me.radioSPIfreq4.Location = New System.Drawing.Point(335, 19)
        Me.radioSPIfreq4.Name = "radioSPIfreq4"
        Me.radioSPIfreq4.Size = New System.Drawing.Size(59, 17)
        Me.radioSPIfreq4.TabIndex = 4
        Me.radioSPIfreq4.Text = "12MHz"
        Me.radioSPIfreq4.UseVisualStyleBackColor = True
        '
        'radioSPIfreq3
        '
        Me.radioSPIfreq3.AutoSize = True
        Me.radioSPIfreq3.Location = New System.Drawing.Point(259, 19)
        Me.radioSPIfreq3.Name = "radioSPIfreq3"
        Me.radioSPIfreq3.Size = New System.Drawing.Size(53, 17)
        Me.radioSPIfreq3.TabIndex = 3
        Me.radioSPIfreq3.Text = "6MHz"
        Me.radioSPIfreq3.UseVisualStyleBackColor = True
        '
        'radioSPIfreq2
        '
        Me.radioSPIfreq2.AutoSize = True
        Me.radioSPIfreq2.Checked = True
        Me.radioSPIfreq2.Location = New System.Drawing.Point(182, 19)
        Me.radioSPIfreq2.Name = "radioSPIfreq2"
        Me.radioSPIfreq2.Size = New System.Drawing.Size(53, 17)
        Me.radioSPIfreq2.TabIndex = 2
        Me.radioSPIfreq2.TabStop = True
        Me.radioSPIfreq2.Text = "1MHz"
        Me.radioSPIfreq2.UseVisualStyleBackColor = True
        '
        'radioSPIfreq1
        '
        Me.radioSPIfreq1.AutoSize = True
        Me.radioSPIfreq1.Location = New System.Drawing.Point(97, 19)
        Me.radioSPIfreq1.Name = "radioSPIfreq1"
        Me.radioSPIfreq1.Size = New System.Drawing.Size(62, 17)
        Me.radioSPIfreq1.TabIndex = 1
        Me.radioSPIfreq1.Text = "500kHz"
        Me.radioSPIfreq1.UseVisualStyleBackColor = True
        '
        'radioSPIfreq0
        '
        Me.radioSPIfreq0.AutoSize = True
        Me.radioSPIfreq0.Location = New System.Drawing.Point(11, 19)
        Me.radioSPIfreq0.Name = "radioSPIfreq0"
        Me.radioSPIfreq0.Size = New System.Drawing.Size(62, 17)
        Me.radioSPIfreq0.TabIndex = 0
        Me.radioSPIfreq0.Text = "100kHz"
        Me.radioSPIfreq0.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq5)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq4)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq3)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq2)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq1)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq0)
        Me.GroupBox27.Location = New System.Drawing.Point(327, 7)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(92, 231)
        Me.GroupBox27.TabIndex = 16
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "I2C Frequency"
        '
        'radioI2Cfreq5
        '
        Me.radioI2Cfreq5.AutoSize = True
        Me.radioI2Cfreq5.Location = New System.Drawing.Point(12, 186)
        Me.radioI2Cfreq5.Name = "radioI2Cfreq5"
        Me.radioI2Cfreq5.Size = New System.Drawing.Size(53, 17)
        Me.radioI2Cfreq5.TabIndex = 5
        Me.radioI2Cfreq5.Text = "1MHz"
        Me.radioI2Cfreq5.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq4
        '
        Me.radioI2Cfreq4.AutoSize = True
        Me.radioI2Cfreq4.Location = New System.Drawing.Point(12, 157)
        Me.radioI2Cfreq4.Name = "radioI2Cfreq4"
        Me.radioI2Cfreq4.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq4.TabIndex = 4
        Me.radioI2Cfreq4.Text = "800kHz"
        Me.radioI2Cfreq4.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq3
        '
        Me.radioI2Cfreq3.AutoSize = True
        Me.radioI2Cfreq3.Location = New System.Drawing.Point(12, 128)
        Me.radioI2Cfreq3.Name = "radioI2Cfreq3"
        Me.radioI2Cfreq3.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq3.TabIndex = 3
        Me.radioI2Cfreq3.Text = "600kHz"
        Me.radioI2Cfreq3.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq2
        '
        Me.radioI2Cfreq2.AutoSize = True
        Me.radioI2Cfreq2.Checked = True
        Me.radioI2Cfreq2.Location = New System.Drawing.Point(12, 86)
        Me.radioI2Cfreq2.Name = "radioI2Cfreq2"
        Me.radioI2Cfreq2.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq2.TabIndex = 2
        Me.radioI2Cfreq2.TabStop = True
        Me.radioI2Cfreq2.Text = "400kHz"
        Me.radioI2Cfreq2.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq1
        '
        Me.radioI2Cfreq1.AutoSize = True
        Me.radioI2Cfreq1.Location = New System.Drawing.Point(12, 57)
        Me.radioI2Cfreq1.Name = "radioI2Cfreq1"
        Me.radioI2Cfreq1.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq1.TabIndex = 1
        Me.radioI2Cfreq1.Text = "200kHz"
        Me.radioI2Cfreq1.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq0
        '
        Me.radioI2Cfreq0.AutoSize = True
        Me.radioI2Cfreq0.Location = New System.Drawing.Point(12, 28)
        Me.radioI2Cfreq0.Name = "radioI2Cfreq0"
        Me.radioI2Cfreq0.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq0.TabIndex = 0
        Me.radioI2Cfreq0.Text = "100kHz"
        Me.radioI2Cfreq0.UseVisualStyleBackColor = True
        '
        'btnTestTrimForm
        '
        Me.btnTestTrimForm.Location = New System.Drawing.Point(458, 135)
        Me.btnTestTrimForm.Name = "btnTestTrimForm"
        Me.btnTestTrimForm.Size = New System.Drawing.Size(175, 83)
        Me.btnTestTrimForm.TabIndex = 14
        Me.btnTestTrimForm.Text = "Open Engr Access"
        Me.btnTestTrimForm.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.pnlSPIconfig)
        Me.GroupBox19.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(314, 231)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "HID Dongle Stuff"
        Me.GroupBox19.Visible = False
        '
        'pnlSPIconfig
        '
        Me.pnlSPIconfig.Controls.Add(Me.chkCS)
        Me.pnlSPIconfig.Controls.Add(Me.chkCPHA)
        Me.pnlSPIconfig.Controls.Add(Me.chkCPOL)
        Me.pnlSPIconfig.Location = New System.Drawing.Point(6, 128)
        Me.pnlSPIconfig.Name = "pnlSPIconfig"
        Me.pnlSPIconfig.Size = New System.Drawing.Size(297, 99)
        Me.pnlSPIconfig.TabIndex = 14
        '
        'chkCS
        '
        Me.chkCS.AutoSize = True
        Me.chkCS.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCS.Checked = True
        Me.chkCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCS.Location = New System.Drawing.Point(217, 11)
        Me.chkCS.Name = "chkCS"
        Me.chkCS.Size = New System.Drawing.Size(73, 57)
        Me.chkCS.TabIndex = 15
        Me.chkCS.Text = "Chip Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= Idle LOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= " & _
    "Idle HIGH"
        Me.chkCS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCS.UseVisualStyleBackColor = True
        '
        'chkCPHA
        '
        Me.chkCPHA.AutoSize = True
        Me.chkCPHA.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPHA.Location = New System.Drawing.Point(99, 11)
        Me.chkCPHA.Name = "chkCPHA"
        Me.chkCPHA.Size = New System.Drawing.Size(108, 83)
        Me.chkCPHA.TabIndex = 14
        Me.chkCPHA.Text = "Clock Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= latch when data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "goes opposite of" & _
    " idle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= latch when data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "goes same " & _
    "as idle"
        Me.chkCPHA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPHA.UseVisualStyleBackColor = True
        '
        'chkCPOL
        '
        Me.chkCPOL.AutoSize = True
        Me.chkCPOL.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPOL.Location = New System.Drawing.Point(8, 11)
        Me.chkCPOL.Name = "chkCPOL"
        Me.chkCPOL.Size = New System.Drawing.Size(75, 57)
        Me.chkCPOL.TabIndex = 13
        Me.chkCPOL.Text = "Clock Polarity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= Idle LOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= Idle " & _
    "HIGH"
        Me.chkCPOL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPOL.UseVisualStyleBackColor = True
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.btnCNTLBYTE1)
        Me.GroupBox73.Controls.Add(Me.chkListBoxEEwrite)
        Me.GroupBox73.Controls.Add(Me.btnCNTLBYTE0)
        Me.GroupBox73.Location = New System.Drawing.Point(689, 110)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(268, 128)
        Me.GroupBox73.TabIndex = 160
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "EEPROM Bank Write::Recall (Reg 0xFF)"
        '
        'btnCNTLBYTE1
        '
        Me.btnCNTLBYTE1.Location = New System.Drawing.Point(49, 87)
        Me.btnCNTLBYTE1.Name = "btnCNTLBYTE1"
        Me.btnCNTLBYTE1.Size = New System.Drawing.Size(70, 34)
        Me.btnCNTLBYTE1.TabIndex = 53
        Me.btnCNTLBYTE1.Text = "Write Memory"
        Me.btnCNTLBYTE1.UseVisualStyleBackColor = True
        '
        'chkListBoxEEwrite
        '
        Me.chkListBoxEEwrite.BackColor = System.Drawing.SystemColors.Control
        Me.chkListBoxEEwrite.CheckOnClick = True
        Me.chkListBoxEEwrite.FormattingEnabled = True
        Me.chkListBoxEEwrite.Items.AddRange(New Object() {"Disable ECC during Read/Write", "Write Internal Trim register banks to EEPROM", "Write Customer/REA register banks to EEPROM"})
        Me.chkListBoxEEwrite.Location = New System.Drawing.Point(7, 17)
        Me.chkListBoxEEwrite.Name = "chkListBoxEEwrite"
        Me.chkListBoxEEwrite.Size = New System.Drawing.Size(255, 64)
        Me.chkListBoxEEwrite.TabIndex = 51
        '
        'btnCNTLBYTE0
        '
        Me.btnCNTLBYTE0.Location = New System.Drawing.Point(147, 87)
        Me.btnCNTLBYTE0.Name = "btnCNTLBYTE0"
        Me.btnCNTLBYTE0.Size = New System.Drawing.Size(70, 34)
        Me.btnCNTLBYTE0.TabIndex = 50
        Me.btnCNTLBYTE0.Text = "Recall Memory"
        Me.btnCNTLBYTE0.UseVisualStyleBackColor = True
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.Label211)
        Me.GroupBox67.Controls.Add(Me.txtPMIC_FullScale)
        Me.GroupBox67.Controls.Add(Me.Label210)
        Me.GroupBox67.Controls.Add(Me.Label209)
        Me.GroupBox67.Controls.Add(Me.txtPMIC_VFB)
        Me.GroupBox67.Controls.Add(Me.txtPMIC_VREF)
        Me.GroupBox67.Location = New System.Drawing.Point(1061, 22)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(200, 122)
        Me.GroupBox67.TabIndex = 152
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "Calculator Config"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(95, 94)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(93, 13)
        Me.Label211.TabIndex = 5
        Me.Label211.Text = "(DEC) :: Full Scale"
        '
        'txtPMIC_FullScale
        '
        Me.txtPMIC_FullScale.Location = New System.Drawing.Point(20, 91)
        Me.txtPMIC_FullScale.Name = "txtPMIC_FullScale"
        Me.txtPMIC_FullScale.Size = New System.Drawing.Size(69, 20)
        Me.txtPMIC_FullScale.TabIndex = 4
        Me.txtPMIC_FullScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(95, 66)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(52, 13)
        Me.Label210.TabIndex = 3
        Me.Label210.Text = "(V) :: VFB"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(95, 35)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(60, 13)
        Me.Label209.TabIndex = 2
        Me.Label209.Text = "(V) :: VREF"
        '
        'txtPMIC_VFB
        '
        Me.txtPMIC_VFB.Location = New System.Drawing.Point(20, 63)
        Me.txtPMIC_VFB.Name = "txtPMIC_VFB"
        Me.txtPMIC_VFB.Size = New System.Drawing.Size(69, 20)
        Me.txtPMIC_VFB.TabIndex = 1
        Me.txtPMIC_VFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPMIC_VREF
        '
        Me.txtPMIC_VREF.Location = New System.Drawing.Point(20, 32)
        Me.txtPMIC_VREF.Name = "txtPMIC_VREF"
        Me.txtPMIC_VREF.Size = New System.Drawing.Size(69, 20)
        Me.txtPMIC_VREF.TabIndex = 0
        Me.txtPMIC_VREF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbox_Script
        '
        Me.gbox_Script.Controls.Add(Me.chkMaskHIDerrMsg)
        Me.gbox_Script.Controls.Add(Me.cboScript_NACK_Setup)
        Me.gbox_Script.Controls.Add(Me.chkMaskNackMsg)
        Me.gbox_Script.Controls.Add(Me.btnScriptFormatExample)
        Me.gbox_Script.Controls.Add(Me.Label203)
        Me.gbox_Script.Controls.Add(Me.btnScriptPath)
        Me.gbox_Script.Location = New System.Drawing.Point(641, 445)
        Me.gbox_Script.Name = "gbox_Script"
        Me.gbox_Script.Size = New System.Drawing.Size(337, 62)
        Me.gbox_Script.TabIndex = 152
        Me.gbox_Script.TabStop = False
        Me.gbox_Script.Text = "Script"
        '
        'chkMaskHIDerrMsg
        '
        Me.chkMaskHIDerrMsg.AutoSize = True
        Me.chkMaskHIDerrMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMaskHIDerrMsg.Location = New System.Drawing.Point(277, 35)
        Me.chkMaskHIDerrMsg.Name = "chkMaskHIDerrMsg"
        Me.chkMaskHIDerrMsg.Size = New System.Drawing.Size(55, 22)
        Me.chkMaskHIDerrMsg.TabIndex = 166
        Me.chkMaskHIDerrMsg.Text = "disError" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Message"
        Me.chkMaskHIDerrMsg.UseVisualStyleBackColor = True
        '
        'cboScript_NACK_Setup
        '
        Me.cboScript_NACK_Setup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboScript_NACK_Setup.DropDownWidth = 120
        Me.cboScript_NACK_Setup.Items.AddRange(New Object() {"Terminate on NACK (stops excecuting script file)", "Continue on NACK (skip line and try next line)", "Retry on NACK only (try line until ACK, disconnect USB to stop)", "Retry on TO Error only (try line until No Err, disconnect USB to stop)", "Retry on TO or NACK (try line until No Err, disconnect USB to stop)"})
        Me.cboScript_NACK_Setup.Location = New System.Drawing.Point(178, 24)
        Me.cboScript_NACK_Setup.Name = "cboScript_NACK_Setup"
        Me.cboScript_NACK_Setup.Size = New System.Drawing.Size(97, 21)
        Me.cboScript_NACK_Setup.TabIndex = 165
        '
        'chkMaskNackMsg
        '
        Me.chkMaskNackMsg.AutoSize = True
        Me.chkMaskNackMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMaskNackMsg.Location = New System.Drawing.Point(277, 9)
        Me.chkMaskNackMsg.Name = "chkMaskNackMsg"
        Me.chkMaskNackMsg.Size = New System.Drawing.Size(56, 22)
        Me.chkMaskNackMsg.TabIndex = 5
        Me.chkMaskNackMsg.Text = "disNACK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Message"
        Me.chkMaskNackMsg.UseVisualStyleBackColor = True
        '
        'btnScriptFormatExample
        '
        Me.btnScriptFormatExample.Location = New System.Drawing.Point(119, 9)
        Me.btnScriptFormatExample.Name = "btnScriptFormatExample"
        Me.btnScriptFormatExample.Size = New System.Drawing.Size(57, 47)
        Me.btnScriptFormatExample.TabIndex = 2
        Me.btnScriptFormatExample.Text = "File Format Example"
        Me.btnScriptFormatExample.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(151, 25)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(0, 13)
        Me.Label203.TabIndex = 1
        '
        'btnScriptPath
        '
        Me.btnScriptPath.Location = New System.Drawing.Point(11, 19)
        Me.btnScriptPath.Name = "btnScriptPath"
        Me.btnScriptPath.Size = New System.Drawing.Size(102, 29)
        Me.btnScriptPath.TabIndex = 0
        Me.btnScriptPath.Text = "Load/Run Script"
        Me.btnScriptPath.UseVisualStyleBackColor = True
        '
        'gbox_LOG
        '
        Me.gbox_LOG.Controls.Add(Me.Label204)
        Me.gbox_LOG.Controls.Add(Me.clearlog1)
        Me.gbox_LOG.Controls.Add(Me.savelog1)
        Me.gbox_LOG.Controls.Add(Me.Button3)
        Me.gbox_LOG.Controls.Add(Me.Label170)
        Me.gbox_LOG.Controls.Add(Me.Label171)
        Me.gbox_LOG.Controls.Add(Me.Label172)
        Me.gbox_LOG.Controls.Add(Me.Label173)
        Me.gbox_LOG.Controls.Add(Me.Label174)
        Me.gbox_LOG.Controls.Add(Me.Label175)
        Me.gbox_LOG.Controls.Add(Me.Label176)
        Me.gbox_LOG.Controls.Add(Me.listBox_LOG)
        Me.gbox_LOG.Controls.Add(Me.Button4)
        Me.gbox_LOG.Location = New System.Drawing.Point(12, 445)
        Me.gbox_LOG.Name = "gbox_LOG"
        Me.gbox_LOG.Size = New System.Drawing.Size(623, 250)
        Me.gbox_LOG.TabIndex = 150
        Me.gbox_LOG.TabStop = False
        Me.gbox_LOG.Text = "Log"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(133, 179)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(404, 65)
        Me.Label204.TabIndex = 157
        Me.Label204.Text = resources.GetString("Label204.Text")
        '
        'clearlog1
        '
        Me.clearlog1.Location = New System.Drawing.Point(11, 222)
        Me.clearlog1.Name = "clearlog1"
        Me.clearlog1.Size = New System.Drawing.Size(96, 22)
        Me.clearlog1.TabIndex = 156
        Me.clearlog1.Text = "Clear Log"
        Me.clearlog1.UseVisualStyleBackColor = True
        '
        'savelog1
        '
        Me.savelog1.Location = New System.Drawing.Point(11, 186)
        Me.savelog1.Name = "savelog1"
        Me.savelog1.Size = New System.Drawing.Size(96, 22)
        Me.savelog1.TabIndex = 155
        Me.savelog1.Text = "Save Log"
        Me.savelog1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(170, 395)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 20)
        Me.Button3.TabIndex = 154
        Me.Button3.Text = "Clear Log"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(459, 15)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(58, 13)
        Me.Label170.TabIndex = 153
        Me.Label170.Text = "Timestamp"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(372, 15)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(37, 13)
        Me.Label171.TabIndex = 152
        Me.Label171.Text = "Status"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(295, 14)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(30, 13)
        Me.Label172.TabIndex = 151
        Me.Label172.Text = "Data"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(217, 14)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(45, 13)
        Me.Label173.TabIndex = 150
        Me.Label173.Text = "Address"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(161, 14)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(31, 13)
        Me.Label174.TabIndex = 149
        Me.Label174.Text = "R/W"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(69, 15)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(56, 13)
        Me.Label175.TabIndex = 148
        Me.Label175.Text = "Slave Add"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(3, 14)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(34, 13)
        Me.Label176.TabIndex = 147
        Me.Label176.Text = "Sr No"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'listBox_LOG
        '
        Me.listBox_LOG.FormattingEnabled = True
        Me.listBox_LOG.Location = New System.Drawing.Point(6, 31)
        Me.listBox_LOG.Margin = New System.Windows.Forms.Padding(2)
        Me.listBox_LOG.Name = "listBox_LOG"
        Me.listBox_LOG.Size = New System.Drawing.Size(612, 147)
        Me.listBox_LOG.TabIndex = 146
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(34, 395)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 20)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Save Log"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnClearHIDinfo
        '
        Me.btnClearHIDinfo.Location = New System.Drawing.Point(310, 27)
        Me.btnClearHIDinfo.Name = "btnClearHIDinfo"
        Me.btnClearHIDinfo.Size = New System.Drawing.Size(76, 24)
        Me.btnClearHIDinfo.TabIndex = 13
        Me.btnClearHIDinfo.Text = "Clear"
        Me.btnClearHIDinfo.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnGetHIDinfo)
        Me.GroupBox5.Controls.Add(Me.btnClearHIDinfo)
        Me.GroupBox5.Controls.Add(Me.btnGetDLLinfo)
        Me.GroupBox5.Controls.Add(Me.txtGetHIDinfo)
        Me.GroupBox5.Controls.Add(Me.txtGetDLLinfo)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 90)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(412, 74)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "HID Info"
        '
        'btnGetHIDinfo
        '
        Me.btnGetHIDinfo.Location = New System.Drawing.Point(8, 45)
        Me.btnGetHIDinfo.Name = "btnGetHIDinfo"
        Me.btnGetHIDinfo.Size = New System.Drawing.Size(89, 19)
        Me.btnGetHIDinfo.TabIndex = 3
        Me.btnGetHIDinfo.Text = "Get HID Info"
        Me.btnGetHIDinfo.UseVisualStyleBackColor = True
        '
        'btnGetDLLinfo
        '
        Me.btnGetDLLinfo.Location = New System.Drawing.Point(8, 20)
        Me.btnGetDLLinfo.Name = "btnGetDLLinfo"
        Me.btnGetDLLinfo.Size = New System.Drawing.Size(89, 19)
        Me.btnGetDLLinfo.TabIndex = 2
        Me.btnGetDLLinfo.Text = "Get DLL Info"
        Me.btnGetDLLinfo.UseVisualStyleBackColor = True
        '
        'txtGetHIDinfo
        '
        Me.txtGetHIDinfo.Location = New System.Drawing.Point(101, 45)
        Me.txtGetHIDinfo.Name = "txtGetHIDinfo"
        Me.txtGetHIDinfo.ReadOnly = True
        Me.txtGetHIDinfo.Size = New System.Drawing.Size(187, 20)
        Me.txtGetHIDinfo.TabIndex = 1
        '
        'txtGetDLLinfo
        '
        Me.txtGetDLLinfo.Location = New System.Drawing.Point(101, 20)
        Me.txtGetDLLinfo.Name = "txtGetDLLinfo"
        Me.txtGetDLLinfo.ReadOnly = True
        Me.txtGetDLLinfo.Size = New System.Drawing.Size(187, 20)
        Me.txtGetDLLinfo.TabIndex = 0
        '
        'chkRepeatStart
        '
        Me.chkRepeatStart.AutoSize = True
        Me.chkRepeatStart.Checked = True
        Me.chkRepeatStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRepeatStart.Location = New System.Drawing.Point(225, 35)
        Me.chkRepeatStart.Name = "chkRepeatStart"
        Me.chkRepeatStart.Size = New System.Drawing.Size(168, 30)
        Me.chkRepeatStart.TabIndex = 12
        Me.chkRepeatStart.Text = "Set to Enable I2C repeat start " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for read-back sequence"
        Me.chkRepeatStart.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage25.TabIndex = 8
        Me.TabPage25.Text = "ECC / Other Status"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label185)
        Me.GroupBox46.Controls.Add(Me.btnRead248)
        Me.GroupBox46.Controls.Add(Me.numUpDnHW_rev)
        Me.GroupBox46.Location = New System.Drawing.Point(1090, 136)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(180, 68)
        Me.GroupBox46.TabIndex = 78
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "HW Rev (Reg 0xF8)"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(2, 25)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(53, 26)
        Me.Label185.TabIndex = 64
        Me.Label185.Text = "Hardware" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rev ID"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead248
        '
        Me.btnRead248.Location = New System.Drawing.Point(127, 28)
        Me.btnRead248.Name = "btnRead248"
        Me.btnRead248.Size = New System.Drawing.Size(44, 21)
        Me.btnRead248.TabIndex = 61
        Me.btnRead248.Text = "Read"
        Me.btnRead248.UseVisualStyleBackColor = True
        '
        'numUpDnHW_rev
        '
        Me.numUpDnHW_rev.Hexadecimal = True
        Me.numUpDnHW_rev.InterceptArrowKeys = False
        Me.numUpDnHW_rev.Location = New System.Drawing.Point(61, 29)
        Me.numUpDnHW_rev.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnHW_rev.Name = "numUpDnHW_rev"
        Me.numUpDnHW_rev.ReadOnly = True
        Me.numUpDnHW_rev.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnHW_rev.TabIndex = 60
        Me.numUpDnHW_rev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Label184)
        Me.GroupBox52.Controls.Add(Me.btnRead254)
        Me.GroupBox52.Controls.Add(Me.numUpDnCLK_gating)
        Me.GroupBox52.Location = New System.Drawing.Point(1093, 228)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(180, 68)
        Me.GroupBox52.TabIndex = 79
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "PwrON Latch (Reg 0xFE)"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(2, 25)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(54, 26)
        Me.Label184.TabIndex = 64
        Me.Label184.Text = "Clk gating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "status"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead254
        '
        Me.btnRead254.Location = New System.Drawing.Point(127, 28)
        Me.btnRead254.Name = "btnRead254"
        Me.btnRead254.Size = New System.Drawing.Size(44, 21)
        Me.btnRead254.TabIndex = 61
        Me.btnRead254.Text = "Read"
        Me.btnRead254.UseVisualStyleBackColor = True
        '
        'numUpDnCLK_gating
        '
        Me.numUpDnCLK_gating.Hexadecimal = True
        Me.numUpDnCLK_gating.InterceptArrowKeys = False
        Me.numUpDnCLK_gating.Location = New System.Drawing.Point(61, 29)
        Me.numUpDnCLK_gating.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnCLK_gating.Name = "numUpDnCLK_gating"
        Me.numUpDnCLK_gating.ReadOnly = True
        Me.numUpDnCLK_gating.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnCLK_gating.TabIndex = 60
        Me.numUpDnCLK_gating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxEE_Fault
        '
        Me.gboxEE_Fault.Controls.Add(Me.Label426)
        Me.gboxEE_Fault.Controls.Add(Me.Label425)
        Me.gboxEE_Fault.Controls.Add(Me.Label424)
        Me.gboxEE_Fault.Controls.Add(Me.Label423)
        Me.gboxEE_Fault.Controls.Add(Me.Label421)
        Me.gboxEE_Fault.Controls.Add(Me.btnRead133)
        Me.gboxEE_Fault.Controls.Add(Me.btnWrite133)
        Me.gboxEE_Fault.Controls.Add(Me.Panel194)
        Me.gboxEE_Fault.Controls.Add(Me.Panel195)
        Me.gboxEE_Fault.Controls.Add(Me.Panel196)
        Me.gboxEE_Fault.Controls.Add(Me.Panel197)
        Me.gboxEE_Fault.Controls.Add(Me.Panel198)
        Me.gboxEE_Fault.Controls.Add(Me.Panel199)
        Me.gboxEE_Fault.Controls.Add(Me.Panel200)
        Me.gboxEE_Fault.Controls.Add(Me.Panel201)
        Me.gboxEE_Fault.Controls.Add(Me.Label5)
        Me.gboxEE_Fault.Controls.Add(Me.btnRead132)
        Me.gboxEE_Fault.Controls.Add(Me.btnWrite132)
        Me.gboxEE_Fault.Controls.Add(Me.Panel51)
        Me.gboxEE_Fault.Controls.Add(Me.Panel52)
        Me.gboxEE_Fault.Controls.Add(Me.Panel53)
        Me.gboxEE_Fault.Controls.Add(Me.Panel54)
        Me.gboxEE_Fault.Controls.Add(Me.Panel55)
        Me.gboxEE_Fault.Controls.Add(Me.Panel56)
        Me.gboxEE_Fault.Controls.Add(Me.Panel57)
        Me.gboxEE_Fault.Controls.Add(Me.Panel58)
        Me.gboxEE_Fault.Controls.Add(Me.Label9)
        Me.gboxEE_Fault.Controls.Add(Me.btnRead131)
        Me.gboxEE_Fault.Controls.Add(Me.btnWrite131)
        Me.gboxEE_Fault.Controls.Add(Me.Panel11)
        Me.gboxEE_Fault.Controls.Add(Me.Panel12)
        Me.gboxEE_Fault.Controls.Add(Me.Panel13)
        Me.gboxEE_Fault.Controls.Add(Me.Panel14)
        Me.gboxEE_Fault.Controls.Add(Me.Panel15)
        Me.gboxEE_Fault.Controls.Add(Me.Panel16)
        Me.gboxEE_Fault.Controls.Add(Me.Panel17)
        Me.gboxEE_Fault.Controls.Add(Me.Panel18)
        Me.gboxEE_Fault.Location = New System.Drawing.Point(269, 12)
        Me.gboxEE_Fault.Name = "gboxEE_Fault"
        Me.gboxEE_Fault.Size = New System.Drawing.Size(760, 314)
        Me.gboxEE_Fault.TabIndex = 80
        Me.gboxEE_Fault.TabStop = False
        Me.gboxEE_Fault.Text = "EE Fault Detail (Reg0x83~85)"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(163, 294)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(490, 13)
        Me.Label426.TabIndex = 117
        Me.Label426.Text = "*For Reg0x83~85 :: Fault(s) cleared by writting '1' to 0x5E[4] NVM Error bit, in L" & _
    "atched Status 6 register"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(550, 229)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(73, 26)
        Me.Label425.TabIndex = 116
        Me.Label425.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(278, 229)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(73, 26)
        Me.Label424.TabIndex = 115
        Me.Label424.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(5, 229)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(73, 26)
        Me.Label423.TabIndex = 114
        Me.Label423.Text = "Green='0'=OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red='1'=Fault"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(647, 20)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(103, 13)
        Me.Label421.TabIndex = 87
        Me.Label421.Text = "EE Detail (Reg0x85)"
        '
        'btnRead133
        '
        Me.btnRead133.Location = New System.Drawing.Point(688, 229)
        Me.btnRead133.Name = "btnRead133"
        Me.btnRead133.Size = New System.Drawing.Size(48, 21)
        Me.btnRead133.TabIndex = 86
        Me.btnRead133.Text = "Read"
        Me.btnRead133.UseVisualStyleBackColor = True
        '
        'btnWrite133
        '
        Me.btnWrite133.Location = New System.Drawing.Point(688, 257)
        Me.btnWrite133.Name = "btnWrite133"
        Me.btnWrite133.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite133.TabIndex = 85
        Me.btnWrite133.Text = "Wr '1'"
        Me.btnWrite133.UseVisualStyleBackColor = True
        '
        'Panel194
        '
        Me.Panel194.Controls.Add(Me.btnEE_FAULTthree_0)
        Me.Panel194.Controls.Add(Me.TextBox193)
        Me.Panel194.Location = New System.Drawing.Point(550, 196)
        Me.Panel194.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(200, 24)
        Me.Panel194.TabIndex = 84
        '
        'btnEE_FAULTthree_0
        '
        Me.btnEE_FAULTthree_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_0.Name = "btnEE_FAULTthree_0"
        Me.btnEE_FAULTthree_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_0.TabIndex = 23
        Me.btnEE_FAULTthree_0.Text = "--"
        Me.btnEE_FAULTthree_0.UseVisualStyleBackColor = False
        '
        'TextBox193
        '
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Location = New System.Drawing.Point(3, 6)
        Me.TextBox193.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(120, 13)
        Me.TextBox193.TabIndex = 4
        Me.TextBox193.Text = "EE Error Latched"
        '
        'Panel195
        '
        Me.Panel195.Controls.Add(Me.btnEE_FAULTthree_1)
        Me.Panel195.Controls.Add(Me.TextBox194)
        Me.Panel195.Location = New System.Drawing.Point(550, 173)
        Me.Panel195.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(200, 24)
        Me.Panel195.TabIndex = 83
        '
        'btnEE_FAULTthree_1
        '
        Me.btnEE_FAULTthree_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_1.Name = "btnEE_FAULTthree_1"
        Me.btnEE_FAULTthree_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_1.TabIndex = 23
        Me.btnEE_FAULTthree_1.Text = "--"
        Me.btnEE_FAULTthree_1.UseVisualStyleBackColor = False
        '
        'TextBox194
        '
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Location = New System.Drawing.Point(3, 6)
        Me.TextBox194.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(120, 13)
        Me.TextBox194.TabIndex = 4
        Me.TextBox194.Text = "Valid EE Data"
        '
        'Panel196
        '
        Me.Panel196.Controls.Add(Me.btnEE_FAULTthree_2)
        Me.Panel196.Controls.Add(Me.TextBox195)
        Me.Panel196.Location = New System.Drawing.Point(550, 150)
        Me.Panel196.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(200, 24)
        Me.Panel196.TabIndex = 82
        '
        'btnEE_FAULTthree_2
        '
        Me.btnEE_FAULTthree_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_2.Name = "btnEE_FAULTthree_2"
        Me.btnEE_FAULTthree_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_2.TabIndex = 23
        Me.btnEE_FAULTthree_2.Text = "--"
        Me.btnEE_FAULTthree_2.UseVisualStyleBackColor = False
        '
        'TextBox195
        '
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Location = New System.Drawing.Point(3, 6)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(120, 13)
        Me.TextBox195.TabIndex = 4
        Me.TextBox195.Text = "Reserved"
        '
        'Panel197
        '
        Me.Panel197.Controls.Add(Me.btnEE_FAULTthree_3)
        Me.Panel197.Controls.Add(Me.TextBox196)
        Me.Panel197.Location = New System.Drawing.Point(550, 127)
        Me.Panel197.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(200, 24)
        Me.Panel197.TabIndex = 81
        '
        'btnEE_FAULTthree_3
        '
        Me.btnEE_FAULTthree_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_3.Name = "btnEE_FAULTthree_3"
        Me.btnEE_FAULTthree_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_3.TabIndex = 23
        Me.btnEE_FAULTthree_3.Text = "--"
        Me.btnEE_FAULTthree_3.UseVisualStyleBackColor = False
        '
        'TextBox196
        '
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Location = New System.Drawing.Point(3, 6)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(120, 13)
        Me.TextBox196.TabIndex = 4
        Me.TextBox196.Text = "Reserved"
        '
        'Panel198
        '
        Me.Panel198.Controls.Add(Me.btnEE_FAULTthree_4)
        Me.Panel198.Controls.Add(Me.TextBox197)
        Me.Panel198.Location = New System.Drawing.Point(550, 104)
        Me.Panel198.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(200, 24)
        Me.Panel198.TabIndex = 80
        '
        'btnEE_FAULTthree_4
        '
        Me.btnEE_FAULTthree_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_4.Name = "btnEE_FAULTthree_4"
        Me.btnEE_FAULTthree_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_4.TabIndex = 23
        Me.btnEE_FAULTthree_4.Text = "--"
        Me.btnEE_FAULTthree_4.UseVisualStyleBackColor = False
        '
        'TextBox197
        '
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Location = New System.Drawing.Point(3, 6)
        Me.TextBox197.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(120, 13)
        Me.TextBox197.TabIndex = 4
        Me.TextBox197.Text = "Reserved"
        '
        'Panel199
        '
        Me.Panel199.Controls.Add(Me.btnEE_FAULTthree_5)
        Me.Panel199.Controls.Add(Me.TextBox198)
        Me.Panel199.Location = New System.Drawing.Point(550, 81)
        Me.Panel199.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(200, 24)
        Me.Panel199.TabIndex = 79
        '
        'btnEE_FAULTthree_5
        '
        Me.btnEE_FAULTthree_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_5.Name = "btnEE_FAULTthree_5"
        Me.btnEE_FAULTthree_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_5.TabIndex = 23
        Me.btnEE_FAULTthree_5.Text = "--"
        Me.btnEE_FAULTthree_5.UseVisualStyleBackColor = False
        '
        'TextBox198
        '
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Location = New System.Drawing.Point(3, 6)
        Me.TextBox198.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(120, 13)
        Me.TextBox198.TabIndex = 4
        Me.TextBox198.Text = "Reserved"
        '
        'Panel200
        '
        Me.Panel200.Controls.Add(Me.btnEE_FAULTthree_6)
        Me.Panel200.Controls.Add(Me.TextBox199)
        Me.Panel200.Location = New System.Drawing.Point(550, 58)
        Me.Panel200.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(200, 24)
        Me.Panel200.TabIndex = 78
        '
        'btnEE_FAULTthree_6
        '
        Me.btnEE_FAULTthree_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_6.Name = "btnEE_FAULTthree_6"
        Me.btnEE_FAULTthree_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_6.TabIndex = 23
        Me.btnEE_FAULTthree_6.Text = "--"
        Me.btnEE_FAULTthree_6.UseVisualStyleBackColor = False
        '
        'TextBox199
        '
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox199.Location = New System.Drawing.Point(3, 6)
        Me.TextBox199.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(120, 13)
        Me.TextBox199.TabIndex = 4
        Me.TextBox199.Text = "Reserved"
        '
        'Panel201
        '
        Me.Panel201.Controls.Add(Me.btnEE_FAULTthree_7)
        Me.Panel201.Controls.Add(Me.TextBox200)
        Me.Panel201.Location = New System.Drawing.Point(550, 35)
        Me.Panel201.Margin = New System.Windows.Forms.Padding(2)
    End Sub

End Class
