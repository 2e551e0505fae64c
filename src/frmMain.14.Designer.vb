Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label103.TabIndex = 40
        Me.Label103.Text = "gm BUBO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VIN (h201A)"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboGM_VINBB.Location = New System.Drawing.Point(81, 137)
        Me.cboGM_VINBB.Name = "cboGM_VINBB"
        Me.cboGM_VINBB.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VINBB.TabIndex = 62
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(5, 87)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(76, 26)
        Me.Label104.TabIndex = 40
        Me.Label104.Text = "gm BUCK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUT (h2005)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead8218.Location = New System.Drawing.Point(161, 137)
        Me.btnRead8218.Name = "btnRead8218"
        Me.btnRead8218.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8218.TabIndex = 38
        Me.btnRead8218.Text = "Read"
        Me.btnRead8218.UseVisualStyleBackColor = True
        Me.cboGM_VOUTBK.Location = New System.Drawing.Point(81, 87)
        Me.cboGM_VOUTBK.Name = "cboGM_VOUTBK"
        Me.cboGM_VOUTBK.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VOUTBK.TabIndex = 62
        Me.btnWrite8218.Location = New System.Drawing.Point(220, 137)
        Me.btnWrite8218.Name = "btnWrite8218"
        Me.btnWrite8218.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8218.TabIndex = 37
        Me.btnWrite8218.Text = "Write"
        Me.btnWrite8218.UseVisualStyleBackColor = True
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(4, 37)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 26)
        Me.Label105.TabIndex = 40
        Me.Label105.Text = "gm BUCK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VIN (h2019)"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboGM_VINBK.Location = New System.Drawing.Point(81, 37)
        Me.cboGM_VINBK.Name = "cboGM_VINBK"
        Me.cboGM_VINBK.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VINBK.TabIndex = 62
        Me.TabPage27.Controls.Add(Me.gBox_PSVIP_ERROR)
        Me.TabPage27.Controls.Add(Me.gBoxTestMode)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage27.TabIndex = 21
        Me.TabPage27.Text = "TEST / Debug"
        Me.TabPage27.UseVisualStyleBackColor = True
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.chkUseERR)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.btnPSVIP_ERR_clear)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.Label101)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.numUpDn_ERR_VALUE)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.Label100)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.numUpDn_ERR_INDEX)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.Label99)
        Me.gBox_PSVIP_ERROR.Controls.Add(Me.numUpDn_ERR_TYPE)
        Me.gBox_PSVIP_ERROR.Location = New System.Drawing.Point(277, 3)
        Me.gBox_PSVIP_ERROR.Name = "gBox_PSVIP_ERROR"
        Me.gBox_PSVIP_ERROR.Size = New System.Drawing.Size(257, 123)
        Me.gBox_PSVIP_ERROR.TabIndex = 166
        Me.gBox_PSVIP_ERROR.TabStop = False
        Me.gBox_PSVIP_ERROR.Text = "Manual Transaction - PSVIP SPMI Error Control"
        Me.gBox_PSVIP_ERROR.Visible = False
        Me.chkUseERR.AutoSize = True
        Me.chkUseERR.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkUseERR.Location = New System.Drawing.Point(174, 42)
        Me.chkUseERR.Name = "chkUseERR"
        Me.chkUseERR.Size = New System.Drawing.Size(77, 31)
        Me.chkUseERR.TabIndex = 39
        Me.chkUseERR.Text = "Use ERRORs"
        Me.chkUseERR.UseVisualStyleBackColor = True
        Me.btnPSVIP_ERR_clear.Location = New System.Drawing.Point(188, 90)
        Me.btnPSVIP_ERR_clear.Name = "btnPSVIP_ERR_clear"
        Me.btnPSVIP_ERR_clear.Size = New System.Drawing.Size(48, 21)
        Me.btnPSVIP_ERR_clear.TabIndex = 38
        Me.btnPSVIP_ERR_clear.Text = "Clear"
        Me.btnPSVIP_ERR_clear.UseVisualStyleBackColor = True
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(11, 84)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(86, 13)
        Me.Label101.TabIndex = 12
        Me.Label101.Text = "Error Value (dec)"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.numUpDn_ERR_VALUE.InterceptArrowKeys = False
        Me.numUpDn_ERR_VALUE.Location = New System.Drawing.Point(113, 79)
        Me.numUpDn_ERR_VALUE.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDn_ERR_VALUE.Name = "numUpDn_ERR_VALUE"
        Me.numUpDn_ERR_VALUE.Size = New System.Drawing.Size(51, 20)
        Me.numUpDn_ERR_VALUE.TabIndex = 11
        Me.numUpDn_ERR_VALUE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(11, 54)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(85, 13)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "Error Index (dec)"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.numUpDn_ERR_INDEX.InterceptArrowKeys = False
        Me.numUpDn_ERR_INDEX.Location = New System.Drawing.Point(113, 49)
        Me.numUpDn_ERR_INDEX.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numUpDn_ERR_INDEX.Name = "numUpDn_ERR_INDEX"
        Me.numUpDn_ERR_INDEX.Size = New System.Drawing.Size(51, 20)
        Me.numUpDn_ERR_INDEX.TabIndex = 9
        Me.numUpDn_ERR_INDEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(11, 25)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(83, 13)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "Error Type (dec)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.numUpDn_ERR_TYPE.InterceptArrowKeys = False
        Me.numUpDn_ERR_TYPE.Location = New System.Drawing.Point(113, 20)
        Me.numUpDn_ERR_TYPE.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numUpDn_ERR_TYPE.Name = "numUpDn_ERR_TYPE"
        Me.numUpDn_ERR_TYPE.Size = New System.Drawing.Size(51, 20)
        Me.numUpDn_ERR_TYPE.TabIndex = 7
        Me.numUpDn_ERR_TYPE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gBoxTestMode.Controls.Add(Me.gBox_Test_Modulator)
        Me.gBoxTestMode.Controls.Add(Me.gBox_Test_CVDDLDO)
        Me.gBoxTestMode.Controls.Add(Me.gBox_Test_CentralBias)
        Me.gBoxTestMode.Controls.Add(Me.gBox_Test_Digital)
        Me.gBoxTestMode.Controls.Add(Me.gBox_Test_BlockEn)
        Me.gBoxTestMode.Enabled = False
        Me.gBoxTestMode.Location = New System.Drawing.Point(9, 129)
        Me.gBoxTestMode.Name = "gBoxTestMode"
        Me.gBoxTestMode.Size = New System.Drawing.Size(941, 205)
        Me.gBoxTestMode.TabIndex = 163
        Me.gBoxTestMode.TabStop = False
        Me.gBoxTestMode.Text = "Customer Test Mode Control"
        Me.gBox_Test_Modulator.Controls.Add(Me.Label36)
        Me.gBox_Test_Modulator.Controls.Add(Me.chkListBoxTestModulator)
        Me.gBox_Test_Modulator.Controls.Add(Me.Label35)
        Me.gBox_Test_Modulator.Controls.Add(Me.cboTEST_Modulator)
        Me.gBox_Test_Modulator.Controls.Add(Me.btnWrite_Test_Modulator)
        Me.gBox_Test_Modulator.Location = New System.Drawing.Point(338, 76)
        Me.gBox_Test_Modulator.Name = "gBox_Test_Modulator"
        Me.gBox_Test_Modulator.Size = New System.Drawing.Size(313, 123)
        Me.gBox_Test_Modulator.TabIndex = 167
        Me.gBox_Test_Modulator.TabStop = False
        Me.gBox_Test_Modulator.Text = "THROTTLE Pin::  Modulator:: 0x00F0<2:0>"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(152, 71)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(143, 26)
        Me.Label36.TabIndex = 64
        Me.Label36.Text = "Test Bits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0x00F1<7:4>, 0x00F0<7:3>)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkListBoxTestModulator.BackColor = System.Drawing.SystemColors.Control
        Me.chkListBoxTestModulator.CheckOnClick = True
        Me.chkListBoxTestModulator.FormattingEnabled = True
        Me.chkListBoxTestModulator.Items.AddRange(New Object() {"Block_Refresh", "TstHalveFET", "DISPS", "ENIRMODE", "t6uASel", "ForceTri", "FLT2UCV"})
        Me.chkListBoxTestModulator.Location = New System.Drawing.Point(6, 53)
        Me.chkListBoxTestModulator.Name = "chkListBoxTestModulator"
        Me.chkListBoxTestModulator.Size = New System.Drawing.Size(142, 64)
        Me.chkListBoxTestModulator.TabIndex = 63
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Mux out"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboTEST_Modulator.Location = New System.Drawing.Point(78, 19)
        Me.cboTEST_Modulator.Name = "cboTEST_Modulator"
        Me.cboTEST_Modulator.Size = New System.Drawing.Size(150, 21)
        Me.cboTEST_Modulator.TabIndex = 62
        Me.btnWrite_Test_Modulator.Location = New System.Drawing.Point(252, 19)
        Me.btnWrite_Test_Modulator.Name = "btnWrite_Test_Modulator"
        Me.btnWrite_Test_Modulator.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite_Test_Modulator.TabIndex = 37
        Me.btnWrite_Test_Modulator.Text = "Write"
        Me.btnWrite_Test_Modulator.UseVisualStyleBackColor = True
        Me.gBox_Test_CVDDLDO.Controls.Add(Me.Label22)
        Me.gBox_Test_CVDDLDO.Controls.Add(Me.cboTEST_CVDDLDO)
        Me.gBox_Test_CVDDLDO.Controls.Add(Me.btnWrite_Test_CVDDLDO)
        Me.gBox_Test_CVDDLDO.Location = New System.Drawing.Point(338, 19)
        Me.gBox_Test_CVDDLDO.Name = "gBox_Test_CVDDLDO"
        Me.gBox_Test_CVDDLDO.Size = New System.Drawing.Size(313, 51)
        Me.gBox_Test_CVDDLDO.TabIndex = 166
        Me.gBox_Test_CVDDLDO.TabStop = False
        Me.gBox_Test_CVDDLDO.Text = "THROTTLE Pin:: CVDD LDO:: 0x00F0<3:0>"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Mux out"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboTEST_CVDDLDO.Location = New System.Drawing.Point(78, 19)
        Me.cboTEST_CVDDLDO.Name = "cboTEST_CVDDLDO"
        Me.cboTEST_CVDDLDO.Size = New System.Drawing.Size(150, 21)
        Me.cboTEST_CVDDLDO.TabIndex = 62
        Me.btnWrite_Test_CVDDLDO.Location = New System.Drawing.Point(252, 19)
        Me.btnWrite_Test_CVDDLDO.Name = "btnWrite_Test_CVDDLDO"
        Me.btnWrite_Test_CVDDLDO.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite_Test_CVDDLDO.TabIndex = 37
        Me.btnWrite_Test_CVDDLDO.Text = "Write"
        Me.btnWrite_Test_CVDDLDO.UseVisualStyleBackColor = True
        Me.gBox_Test_CentralBias.Controls.Add(Me.Label10)
        Me.gBox_Test_CentralBias.Controls.Add(Me.cboTEST_CentralBias)
        Me.gBox_Test_CentralBias.Controls.Add(Me.btnWrite_Test_CentralBias)
        Me.gBox_Test_CentralBias.Location = New System.Drawing.Point(16, 133)
        Me.gBox_Test_CentralBias.Name = "gBox_Test_CentralBias"
        Me.gBox_Test_CentralBias.Size = New System.Drawing.Size(313, 51)
        Me.gBox_Test_CentralBias.TabIndex = 164
        Me.gBox_Test_CentralBias.TabStop = False
        Me.gBox_Test_CentralBias.Text = "THROTTLE Pin:: Central Bias:: 0x00F0<4:0>"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Mux out"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboTEST_CentralBias.Location = New System.Drawing.Point(78, 19)
        Me.cboTEST_CentralBias.Name = "cboTEST_CentralBias"
        Me.cboTEST_CentralBias.Size = New System.Drawing.Size(150, 21)
        Me.cboTEST_CentralBias.TabIndex = 62
        Me.btnWrite_Test_CentralBias.Location = New System.Drawing.Point(252, 19)
        Me.btnWrite_Test_CentralBias.Name = "btnWrite_Test_CentralBias"
        Me.btnWrite_Test_CentralBias.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite_Test_CentralBias.TabIndex = 37
        Me.btnWrite_Test_CentralBias.Text = "Write"
        Me.btnWrite_Test_CentralBias.UseVisualStyleBackColor = True
        Me.gBox_Test_Digital.Controls.Add(Me.Label190)
        Me.gBox_Test_Digital.Controls.Add(Me.cboTEST_Digital)
        Me.gBox_Test_Digital.Controls.Add(Me.btnWrite_Test_Digital)
        Me.gBox_Test_Digital.Location = New System.Drawing.Point(16, 76)
        Me.gBox_Test_Digital.Name = "gBox_Test_Digital"
        Me.gBox_Test_Digital.Size = New System.Drawing.Size(313, 51)
        Me.gBox_Test_Digital.TabIndex = 162
        Me.gBox_Test_Digital.TabStop = False
        Me.gBox_Test_Digital.Text = "TEST Pin:: Digital Tests:: 0x00F0<7:0>"
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(6, 23)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(45, 13)
        Me.Label190.TabIndex = 40
        Me.Label190.Text = "Mux out"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboTEST_Digital.Location = New System.Drawing.Point(78, 19)
        Me.cboTEST_Digital.Name = "cboTEST_Digital"
        Me.cboTEST_Digital.Size = New System.Drawing.Size(150, 21)
        Me.cboTEST_Digital.TabIndex = 62
        Me.btnWrite_Test_Digital.Location = New System.Drawing.Point(252, 19)
        Me.btnWrite_Test_Digital.Name = "btnWrite_Test_Digital"
        Me.btnWrite_Test_Digital.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite_Test_Digital.TabIndex = 37
        Me.btnWrite_Test_Digital.Text = "Write"
        Me.btnWrite_Test_Digital.UseVisualStyleBackColor = True
        Me.gBox_Test_BlockEn.Controls.Add(Me.Label189)
        Me.gBox_Test_BlockEn.Controls.Add(Me.cboTEST_BlockEn)
        Me.gBox_Test_BlockEn.Controls.Add(Me.btnWrite_Test_BlockEn)
        Me.gBox_Test_BlockEn.Location = New System.Drawing.Point(16, 19)
        Me.gBox_Test_BlockEn.Name = "gBox_Test_BlockEn"
        Me.gBox_Test_BlockEn.Size = New System.Drawing.Size(313, 51)
        Me.gBox_Test_BlockEn.TabIndex = 161
        Me.gBox_Test_BlockEn.TabStop = False
        Me.gBox_Test_BlockEn.Text = "Test Block Enable:: 0x00F1<3:0>"
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(6, 23)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(50, 13)
        Me.Label189.TabIndex = 40
        Me.Label189.Text = "Block En"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboTEST_BlockEn.Location = New System.Drawing.Point(78, 19)
        Me.cboTEST_BlockEn.Name = "cboTEST_BlockEn"
        Me.cboTEST_BlockEn.Size = New System.Drawing.Size(150, 21)
        Me.cboTEST_BlockEn.TabIndex = 62
        Me.btnWrite_Test_BlockEn.Location = New System.Drawing.Point(252, 19)
        Me.btnWrite_Test_BlockEn.Name = "btnWrite_Test_BlockEn"
        Me.btnWrite_Test_BlockEn.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite_Test_BlockEn.TabIndex = 37
        Me.btnWrite_Test_BlockEn.Text = "Write"
        Me.btnWrite_Test_BlockEn.UseVisualStyleBackColor = True
        Me.TabPage102.Controls.Add(Me.gBoxTestMode_Access)
        Me.TabPage102.Controls.Add(Me.GroupBox65)
        Me.TabPage102.Controls.Add(Me.GroupBox67)
        Me.TabPage102.Controls.Add(Me.GroupBox54)
        Me.TabPage102.Controls.Add(Me.GroupBox17)
        Me.TabPage102.Location = New System.Drawing.Point(4, 22)
        Me.TabPage102.Name = "TabPage102"
        Me.TabPage102.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage102.TabIndex = 27
        Me.TabPage102.Text = "Buck Output"
        Me.TabPage102.UseVisualStyleBackColor = True
        Me.gBoxTestMode_Access.Controls.Add(Me.btnTestMode1)
        Me.gBoxTestMode_Access.Controls.Add(Me.btnTestMode0)
        Me.gBoxTestMode_Access.Location = New System.Drawing.Point(464, 157)
        Me.gBoxTestMode_Access.Name = "gBoxTestMode_Access"
        Me.gBoxTestMode_Access.Size = New System.Drawing.Size(197, 64)
        Me.gBoxTestMode_Access.TabIndex = 163
        Me.gBoxTestMode_Access.TabStop = False
        Me.gBoxTestMode_Access.Text = "Customer Test Mode Access"
        Me.gBoxTestMode_Access.Visible = False
        Me.btnTestMode1.BackColor = System.Drawing.SystemColors.Control
        Me.btnTestMode1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTestMode1.Location = New System.Drawing.Point(10, 20)
        Me.btnTestMode1.Name = "btnTestMode1"
        Me.btnTestMode1.Size = New System.Drawing.Size(83, 36)
        Me.btnTestMode1.TabIndex = 162
        Me.btnTestMode1.Text = "Exit Test Mode"
        Me.btnTestMode1.UseVisualStyleBackColor = False
        Me.btnTestMode0.BackColor = System.Drawing.SystemColors.Control
        Me.btnTestMode0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTestMode0.Location = New System.Drawing.Point(105, 20)
        Me.btnTestMode0.Name = "btnTestMode0"
        Me.btnTestMode0.Size = New System.Drawing.Size(83, 36)
        Me.btnTestMode0.TabIndex = 161
        Me.btnTestMode0.Text = "Enter Test Mode"
        Me.btnTestMode0.UseVisualStyleBackColor = False
        Me.GroupBox65.Controls.Add(Me.GroupBox66)
        Me.GroupBox65.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(309, 314)
        Me.GroupBox65.TabIndex = 81
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "Buck Output"
        Me.GroupBox66.Controls.Add(Me.Label212)
        Me.GroupBox66.Controls.Add(Me.numUpDnMinCode)
        Me.GroupBox66.Controls.Add(Me.NumUpDnBUCK1)
        Me.GroupBox66.Controls.Add(Me.Label208)
        Me.GroupBox66.Controls.Add(Me.btnReadPWRRAILS)
        Me.GroupBox66.Controls.Add(Me.chkautowriteDVS)
        Me.GroupBox66.Controls.Add(Me.Label205)
        Me.GroupBox66.Controls.Add(Me.btnWritePWRRAILS0)
        Me.GroupBox66.Controls.Add(Me.txtBUCK1)
        Me.GroupBox66.Controls.Add(Me.Label206)
        Me.GroupBox66.Controls.Add(Me.Label207)
        Me.GroupBox66.Controls.Add(Me.trkBarBUCK1)
        Me.GroupBox66.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(273, 285)
        Me.GroupBox66.TabIndex = 45
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Vout Target (V):: DVS1+DVS0 (Reg0x50~51)"
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(181, 228)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(86, 26)
        Me.Label212.TabIndex = 126
        Me.Label212.Text = "*Recommended " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "min code (hex)"
        Me.numUpDnMinCode.Enabled = False
        Me.numUpDnMinCode.Hexadecimal = True
        Me.numUpDnMinCode.Location = New System.Drawing.Point(188, 257)
        Me.numUpDnMinCode.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.numUpDnMinCode.Name = "numUpDnMinCode"
        Me.numUpDnMinCode.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnMinCode.TabIndex = 125
        Me.numUpDnMinCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumUpDnBUCK1.Hexadecimal = True
        Me.NumUpDnBUCK1.Location = New System.Drawing.Point(99, 212)
        Me.NumUpDnBUCK1.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NumUpDnBUCK1.Name = "NumUpDnBUCK1"
        Me.NumUpDnBUCK1.Size = New System.Drawing.Size(61, 20)
        Me.NumUpDnBUCK1.TabIndex = 124
        Me.NumUpDnBUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(96, 194)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(83, 13)
        Me.Label208.TabIndex = 123
        Me.Label208.Text = "DVS Code (hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReadPWRRAILS.Location = New System.Drawing.Point(151, 106)
        Me.btnReadPWRRAILS.Name = "btnReadPWRRAILS"
        Me.btnReadPWRRAILS.Size = New System.Drawing.Size(87, 28)
        Me.btnReadPWRRAILS.TabIndex = 38
        Me.btnReadPWRRAILS.Text = "Read Reg"
        Me.btnReadPWRRAILS.UseVisualStyleBackColor = True
        Me.chkautowriteDVS.AutoSize = True
        Me.chkautowriteDVS.Location = New System.Drawing.Point(151, 39)
        Me.chkautowriteDVS.Name = "chkautowriteDVS"
        Me.chkautowriteDVS.Size = New System.Drawing.Size(98, 17)
        Me.chkautowriteDVS.TabIndex = 40
        Me.chkautowriteDVS.Text = "Auto write DVS"
        Me.chkautowriteDVS.UseVisualStyleBackColor = True
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(91, 264)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(14, 13)
        Me.Label205.TabIndex = 27
        Me.Label205.Text = "V"
        Me.btnWritePWRRAILS0.Location = New System.Drawing.Point(151, 68)
        Me.btnWritePWRRAILS0.Name = "btnWritePWRRAILS0"
        Me.btnWritePWRRAILS0.Size = New System.Drawing.Size(87, 27)
        Me.btnWritePWRRAILS0.TabIndex = 37
        Me.btnWritePWRRAILS0.Text = "Write Reg"
        Me.btnWritePWRRAILS0.UseVisualStyleBackColor = True
        Me.txtBUCK1.Location = New System.Drawing.Point(24, 261)
        Me.txtBUCK1.Name = "txtBUCK1"
        Me.txtBUCK1.ReadOnly = True
        Me.txtBUCK1.Size = New System.Drawing.Size(61, 20)
        Me.txtBUCK1.TabIndex = 26
        Me.txtBUCK1.Text = "0"
        Me.txtBUCK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(69, 22)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(26, 13)
        Me.Label206.TabIndex = 25
        Me.Label206.Text = "max"
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(71, 245)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(23, 13)
        Me.Label207.TabIndex = 24
        Me.Label207.Text = "min"
        Me.trkBarBUCK1.LargeChange = 16
        Me.trkBarBUCK1.Location = New System.Drawing.Point(24, 19)
        Me.trkBarBUCK1.Maximum = 1023
        Me.trkBarBUCK1.Name = "trkBarBUCK1"
        Me.trkBarBUCK1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkBarBUCK1.Size = New System.Drawing.Size(45, 243)
        Me.trkBarBUCK1.TabIndex = 22
        Me.GroupBox54.Controls.Add(Me.GroupBox62)
        Me.GroupBox54.Controls.Add(Me.Label46)
        Me.GroupBox54.Controls.Add(Me.txtVsel_Target)
        Me.GroupBox54.Controls.Add(Me.btnWrite768)
        Me.GroupBox54.Controls.Add(Me.btnRead768)
        Me.GroupBox54.Controls.Add(Me.chkPD_VSEL_link)
        Me.GroupBox54.Controls.Add(Me.Label188)
        Me.GroupBox54.Controls.Add(Me.numUpDnPD_VSEL_Target)
        Me.GroupBox54.Controls.Add(Me.Label187)
        Me.GroupBox54.Controls.Add(Me.cboPD_VSEL_Target)
        Me.GroupBox54.Location = New System.Drawing.Point(379, 22)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(411, 128)
        Me.GroupBox54.TabIndex = 69
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "PD VSEL Target (Reg 0x0300~30F)"
        Me.GroupBox62.Controls.Add(Me.chkVoutTarget_lookup)
        Me.GroupBox62.Controls.Add(Me.cboVoutTarget_lookup)
        Me.GroupBox62.Location = New System.Drawing.Point(269, 58)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(138, 67)
        Me.GroupBox62.TabIndex = 77
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Lookup Vo<->Code"
        Me.chkVoutTarget_lookup.AutoSize = True
        Me.chkVoutTarget_lookup.Location = New System.Drawing.Point(11, 19)
        Me.chkVoutTarget_lookup.Name = "chkVoutTarget_lookup"
        Me.chkVoutTarget_lookup.Size = New System.Drawing.Size(118, 17)
        Me.chkVoutTarget_lookup.TabIndex = 70
        Me.chkVoutTarget_lookup.Text = "factor in Vo_offset?"
        Me.chkVoutTarget_lookup.UseVisualStyleBackColor = True
        Me.cboVoutTarget_lookup.Location = New System.Drawing.Point(23, 42)
        Me.cboVoutTarget_lookup.Name = "cboVoutTarget_lookup"
        Me.cboVoutTarget_lookup.Size = New System.Drawing.Size(97, 21)
        Me.cboVoutTarget_lookup.TabIndex = 63
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(269, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 26)
        Me.Label46.TabIndex = 76
        Me.Label46.Text = "Vsel_Target " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtVsel_Target.Location = New System.Drawing.Point(342, 27)
        Me.txtVsel_Target.Name = "txtVsel_Target"
        Me.txtVsel_Target.ReadOnly = True
        Me.txtVsel_Target.Size = New System.Drawing.Size(51, 20)
        Me.txtVsel_Target.TabIndex = 75
        Me.btnWrite768.Location = New System.Drawing.Point(206, 67)
        Me.btnWrite768.Name = "btnWrite768"
        Me.btnWrite768.Size = New System.Drawing.Size(44, 21)
        Me.btnWrite768.TabIndex = 71
        Me.btnWrite768.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnWrite768.UseVisualStyleBackColor = True
        Me.btnRead768.Location = New System.Drawing.Point(143, 67)
        Me.btnRead768.Name = "btnRead768"
        Me.btnRead768.Size = New System.Drawing.Size(44, 21)
        Me.btnRead768.TabIndex = 70
        Me.btnRead768.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnRead768.UseVisualStyleBackColor = True
        Me.chkPD_VSEL_link.AutoSize = True
        Me.chkPD_VSEL_link.Location = New System.Drawing.Point(12, 63)
        Me.chkPD_VSEL_link.Name = "chkPD_VSEL_link"
        Me.chkPD_VSEL_link.Size = New System.Drawing.Size(93, 30)
        Me.chkPD_VSEL_link.TabIndex = 69
        Me.chkPD_VSEL_link.Text = "Link to PD_ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selection"
        Me.chkPD_VSEL_link.UseVisualStyleBackColor = True
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(193, 26)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(64, 26)
        Me.Label188.TabIndex = 68
        Me.Label188.Text = "Vsel_Target" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(code)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.numUpDnPD_VSEL_Target.Hexadecimal = True
        Me.numUpDnPD_VSEL_Target.Location = New System.Drawing.Point(136, 30)
        Me.numUpDnPD_VSEL_Target.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnPD_VSEL_Target.Name = "numUpDnPD_VSEL_Target"
        Me.numUpDnPD_VSEL_Target.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnPD_VSEL_Target.TabIndex = 67
        Me.numUpDnPD_VSEL_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(6, 27)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(61, 26)
        Me.Label187.TabIndex = 63
        Me.Label187.Text = "PD_VSEL_" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TARGET#"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboPD_VSEL_Target.Location = New System.Drawing.Point(68, 29)
        Me.cboPD_VSEL_Target.Name = "cboPD_VSEL_Target"
        Me.cboPD_VSEL_Target.Size = New System.Drawing.Size(51, 21)
        Me.cboPD_VSEL_Target.TabIndex = 66
        Me.GroupBox17.Controls.Add(Me.Label97)
        Me.GroupBox17.Controls.Add(Me.btnRead20495)
        Me.GroupBox17.Controls.Add(Me.btnWrite20495)
        Me.GroupBox17.Controls.Add(Me.Label79)
        Me.GroupBox17.Controls.Add(Me.cboLOCK_Lock_CTRL)
        Me.GroupBox17.Controls.Add(Me.btnRead12543)
        Me.GroupBox17.Controls.Add(Me.btnWrite12543)
        Me.GroupBox17.Controls.Add(Me.Label78)
        Me.GroupBox17.Controls.Add(Me.cboSPMI_Lock_CTRL)
        Me.GroupBox17.Controls.Add(Me.btnRead8447)
        Me.GroupBox17.Controls.Add(Me.btnWrite8447)
        Me.GroupBox17.Controls.Add(Me.Label71)
        Me.GroupBox17.Controls.Add(Me.cboBUBO_Lock_CTRL)
        Me.GroupBox17.Controls.Add(Me.btnRead4607)
        Me.GroupBox17.Controls.Add(Me.btnWrite4607)
        Me.GroupBox17.Controls.Add(Me.Label68)
        Me.GroupBox17.Controls.Add(Me.cboSYS_Lock_CTRL)
        Me.GroupBox17.Controls.Add(Me.btnRead4351)
        Me.GroupBox17.Controls.Add(Me.btnWrite4351)
        Me.GroupBox17.Controls.Add(Me.Label102)
        Me.GroupBox17.Controls.Add(Me.cboEVENTmask_Lock_CTRL)
        Me.GroupBox17.Location = New System.Drawing.Point(708, 166)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(553, 154)
        Me.GroupBox17.TabIndex = 160
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Lock (Reg 0x10FF, 11FF, 20FF, 30FF and 500F)"
        Me.GroupBox17.Visible = False
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(424, 112)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(125, 39)
        Me.Label97.TabIndex = 79
        Me.Label97.Text = "*Setting to EEPROM will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "preserve current state of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "all Lock Group#" &
            " bits"
        Me.btnRead20495.Location = New System.Drawing.Point(315, 113)
        Me.btnRead20495.Name = "btnRead20495"
        Me.btnRead20495.Size = New System.Drawing.Size(44, 21)
        Me.btnRead20495.TabIndex = 77
        Me.btnRead20495.Text = "Read"
        Me.btnRead20495.UseVisualStyleBackColor = True
        Me.btnWrite20495.Location = New System.Drawing.Point(370, 113)
        Me.btnWrite20495.Name = "btnWrite20495"
        Me.btnWrite20495.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite20495.TabIndex = 76
        Me.btnWrite20495.Text = "Write"
        Me.btnWrite20495.UseVisualStyleBackColor = True
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(160, 113)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 26)
        Me.Label79.TabIndex = 75
        Me.Label79.Text = "LOCK Lock Ctrl" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Final Lock"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboLOCK_Lock_CTRL.Location = New System.Drawing.Point(243, 113)
        Me.cboLOCK_Lock_CTRL.Name = "cboLOCK_Lock_CTRL"
        Me.cboLOCK_Lock_CTRL.Size = New System.Drawing.Size(60, 21)
        Me.cboLOCK_Lock_CTRL.TabIndex = 78
        Me.btnRead12543.Location = New System.Drawing.Point(443, 66)
        Me.btnRead12543.Name = "btnRead12543"
        Me.btnRead12543.Size = New System.Drawing.Size(44, 21)
        Me.btnRead12543.TabIndex = 73
        Me.btnRead12543.Text = "Read"
        Me.btnRead12543.UseVisualStyleBackColor = True
        Me.btnWrite12543.Location = New System.Drawing.Point(498, 66)
        Me.btnWrite12543.Name = "btnWrite12543"
        Me.btnWrite12543.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite12543.TabIndex = 72
        Me.btnWrite12543.Text = "Write"
        Me.btnWrite12543.UseVisualStyleBackColor = True
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(288, 66)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(78, 26)
        Me.Label78.TabIndex = 71
        Me.Label78.Text = "SPMI Lock Ctrl" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lock Group4"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboSPMI_Lock_CTRL.Location = New System.Drawing.Point(371, 66)
        Me.cboSPMI_Lock_CTRL.Name = "cboSPMI_Lock_CTRL"
        Me.cboSPMI_Lock_CTRL.Size = New System.Drawing.Size(60, 21)
        Me.cboSPMI_Lock_CTRL.TabIndex = 74
        Me.btnRead8447.Location = New System.Drawing.Point(443, 28)
        Me.btnRead8447.Name = "btnRead8447"
        Me.btnRead8447.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8447.TabIndex = 69
        Me.btnRead8447.Text = "Read"
        Me.btnRead8447.UseVisualStyleBackColor = True
        Me.btnWrite8447.Location = New System.Drawing.Point(498, 28)
        Me.btnWrite8447.Name = "btnWrite8447"
        Me.btnWrite8447.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8447.TabIndex = 68
        Me.btnWrite8447.Text = "Write"
        Me.btnWrite8447.UseVisualStyleBackColor = True
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(288, 28)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(82, 26)
        Me.Label71.TabIndex = 67
        Me.Label71.Text = "BUBO Lock Ctrl" & Global.Microsoft.VisualBasic.ChrW(10) & "Lock Group3"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboBUBO_Lock_CTRL.Location = New System.Drawing.Point(371, 28)
        Me.cboBUBO_Lock_CTRL.Name = "cboBUBO_Lock_CTRL"
        Me.cboBUBO_Lock_CTRL.Size = New System.Drawing.Size(60, 21)
        Me.cboBUBO_Lock_CTRL.TabIndex = 70
        Me.btnRead4607.Location = New System.Drawing.Point(161, 66)
        Me.btnRead4607.Name = "btnRead4607"
        Me.btnRead4607.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4607.TabIndex = 65
        Me.btnRead4607.Text = "Read"
        Me.btnRead4607.UseVisualStyleBackColor = True
        Me.btnWrite4607.Location = New System.Drawing.Point(216, 66)
        Me.btnWrite4607.Name = "btnWrite4607"
        Me.btnWrite4607.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4607.TabIndex = 64
        Me.btnWrite4607.Text = "Write"
        Me.btnWrite4607.UseVisualStyleBackColor = True
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 66)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(73, 26)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "SYS Lock Ctrl" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lock Group2"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboSYS_Lock_CTRL.Location = New System.Drawing.Point(89, 66)
        Me.cboSYS_Lock_CTRL.Name = "cboSYS_Lock_CTRL"
        Me.cboSYS_Lock_CTRL.Size = New System.Drawing.Size(60, 21)
        Me.cboSYS_Lock_CTRL.TabIndex = 66
        Me.btnRead4351.Location = New System.Drawing.Point(161, 28)
        Me.btnRead4351.Name = "btnRead4351"
        Me.btnRead4351.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4351.TabIndex = 38
        Me.btnRead4351.Text = "Read"
        Me.btnRead4351.UseVisualStyleBackColor = True
        Me.btnWrite4351.Location = New System.Drawing.Point(216, 28)
        Me.btnWrite4351.Name = "btnWrite4351"
        Me.btnWrite4351.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4351.TabIndex = 37
        Me.btnWrite4351.Text = "Write"
        Me.btnWrite4351.UseVisualStyleBackColor = True
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 28)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(72, 26)
        Me.Label102.TabIndex = 10
        Me.Label102.Text = "EVENT Mask" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lock Group1"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboEVENTmask_Lock_CTRL.Location = New System.Drawing.Point(89, 28)
        Me.cboEVENTmask_Lock_CTRL.Name = "cboEVENTmask_Lock_CTRL"
        Me.cboEVENTmask_Lock_CTRL.Size = New System.Drawing.Size(60, 21)
        Me.cboEVENTmask_Lock_CTRL.TabIndex = 62
        Me.btnFindI2Caddr.Location = New System.Drawing.Point(90, 64)
        Me.btnFindI2Caddr.Name = "btnFindI2Caddr"
        Me.btnFindI2Caddr.Size = New System.Drawing.Size(71, 34)
        Me.btnFindI2Caddr.TabIndex = 47
        Me.btnFindI2Caddr.Text = "Find Slave " & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        Me.btnFindI2Caddr.UseVisualStyleBackColor = True
        Me.cboDeviceAddr0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeviceAddr0.FormattingEnabled = True
        Me.cboDeviceAddr0.Location = New System.Drawing.Point(11, 20)
        Me.cboDeviceAddr0.Name = "cboDeviceAddr0"
        Me.cboDeviceAddr0.Size = New System.Drawing.Size(78, 21)
        Me.cboDeviceAddr0.TabIndex = 45
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(26, 47)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(49, 13)
        Me.Label92.TabIndex = 50
        Me.Label92.Text = "I2C Main"
        Me.btnReadAllReg.Location = New System.Drawing.Point(863, 32)
        Me.btnReadAllReg.Name = "btnReadAllReg"
        Me.btnReadAllReg.Size = New System.Drawing.Size(75, 20)
        Me.btnReadAllReg.TabIndex = 158
        Me.btnReadAllReg.Text = "Read All"
        Me.btnReadAllReg.UseVisualStyleBackColor = True
        Me.GroupBox2.Controls.Add(Me.btnWrite31)
        Me.GroupBox2.Controls.Add(Me.btnFindI2Caddr)
        Me.GroupBox2.Controls.Add(Me.btnWrite30)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.cboDeviceAddr0)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.cboDeviceAddr1)
        Me.GroupBox2.Location = New System.Drawing.Point(1061, 445)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 121)
        Me.GroupBox2.TabIndex = 159
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Device Addresses (I2C Main and RTC Slave)"
        Me.btnWrite31.Location = New System.Drawing.Point(174, 80)
        Me.btnWrite31.Name = "btnWrite31"
        Me.btnWrite31.Size = New System.Drawing.Size(62, 34)
        Me.btnWrite31.TabIndex = 53
        Me.btnWrite31.Text = "Write I2C RTC"
        Me.ToolTip1.SetToolTip(Me.btnWrite31, "Set the selected RTC Address to the device")
        Me.btnWrite31.UseVisualStyleBackColor = True
        Me.btnWrite30.Location = New System.Drawing.Point(11, 80)
        Me.btnWrite30.Name = "btnWrite30"
        Me.btnWrite30.Size = New System.Drawing.Size(62, 34)
        Me.btnWrite30.TabIndex = 52
        Me.btnWrite30.Text = "Write I2C Main"
        Me.ToolTip1.SetToolTip(Me.btnWrite30, "Set the selected Main Address to the device")
        Me.btnWrite30.UseVisualStyleBackColor = True
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(174, 47)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 13)
        Me.Label95.TabIndex = 51
        Me.Label95.Text = "I2C RTC"
        Me.cboDeviceAddr1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeviceAddr1.FormattingEnabled = True
        Me.cboDeviceAddr1.Location = New System.Drawing.Point(158, 20)
        Me.cboDeviceAddr1.Name = "cboDeviceAddr1"
        Me.cboDeviceAddr1.Size = New System.Drawing.Size(78, 21)
        Me.cboDeviceAddr1.TabIndex = 49
        Me.GroupBox56.Controls.Add(Me.Label435)
        Me.GroupBox56.Controls.Add(Me.cboReset)
        Me.GroupBox56.Controls.Add(Me.btnRead109)
        Me.GroupBox56.Controls.Add(Me.btnWrite109)
        Me.GroupBox56.Location = New System.Drawing.Point(641, 509)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(337, 60)
        Me.GroupBox56.TabIndex = 161
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Software Reset (Reg 0x6D)"
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(67, 27)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(35, 13)
        Me.Label435.TabIndex = 71
        Me.Label435.Text = "Reset"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboReset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReset.Location = New System.Drawing.Point(112, 24)
        Me.cboReset.Name = "cboReset"
        Me.cboReset.Size = New System.Drawing.Size(100, 21)
        Me.cboReset.TabIndex = 72
        Me.btnRead109.Location = New System.Drawing.Point(6, 24)
        Me.btnRead109.Name = "btnRead109"
        Me.btnRead109.Size = New System.Drawing.Size(44, 21)
        Me.btnRead109.TabIndex = 40
        Me.btnRead109.Text = "Read"
        Me.btnRead109.UseVisualStyleBackColor = True
        Me.btnRead109.Visible = False
        Me.btnWrite109.Location = New System.Drawing.Point(249, 24)
        Me.btnWrite109.Name = "btnWrite109"
        Me.btnWrite109.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite109.TabIndex = 39
        Me.btnWrite109.Text = "Write"
        Me.btnWrite109.UseVisualStyleBackColor = True
        Me.btnWriteAllReg.Location = New System.Drawing.Point(767, 32)
        Me.btnWriteAllReg.Name = "btnWriteAllReg"
        Me.btnWriteAllReg.Size = New System.Drawing.Size(75, 20)
        Me.btnWriteAllReg.TabIndex = 162
        Me.btnWriteAllReg.Text = "Write All"
        Me.btnWriteAllReg.UseVisualStyleBackColor = True
        Me.chkBox_AutoTestMode.AutoSize = True
        Me.chkBox_AutoTestMode.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBox_AutoTestMode.Location = New System.Drawing.Point(950, 28)
        Me.chkBox_AutoTestMode.Name = "chkBox_AutoTestMode"
        Me.chkBox_AutoTestMode.Size = New System.Drawing.Size(83, 31)
        Me.chkBox_AutoTestMode.TabIndex = 76
        Me.chkBox_AutoTestMode.Text = "Auto Testmode"
        Me.chkBox_AutoTestMode.UseVisualStyleBackColor = True
        Me.chkBox_AutoTestMode.Visible = False
        Me.GroupBox69.Controls.Add(Me.btnCtrlEE1)
        Me.GroupBox69.Controls.Add(Me.btnCtrlEE0)
        Me.GroupBox69.Location = New System.Drawing.Point(641, 632)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(337, 63)
        Me.GroupBox69.TabIndex = 163
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "EEPROM Control (Reg 0xFF)"
        Me.btnCtrlEE1.Location = New System.Drawing.Point(64, 20)
        Me.btnCtrlEE1.Name = "btnCtrlEE1"
        Me.btnCtrlEE1.Size = New System.Drawing.Size(87, 28)
        Me.btnCtrlEE1.TabIndex = 53
        Me.btnCtrlEE1.Text = "Write Memory"
        Me.ToolTip1.SetToolTip(Me.btnCtrlEE1, "Copy current IC register" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contents to memory")
        Me.btnCtrlEE1.UseVisualStyleBackColor = True
        Me.btnCtrlEE0.Location = New System.Drawing.Point(194, 20)
        Me.btnCtrlEE0.Name = "btnCtrlEE0"
        Me.btnCtrlEE0.Size = New System.Drawing.Size(87, 28)
        Me.btnCtrlEE0.TabIndex = 50
        Me.btnCtrlEE0.Text = "Recall Memory"
        Me.btnCtrlEE0.UseVisualStyleBackColor = True
        Me.GroupBox70.Controls.Add(Me.btnRead110)
        Me.GroupBox70.Controls.Add(Me.numUpDnI2CPwrOffKey)
        Me.GroupBox70.Controls.Add(Me.lblI2CPwrOffKey)
        Me.GroupBox70.Controls.Add(Me.btnWrite110)
        Me.GroupBox70.Location = New System.Drawing.Point(641, 570)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(337, 60)
        Me.GroupBox70.TabIndex = 162
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "I2C Trigger Power-Off (Reg 0x6E)"
        Me.btnRead110.Location = New System.Drawing.Point(275, 25)
        Me.btnRead110.Name = "btnRead110"
        Me.btnRead110.Size = New System.Drawing.Size(48, 21)
        Me.btnRead110.TabIndex = 127
        Me.btnRead110.Text = "Read"
        Me.btnRead110.UseVisualStyleBackColor = True
        Me.numUpDnI2CPwrOffKey.Hexadecimal = True
        Me.numUpDnI2CPwrOffKey.Location = New System.Drawing.Point(194, 27)
        Me.numUpDnI2CPwrOffKey.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnI2CPwrOffKey.Name = "numUpDnI2CPwrOffKey"
        Me.numUpDnI2CPwrOffKey.Size = New System.Drawing.Size(61, 20)
        Me.numUpDnI2CPwrOffKey.TabIndex = 126
        Me.numUpDnI2CPwrOffKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numUpDnI2CPwrOffKey.Value = New Decimal(New Integer() {168, 0, 0, 0})
        Me.lblI2CPwrOffKey.AutoSize = True
        Me.lblI2CPwrOffKey.Location = New System.Drawing.Point(191, 9)
        Me.lblI2CPwrOffKey.Name = "lblI2CPwrOffKey"
        Me.lblI2CPwrOffKey.Size = New System.Drawing.Size(51, 13)
        Me.lblI2CPwrOffKey.TabIndex = 125
        Me.lblI2CPwrOffKey.Text = "Key (hex)"
        Me.lblI2CPwrOffKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWrite110.Location = New System.Drawing.Point(64, 19)
        Me.btnWrite110.Name = "btnWrite110"
        Me.btnWrite110.Size = New System.Drawing.Size(87, 28)
        Me.btnWrite110.TabIndex = 53
        Me.btnWrite110.Text = "Power-Off"
        Me.btnWrite110.UseVisualStyleBackColor = True
        Me.GroupBox141.Controls.Add(Me.Label430)
        Me.GroupBox141.Controls.Add(Me.cboMPIO_Config_Lock)
        Me.GroupBox141.Controls.Add(Me.Label428)
        Me.GroupBox141.Controls.Add(Me.btnRead149)
        Me.GroupBox141.Controls.Add(Me.btnWrite149)
        Me.GroupBox141.Controls.Add(Me.cboI2C_Write_REA)
        Me.GroupBox141.Controls.Add(Me.lblI2C_Write_REA)
        Me.GroupBox141.Location = New System.Drawing.Point(1062, 572)
        Me.GroupBox141.Name = "GroupBox141"
        Me.GroupBox141.Size = New System.Drawing.Size(242, 123)
        Me.GroupBox141.TabIndex = 164
        Me.GroupBox141.TabStop = False
        Me.GroupBox141.Text = "System Control (Reg 0x95)"
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(5, 84)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(213, 26)
        Me.Label430.TabIndex = 65
        Me.Label430.Text = "*Once this bit is set to '1' (locked), it cannot " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be set back to '0'(unlock" &
            "ed) until POR"
        Me.cboMPIO_Config_Lock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMPIO_Config_Lock.Location = New System.Drawing.Point(89, 52)
        Me.cboMPIO_Config_Lock.Name = "cboMPIO_Config_Lock"
        Me.cboMPIO_Config_Lock.Size = New System.Drawing.Size(71, 21)
        Me.cboMPIO_Config_Lock.TabIndex = 64
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(5, 48)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(67, 26)
        Me.Label428.TabIndex = 40
        Me.Label428.Text = "MPIO Config" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lock*"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead149.Location = New System.Drawing.Point(180, 53)
        Me.btnRead149.Name = "btnRead149"
        Me.btnRead149.Size = New System.Drawing.Size(48, 21)
        Me.btnRead149.TabIndex = 38
        Me.btnRead149.Text = "Read"
        Me.btnRead149.UseVisualStyleBackColor = True
        Me.btnWrite149.Location = New System.Drawing.Point(181, 17)
        Me.btnWrite149.Name = "btnWrite149"
        Me.btnWrite149.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite149.TabIndex = 37
        Me.btnWrite149.Text = "Write"
        Me.btnWrite149.UseVisualStyleBackColor = True
        Me.cboI2C_Write_REA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboI2C_Write_REA.Location = New System.Drawing.Point(89, 18)
        Me.cboI2C_Write_REA.Name = "cboI2C_Write_REA"
        Me.cboI2C_Write_REA.Size = New System.Drawing.Size(71, 21)
        Me.cboI2C_Write_REA.TabIndex = 63
        Me.lblI2C_Write_REA.AutoSize = True
        Me.lblI2C_Write_REA.Location = New System.Drawing.Point(5, 21)
        Me.lblI2C_Write_REA.Name = "lblI2C_Write_REA"
        Me.lblI2C_Write_REA.Size = New System.Drawing.Size(76, 13)
        Me.lblI2C_Write_REA.TabIndex = 10
        Me.lblI2C_Write_REA.Text = "I2C Write REA"
        Me.lblI2C_Write_REA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkBox_FindAddr_RWall.AutoSize = True
        Me.chkBox_FindAddr_RWall.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBox_FindAddr_RWall.Checked = True
        Me.chkBox_FindAddr_RWall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBox_FindAddr_RWall.Location = New System.Drawing.Point(595, 32)
        Me.chkBox_FindAddr_RWall.Name = "chkBox_FindAddr_RWall"
        Me.chkBox_FindAddr_RWall.Size = New System.Drawing.Size(165, 30)
        Me.chkBox_FindAddr_RWall.TabIndex = 165
        Me.chkBox_FindAddr_RWall.Text = "Enable Slave Address search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Read or Write All"
        Me.chkBox_FindAddr_RWall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.chkBox_FindAddr_RWall, "Checked=Enable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked=Disable")
        Me.chkBox_FindAddr_RWall.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1314, 705)
        Me.Controls.Add(Me.chkBox_FindAddr_RWall)
        Me.Controls.Add(Me.GroupBox141)
        Me.Controls.Add(Me.GroupBox70)
        Me.Controls.Add(Me.GroupBox69)
        Me.Controls.Add(Me.gbox_LOG)
        Me.Controls.Add(Me.gbox_Script)
        Me.Controls.Add(Me.chkBox_AutoTestMode)
        Me.Controls.Add(Me.btnWriteAllReg)
        Me.Controls.Add(Me.GroupBox56)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnReadAllReg)
        Me.Controls.Add(Me.tabBank)
        Me.Controls.Add(Me.gboxInterfaceSel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elmerex P/N Evaluation Software"
        Me.GroupBox6.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.gboxInterfaceSel.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.gBoxBtnEnable.ResumeLayout(False)
        Me.gBoxBtnEnable.PerformLayout()
        CType(Me.numUpDnBtnEnableIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxUART_LOG.ResumeLayout(False)
        Me.TabPage99.ResumeLayout(False)
        Me.gBox_Search_I2C_ADDR.ResumeLayout(False)
        Me.gBox_Search_I2C_ADDR.PerformLayout()
        CType(Me.numUpDnSlaveAddrSweep3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDnSlaveAddrSweep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDnSlaveAddrSweep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDnSlaveAddrSweep0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.pnlSPIconfig.ResumeLayout(False)
        Me.pnlSPIconfig.PerformLayout()
        Me.GroupBox73.ResumeLayout(False)
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.gbox_Script.ResumeLayout(False)
        Me.gbox_Script.PerformLayout()
        Me.gbox_LOG.ResumeLayout(False)
        Me.gbox_LOG.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.numUpDnHW_rev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.numUpDnCLK_gating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxEE_Fault.ResumeLayout(False)
        Me.gboxEE_Fault.PerformLayout()
        Me.Panel194.ResumeLayout(False)
        Me.Panel194.PerformLayout()
        Me.Panel195.ResumeLayout(False)
        Me.Panel195.PerformLayout()
        Me.Panel196.ResumeLayout(False)
        Me.Panel196.PerformLayout()
        Me.Panel197.ResumeLayout(False)
        Me.Panel197.PerformLayout()
        Me.Panel198.ResumeLayout(False)
        Me.Panel198.PerformLayout()
        Me.Panel199.ResumeLayout(False)
        Me.Panel199.PerformLayout()
        Me.Panel200.ResumeLayout(False)
        Me.Panel200.PerformLayout()
        Me.Panel201.ResumeLayout(False)
        Me.Panel201.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TabPage35.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        CType(Me.numUpDnZL_Addr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.numUpDnCapabilityCommand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDnCapabilityType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
    End Sub

End Class
