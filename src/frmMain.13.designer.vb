Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()


        Me.GroupBox16.Controls.Add(Me.btnWrite8204)
        Me.GroupBox16.Controls.Add(Me.Label159)
        Me.GroupBox16.Controls.Add(Me.cboISH_STOP)
        Me.GroupBox16.Controls.Add(Me.Label160)
        Me.GroupBox16.Controls.Add(Me.btnRead8201)
        Me.GroupBox16.Controls.Add(Me.cboISH_OC)
        Me.GroupBox16.Controls.Add(Me.btnWrite8201)
        Me.GroupBox16.Controls.Add(Me.btnWrite8200)
        Me.GroupBox16.Controls.Add(Me.btnRead8200)
        Me.GroupBox16.Location = New System.Drawing.Point(762, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(275, 136)
        Me.GroupBox16.TabIndex = 86
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "OCP Thresholds (Reg0x2008, 2009, 200C)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(7, 101)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(57, 26)
        Me.Label158.TabIndex = 65
        Me.Label158.Text = "ISL OC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Differential" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboISL_OC
        '
        Me.cboISL_OC.Location = New System.Drawing.Point(68, 102)
        Me.cboISL_OC.Name = "cboISL_OC"
        Me.cboISL_OC.Size = New System.Drawing.Size(71, 21)
        Me.cboISL_OC.TabIndex = 66
        '
        'btnRead8204
        '
        Me.btnRead8204.Location = New System.Drawing.Point(155, 101)
        Me.btnRead8204.Name = "btnRead8204"
        Me.btnRead8204.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8204.TabIndex = 64
        Me.btnRead8204.Text = "Read"
        Me.btnRead8204.UseVisualStyleBackColor = True
        '
        'btnWrite8204
        '
        Me.btnWrite8204.Location = New System.Drawing.Point(214, 101)
        Me.btnWrite8204.Name = "btnWrite8204"
        Me.btnWrite8204.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8204.TabIndex = 63
        Me.btnWrite8204.Text = "Write"
        Me.btnWrite8204.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(7, 61)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 26)
        Me.Label159.TabIndex = 40
        Me.Label159.Text = "ISH Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ratio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboISH_STOP
        '
        Me.cboISH_STOP.Location = New System.Drawing.Point(68, 61)
        Me.cboISH_STOP.Name = "cboISH_STOP"
        Me.cboISH_STOP.Size = New System.Drawing.Size(71, 21)
        Me.cboISH_STOP.TabIndex = 62
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 20)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(57, 26)
        Me.Label160.TabIndex = 40
        Me.Label160.Text = "ISH OC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Differential"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8201
        '
        Me.btnRead8201.Location = New System.Drawing.Point(155, 61)
        Me.btnRead8201.Name = "btnRead8201"
        Me.btnRead8201.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8201.TabIndex = 38
        Me.btnRead8201.Text = "Read"
        Me.btnRead8201.UseVisualStyleBackColor = True
        '
        'cboISH_OC
        '
        Me.cboISH_OC.Location = New System.Drawing.Point(68, 20)
        Me.cboISH_OC.Name = "cboISH_OC"
        Me.cboISH_OC.Size = New System.Drawing.Size(71, 21)
        Me.cboISH_OC.TabIndex = 62
        '
        'btnWrite8201
        '
        Me.btnWrite8201.Location = New System.Drawing.Point(214, 61)
        Me.btnWrite8201.Name = "btnWrite8201"
        Me.btnWrite8201.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8201.TabIndex = 37
        Me.btnWrite8201.Text = "Write"
        Me.btnWrite8201.UseVisualStyleBackColor = True
        '
        'btnWrite8200
        '
        Me.btnWrite8200.Location = New System.Drawing.Point(214, 20)
        Me.btnWrite8200.Name = "btnWrite8200"
        Me.btnWrite8200.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8200.TabIndex = 37
        Me.btnWrite8200.Text = "Write"
        Me.btnWrite8200.UseVisualStyleBackColor = True
        '
        'btnRead8200
        '
        Me.btnRead8200.Location = New System.Drawing.Point(155, 20)
        Me.btnRead8200.Name = "btnRead8200"
        Me.btnRead8200.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8200.TabIndex = 38
        Me.btnRead8200.Text = "Read"
        Me.btnRead8200.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.cboTHRTL_Deb_DeAssert)
        Me.GroupBox15.Controls.Add(Me.Label29)
        Me.GroupBox15.Controls.Add(Me.btnRead8199)
        Me.GroupBox15.Controls.Add(Me.btnWrite8199)
        Me.GroupBox15.Controls.Add(Me.cboTHRTL_Deb_Assert)
        Me.GroupBox15.Controls.Add(Me.Label106)
        Me.GroupBox15.Location = New System.Drawing.Point(608, 150)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(148, 179)
        Me.GroupBox15.TabIndex = 85
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "THROTTLE (Reg 0x2007)"
        '
        'cboTHRTL_Deb_DeAssert
        '
        Me.cboTHRTL_Deb_DeAssert.Location = New System.Drawing.Point(68, 73)
        Me.cboTHRTL_Deb_DeAssert.Name = "cboTHRTL_Deb_DeAssert"
        Me.cboTHRTL_Deb_DeAssert.Size = New System.Drawing.Size(71, 21)
        Me.cboTHRTL_Deb_DeAssert.TabIndex = 64
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 73)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 26)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "Debounce" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "De-assertion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8199
        '
        Me.btnRead8199.Location = New System.Drawing.Point(95, 148)
        Me.btnRead8199.Name = "btnRead8199"
        Me.btnRead8199.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8199.TabIndex = 38
        Me.btnRead8199.Text = "Read"
        Me.btnRead8199.UseVisualStyleBackColor = True
        '
        'btnWrite8199
        '
        Me.btnWrite8199.Location = New System.Drawing.Point(9, 148)
        Me.btnWrite8199.Name = "btnWrite8199"
        Me.btnWrite8199.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8199.TabIndex = 37
        Me.btnWrite8199.Text = "Write"
        Me.btnWrite8199.UseVisualStyleBackColor = True
        '
        'cboTHRTL_Deb_Assert
        '
        Me.cboTHRTL_Deb_Assert.Location = New System.Drawing.Point(68, 29)
        Me.cboTHRTL_Deb_Assert.Name = "cboTHRTL_Deb_Assert"
        Me.cboTHRTL_Deb_Assert.Size = New System.Drawing.Size(71, 21)
        Me.cboTHRTL_Deb_Assert.TabIndex = 63
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 29)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(57, 26)
        Me.Label106.TabIndex = 10
        Me.Label106.Text = "Debounce" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.cboSTUP_SR)
        Me.GroupBox7.Controls.Add(Me.btnRead8198)
        Me.GroupBox7.Controls.Add(Me.btnWrite8198)
        Me.GroupBox7.Location = New System.Drawing.Point(1044, 101)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox7.TabIndex = 84
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Startup Rate (Reg 0x2006)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 26)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup Rate"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSTUP_SR
        '
        Me.cboSTUP_SR.Location = New System.Drawing.Point(78, 19)
        Me.cboSTUP_SR.Name = "cboSTUP_SR"
        Me.cboSTUP_SR.Size = New System.Drawing.Size(71, 21)
        Me.cboSTUP_SR.TabIndex = 62
        '
        'btnRead8198
        '
        Me.btnRead8198.Location = New System.Drawing.Point(105, 55)
        Me.btnRead8198.Name = "btnRead8198"
        Me.btnRead8198.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8198.TabIndex = 38
        Me.btnRead8198.Text = "Read"
        Me.btnRead8198.UseVisualStyleBackColor = True
        '
        'btnWrite8198
        '
        Me.btnWrite8198.Location = New System.Drawing.Point(10, 55)
        Me.btnWrite8198.Name = "btnWrite8198"
        Me.btnWrite8198.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8198.TabIndex = 37
        Me.btnWrite8198.Text = "Write"
        Me.btnWrite8198.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.cboVIN_Droop_ASRT)
        Me.GroupBox9.Controls.Add(Me.btnRead4387)
        Me.GroupBox9.Controls.Add(Me.btnWrite4387)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.cboVIN_Droop_HYS)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.btnRead4385)
        Me.GroupBox9.Controls.Add(Me.cboVIN_Droop_DET)
        Me.GroupBox9.Controls.Add(Me.btnWrite4385)
        Me.GroupBox9.Controls.Add(Me.btnWrite4384)
        Me.GroupBox9.Controls.Add(Me.btnRead4384)
        Me.GroupBox9.Location = New System.Drawing.Point(457, 7)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(275, 136)
        Me.GroupBox9.TabIndex = 83
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "VIN Droop (Reg0x1120, 1121, 1123)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(7, 101)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 26)
        Me.Label72.TabIndex = 65
        Me.Label72.Text = "VIN Droop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assertion"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVIN_Droop_ASRT
        '
        Me.cboVIN_Droop_ASRT.Location = New System.Drawing.Point(68, 102)
        Me.cboVIN_Droop_ASRT.Name = "cboVIN_Droop_ASRT"
        Me.cboVIN_Droop_ASRT.Size = New System.Drawing.Size(71, 21)
        Me.cboVIN_Droop_ASRT.TabIndex = 66
        '
        'btnRead4387
        '
        Me.btnRead4387.Location = New System.Drawing.Point(155, 101)
        Me.btnRead4387.Name = "btnRead4387"
        Me.btnRead4387.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4387.TabIndex = 64
        Me.btnRead4387.Text = "Read"
        Me.btnRead4387.UseVisualStyleBackColor = True
        '
        'btnWrite4387
        '
        Me.btnWrite4387.Location = New System.Drawing.Point(214, 101)
        Me.btnWrite4387.Name = "btnWrite4387"
        Me.btnWrite4387.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4387.TabIndex = 63
        Me.btnWrite4387.Text = "Write"
        Me.btnWrite4387.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(7, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 26)
        Me.Label62.TabIndex = 40
        Me.Label62.Text = "VIN Droop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hysteresis"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVIN_Droop_HYS
        '
        Me.cboVIN_Droop_HYS.Location = New System.Drawing.Point(68, 61)
        Me.cboVIN_Droop_HYS.Name = "cboVIN_Droop_HYS"
        Me.cboVIN_Droop_HYS.Size = New System.Drawing.Size(71, 21)
        Me.cboVIN_Droop_HYS.TabIndex = 62
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 26)
        Me.Label61.TabIndex = 40
        Me.Label61.Text = "VIN Droop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detection"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4385
        '
        Me.btnRead4385.Location = New System.Drawing.Point(155, 61)
        Me.btnRead4385.Name = "btnRead4385"
        Me.btnRead4385.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4385.TabIndex = 38
        Me.btnRead4385.Text = "Read"
        Me.btnRead4385.UseVisualStyleBackColor = True
        '
        'cboVIN_Droop_DET
        '
        Me.cboVIN_Droop_DET.Location = New System.Drawing.Point(68, 20)
        Me.cboVIN_Droop_DET.Name = "cboVIN_Droop_DET"
        Me.cboVIN_Droop_DET.Size = New System.Drawing.Size(71, 21)
        Me.cboVIN_Droop_DET.TabIndex = 62
        '
        'btnWrite4385
        '
        Me.btnWrite4385.Location = New System.Drawing.Point(214, 61)
        Me.btnWrite4385.Name = "btnWrite4385"
        Me.btnWrite4385.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4385.TabIndex = 37
        Me.btnWrite4385.Text = "Write"
        Me.btnWrite4385.UseVisualStyleBackColor = True
        '
        'btnWrite4384
        '
        Me.btnWrite4384.Location = New System.Drawing.Point(214, 20)
        Me.btnWrite4384.Name = "btnWrite4384"
        Me.btnWrite4384.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4384.TabIndex = 37
        Me.btnWrite4384.Text = "Write"
        Me.btnWrite4384.UseVisualStyleBackColor = True
        '
        'btnRead4384
        '
        Me.btnRead4384.Location = New System.Drawing.Point(155, 20)
        Me.btnRead4384.Name = "btnRead4384"
        Me.btnRead4384.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4384.TabIndex = 38
        Me.btnRead4384.Text = "Read"
        Me.btnRead4384.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label50)
        Me.GroupBox25.Controls.Add(Me.cboVDDIO_UVLO)
        Me.GroupBox25.Controls.Add(Me.Label49)
        Me.GroupBox25.Controls.Add(Me.btnRead4377)
        Me.GroupBox25.Controls.Add(Me.cboVGD_UVLO)
        Me.GroupBox25.Controls.Add(Me.btnWrite4377)
        Me.GroupBox25.Controls.Add(Me.Label42)
        Me.GroupBox25.Controls.Add(Me.btnRead4376)
        Me.GroupBox25.Controls.Add(Me.cboVDDA_UVLO)
        Me.GroupBox25.Controls.Add(Me.btnWrite4376)
        Me.GroupBox25.Controls.Add(Me.btnWrite4375)
        Me.GroupBox25.Controls.Add(Me.btnRead4375)
        Me.GroupBox25.Location = New System.Drawing.Point(155, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(275, 136)
        Me.GroupBox25.TabIndex = 82
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "UVLO (Reg 0x1117~9)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(7, 101)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 26)
        Me.Label50.TabIndex = 40
        Me.Label50.Text = "VDDIO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UVLO"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVDDIO_UVLO
        '
        Me.cboVDDIO_UVLO.Location = New System.Drawing.Point(68, 102)
        Me.cboVDDIO_UVLO.Name = "cboVDDIO_UVLO"
        Me.cboVDDIO_UVLO.Size = New System.Drawing.Size(71, 21)
        Me.cboVDDIO_UVLO.TabIndex = 62
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 61)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 26)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "VGD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UVLO"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4377
        '
        Me.btnRead4377.Location = New System.Drawing.Point(155, 101)
        Me.btnRead4377.Name = "btnRead4377"
        Me.btnRead4377.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4377.TabIndex = 38
        Me.btnRead4377.Text = "Read"
        Me.btnRead4377.UseVisualStyleBackColor = True
        '
        'cboVGD_UVLO
        '
        Me.cboVGD_UVLO.Location = New System.Drawing.Point(68, 61)
        Me.cboVGD_UVLO.Name = "cboVGD_UVLO"
        Me.cboVGD_UVLO.Size = New System.Drawing.Size(71, 21)
        Me.cboVGD_UVLO.TabIndex = 62
        '
        'btnWrite4377
        '
        Me.btnWrite4377.Location = New System.Drawing.Point(214, 101)
        Me.btnWrite4377.Name = "btnWrite4377"
        Me.btnWrite4377.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4377.TabIndex = 37
        Me.btnWrite4377.Text = "Write"
        Me.btnWrite4377.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 26)
        Me.Label42.TabIndex = 40
        Me.Label42.Text = "VDDA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UVLO"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4376
        '
        Me.btnRead4376.Location = New System.Drawing.Point(155, 61)
        Me.btnRead4376.Name = "btnRead4376"
        Me.btnRead4376.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4376.TabIndex = 38
        Me.btnRead4376.Text = "Read"
        Me.btnRead4376.UseVisualStyleBackColor = True
        '
        'cboVDDA_UVLO
        '
        Me.cboVDDA_UVLO.Location = New System.Drawing.Point(68, 20)
        Me.cboVDDA_UVLO.Name = "cboVDDA_UVLO"
        Me.cboVDDA_UVLO.Size = New System.Drawing.Size(71, 21)
        Me.cboVDDA_UVLO.TabIndex = 62
        '
        'btnWrite4376
        '
        Me.btnWrite4376.Location = New System.Drawing.Point(214, 61)
        Me.btnWrite4376.Name = "btnWrite4376"
        Me.btnWrite4376.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4376.TabIndex = 37
        Me.btnWrite4376.Text = "Write"
        Me.btnWrite4376.UseVisualStyleBackColor = True
        '
        'btnWrite4375
        '
        Me.btnWrite4375.Location = New System.Drawing.Point(214, 20)
        Me.btnWrite4375.Name = "btnWrite4375"
        Me.btnWrite4375.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4375.TabIndex = 37
        Me.btnWrite4375.Text = "Write"
        Me.btnWrite4375.UseVisualStyleBackColor = True
        '
        'btnRead4375
        '
        Me.btnRead4375.Location = New System.Drawing.Point(155, 20)
        Me.btnRead4375.Name = "btnRead4375"
        Me.btnRead4375.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4375.TabIndex = 38
        Me.btnRead4375.Text = "Read"
        Me.btnRead4375.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.cboEarly_Done_DN)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.btnRead4382)
        Me.GroupBox14.Controls.Add(Me.btnWrite4382)
        Me.GroupBox14.Controls.Add(Me.cboEarly_Done_UP)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Location = New System.Drawing.Point(457, 149)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(145, 180)
        Me.GroupBox14.TabIndex = 79
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "DVC Done (Reg 0x111E)"
        '
        'cboEarly_Done_DN
        '
        Me.cboEarly_Done_DN.Location = New System.Drawing.Point(68, 74)
        Me.cboEarly_Done_DN.Name = "cboEarly_Done_DN"
        Me.cboEarly_Done_DN.Size = New System.Drawing.Size(71, 21)
        Me.cboEarly_Done_DN.TabIndex = 64
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 73)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(52, 26)
        Me.Label59.TabIndex = 40
        Me.Label59.Text = "Early" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Done DN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4382
        '
        Me.btnRead4382.Location = New System.Drawing.Point(95, 149)
        Me.btnRead4382.Name = "btnRead4382"
        Me.btnRead4382.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4382.TabIndex = 38
        Me.btnRead4382.Text = "Read"
        Me.btnRead4382.UseVisualStyleBackColor = True
        '
        'btnWrite4382
        '
        Me.btnWrite4382.Location = New System.Drawing.Point(9, 149)
        Me.btnWrite4382.Name = "btnWrite4382"
        Me.btnWrite4382.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4382.TabIndex = 37
        Me.btnWrite4382.Text = "Write"
        Me.btnWrite4382.UseVisualStyleBackColor = True
        '
        'cboEarly_Done_UP
        '
        Me.cboEarly_Done_UP.Location = New System.Drawing.Point(68, 29)
        Me.cboEarly_Done_UP.Name = "cboEarly_Done_UP"
        Me.cboEarly_Done_UP.Size = New System.Drawing.Size(71, 21)
        Me.cboEarly_Done_UP.TabIndex = 63
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(51, 26)
        Me.Label60.TabIndex = 10
        Me.Label60.Text = "Early" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Done UP"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.cboSDATA_PD)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.cboSCLK_PD)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.btnRead4381)
        Me.GroupBox13.Controls.Add(Me.btnWrite4381)
        Me.GroupBox13.Controls.Add(Me.cboEN_PD)
        Me.GroupBox13.Controls.Add(Me.Label58)
        Me.GroupBox13.Location = New System.Drawing.Point(306, 149)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(145, 180)
        Me.GroupBox13.TabIndex = 78
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Pulldown (Reg 0x111D)"
        '
        'cboSDATA_PD
        '
        Me.cboSDATA_PD.Location = New System.Drawing.Point(68, 100)
        Me.cboSDATA_PD.Name = "cboSDATA_PD"
        Me.cboSDATA_PD.Size = New System.Drawing.Size(71, 21)
        Me.cboSDATA_PD.TabIndex = 66
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 103)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(61, 13)
        Me.Label56.TabIndex = 65
        Me.Label56.Text = "SDATA PD"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSCLK_PD
        '
        Me.cboSCLK_PD.Location = New System.Drawing.Point(68, 64)
        Me.cboSCLK_PD.Name = "cboSCLK_PD"
        Me.cboSCLK_PD.Size = New System.Drawing.Size(71, 21)
        Me.cboSCLK_PD.TabIndex = 64
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 13)
        Me.Label57.TabIndex = 40
        Me.Label57.Text = "SCLK PD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4381
        '
        Me.btnRead4381.Location = New System.Drawing.Point(95, 149)
        Me.btnRead4381.Name = "btnRead4381"
        Me.btnRead4381.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4381.TabIndex = 38
        Me.btnRead4381.Text = "Read"
        Me.btnRead4381.UseVisualStyleBackColor = True
        '
        'btnWrite4381
        '
        Me.btnWrite4381.Location = New System.Drawing.Point(9, 149)
        Me.btnWrite4381.Name = "btnWrite4381"
        Me.btnWrite4381.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4381.TabIndex = 37
        Me.btnWrite4381.Text = "Write"
        Me.btnWrite4381.UseVisualStyleBackColor = True
        '
        'cboEN_PD
        '
        Me.cboEN_PD.Location = New System.Drawing.Point(68, 29)
        Me.cboEN_PD.Name = "cboEN_PD"
        Me.cboEN_PD.Size = New System.Drawing.Size(71, 21)
        Me.cboEN_PD.TabIndex = 63
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 13)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "EN PD"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cboTHRTL_CNT_CLR_MODE)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.btnRead4380)
        Me.GroupBox12.Controls.Add(Me.btnWrite4380)
        Me.GroupBox12.Controls.Add(Me.cboCLR_MODE)
        Me.GroupBox12.Controls.Add(Me.Label55)
        Me.GroupBox12.Location = New System.Drawing.Point(155, 149)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(145, 180)
        Me.GroupBox12.TabIndex = 77
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "CLR MODE (Reg 0x111C)"
        '
        'cboTHRTL_CNT_CLR_MODE
        '
        Me.cboTHRTL_CNT_CLR_MODE.Location = New System.Drawing.Point(68, 74)
        Me.cboTHRTL_CNT_CLR_MODE.Name = "cboTHRTL_CNT_CLR_MODE"
        Me.cboTHRTL_CNT_CLR_MODE.Size = New System.Drawing.Size(71, 21)
        Me.cboTHRTL_CNT_CLR_MODE.TabIndex = 64
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 74)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 26)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "Thrtl CNT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CLR Mode"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4380
        '
        Me.btnRead4380.Location = New System.Drawing.Point(95, 149)
        Me.btnRead4380.Name = "btnRead4380"
        Me.btnRead4380.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4380.TabIndex = 38
        Me.btnRead4380.Text = "Read"
        Me.btnRead4380.UseVisualStyleBackColor = True
        '
        'btnWrite4380
        '
        Me.btnWrite4380.Location = New System.Drawing.Point(9, 149)
        Me.btnWrite4380.Name = "btnWrite4380"
        Me.btnWrite4380.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4380.TabIndex = 37
        Me.btnWrite4380.Text = "Write"
        Me.btnWrite4380.UseVisualStyleBackColor = True
        '
        'cboCLR_MODE
        '
        Me.cboCLR_MODE.Location = New System.Drawing.Point(68, 29)
        Me.cboCLR_MODE.Name = "cboCLR_MODE"
        Me.cboCLR_MODE.Size = New System.Drawing.Size(71, 21)
        Me.cboCLR_MODE.TabIndex = 63
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 29)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 13)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "CLR Mode"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cboTSD)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.cboVIN_SET)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.btnRead4374)
        Me.GroupBox4.Controls.Add(Me.btnWrite4374)
        Me.GroupBox4.Controls.Add(Me.cboVDDIO_SET)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 149)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(145, 180)
        Me.GroupBox4.TabIndex = 73
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "VSET TSD (Reg 0x1116)"
        '
        'cboTSD
        '
        Me.cboTSD.Location = New System.Drawing.Point(68, 100)
        Me.cboTSD.Name = "cboTSD"
        Me.cboTSD.Size = New System.Drawing.Size(71, 21)
        Me.cboTSD.TabIndex = 66
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 103)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 13)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "TSD"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVIN_SET
        '
        Me.cboVIN_SET.Location = New System.Drawing.Point(68, 64)
        Me.cboVIN_SET.Name = "cboVIN_SET"
        Me.cboVIN_SET.Size = New System.Drawing.Size(71, 21)
        Me.cboVIN_SET.TabIndex = 64
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 26)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "VIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4374
        '
        Me.btnRead4374.Location = New System.Drawing.Point(95, 149)
        Me.btnRead4374.Name = "btnRead4374"
        Me.btnRead4374.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4374.TabIndex = 38
        Me.btnRead4374.Text = "Read"
        Me.btnRead4374.UseVisualStyleBackColor = True
        '
        'btnWrite4374
        '
        Me.btnWrite4374.Location = New System.Drawing.Point(6, 149)
        Me.btnWrite4374.Name = "btnWrite4374"
        Me.btnWrite4374.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4374.TabIndex = 37
        Me.btnWrite4374.Text = "Write"
        Me.btnWrite4374.UseVisualStyleBackColor = True
        '
        'cboVDDIO_SET
        '
        Me.cboVDDIO_SET.Location = New System.Drawing.Point(68, 29)
        Me.cboVDDIO_SET.Name = "cboVDDIO_SET"
        Me.cboVDDIO_SET.Size = New System.Drawing.Size(71, 21)
        Me.cboVDDIO_SET.TabIndex = 63
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 26)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "VDDIO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cboFREQ_SS)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.btnRead4372)
        Me.GroupBox3.Controls.Add(Me.btnWrite4372)
        Me.GroupBox3.Controls.Add(Me.cboMOD_DPT)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(145, 136)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SS (Reg 0x1114)"
        '
        'cboFREQ_SS
        '
        Me.cboFREQ_SS.Location = New System.Drawing.Point(68, 64)
        Me.cboFREQ_SS.Name = "cboFREQ_SS"
        Me.cboFREQ_SS.Size = New System.Drawing.Size(71, 21)
        Me.cboFREQ_SS.TabIndex = 64
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 67)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 40
        Me.Label37.Text = "Freq SS"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4372
        '
        Me.btnRead4372.Location = New System.Drawing.Point(95, 100)
        Me.btnRead4372.Name = "btnRead4372"
        Me.btnRead4372.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4372.TabIndex = 38
        Me.btnRead4372.Text = "Read"
        Me.btnRead4372.UseVisualStyleBackColor = True
        '
        'btnWrite4372
        '
        Me.btnWrite4372.Location = New System.Drawing.Point(9, 100)
        Me.btnWrite4372.Name = "btnWrite4372"
        Me.btnWrite4372.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4372.TabIndex = 37
        Me.btnWrite4372.Text = "Write"
        Me.btnWrite4372.UseVisualStyleBackColor = True
        '
        'cboMOD_DPT
        '
        Me.cboMOD_DPT.Location = New System.Drawing.Point(68, 29)
        Me.cboMOD_DPT.Name = "cboMOD_DPT"
        Me.cboMOD_DPT.Size = New System.Drawing.Size(71, 21)
        Me.cboMOD_DPT.TabIndex = 63
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 13)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "MOD DPT"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox60)
        Me.TabPage21.Controls.Add(Me.GroupBox59)
        Me.TabPage21.Controls.Add(Me.GroupBox43)
        Me.TabPage21.Controls.Add(Me.GroupBox63)
        Me.TabPage21.Controls.Add(Me.GroupBox61)
        Me.TabPage21.Controls.Add(Me.GroupBox55)
        Me.TabPage21.Controls.Add(Me.GroupBox45)
        Me.TabPage21.Controls.Add(Me.GroupBox39)
        Me.TabPage21.Controls.Add(Me.GroupBox36)
        Me.TabPage21.Controls.Add(Me.GroupBox32)
        Me.TabPage21.Controls.Add(Me.GroupBox31)
        Me.TabPage21.Controls.Add(Me.GroupBox11)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage21.TabIndex = 24
        Me.TabPage21.Text = "Config 2"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.txtSPMIMasterMID)
        Me.GroupBox60.Controls.Add(Me.btnQuerySPMIMasterMID)
        Me.GroupBox60.Location = New System.Drawing.Point(1075, 272)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox60.TabIndex = 85
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "FPGA: SPMI Master MID"
        '
        'txtSPMIMasterMID
        '
        Me.txtSPMIMasterMID.Location = New System.Drawing.Point(20, 28)
        Me.txtSPMIMasterMID.Name = "txtSPMIMasterMID"
        Me.txtSPMIMasterMID.ReadOnly = True
        Me.txtSPMIMasterMID.Size = New System.Drawing.Size(95, 20)
        Me.txtSPMIMasterMID.TabIndex = 79
        Me.txtSPMIMasterMID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnQuerySPMIMasterMID
        '
        Me.btnQuerySPMIMasterMID.Location = New System.Drawing.Point(135, 27)
        Me.btnQuerySPMIMasterMID.Name = "btnQuerySPMIMasterMID"
        Me.btnQuerySPMIMasterMID.Size = New System.Drawing.Size(44, 21)
        Me.btnQuerySPMIMasterMID.TabIndex = 78
        Me.btnQuerySPMIMasterMID.Text = "Query"
        Me.btnQuerySPMIMasterMID.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.btnQueryReadLatency)
        Me.GroupBox59.Controls.Add(Me.btnSyncReadLatency)
        Me.GroupBox59.Controls.Add(Me.cboSPMIReadLatency)
        Me.GroupBox59.Location = New System.Drawing.Point(1075, 200)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(200, 66)
        Me.GroupBox59.TabIndex = 84
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "FPGA: SPMI Read Latency"
        '
        'btnQueryReadLatency
        '
        Me.btnQueryReadLatency.Location = New System.Drawing.Point(135, 39)
        Me.btnQueryReadLatency.Name = "btnQueryReadLatency"
        Me.btnQueryReadLatency.Size = New System.Drawing.Size(44, 21)
        Me.btnQueryReadLatency.TabIndex = 78
        Me.btnQueryReadLatency.Text = "Query"
        Me.btnQueryReadLatency.UseVisualStyleBackColor = True
        '
        'btnSyncReadLatency
        '
        Me.btnSyncReadLatency.Location = New System.Drawing.Point(135, 12)
        Me.btnSyncReadLatency.Name = "btnSyncReadLatency"
        Me.btnSyncReadLatency.Size = New System.Drawing.Size(44, 21)
        Me.btnSyncReadLatency.TabIndex = 66
        Me.btnSyncReadLatency.Text = "Sync"
        Me.btnSyncReadLatency.UseVisualStyleBackColor = True
        '
        'cboSPMIReadLatency
        '
        Me.cboSPMIReadLatency.FormattingEnabled = True
        Me.cboSPMIReadLatency.Location = New System.Drawing.Point(20, 28)
        Me.cboSPMIReadLatency.Name = "cboSPMIReadLatency"
        Me.cboSPMIReadLatency.Size = New System.Drawing.Size(95, 21)
        Me.cboSPMIReadLatency.TabIndex = 77
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.btnQuerySPMIFreq)
        Me.GroupBox43.Controls.Add(Me.cboSPMIfreq)
        Me.GroupBox43.Location = New System.Drawing.Point(1075, 130)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(200, 64)
        Me.GroupBox43.TabIndex = 83
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "FPGA: SPMI Frequency"
        '
        'btnQuerySPMIFreq
        '
        Me.btnQuerySPMIFreq.Location = New System.Drawing.Point(135, 27)
        Me.btnQuerySPMIFreq.Name = "btnQuerySPMIFreq"
        Me.btnQuerySPMIFreq.Size = New System.Drawing.Size(44, 21)
        Me.btnQuerySPMIFreq.TabIndex = 67
        Me.btnQuerySPMIFreq.Text = "Query"
        Me.btnQuerySPMIFreq.UseVisualStyleBackColor = True
        '
        'cboSPMIfreq
        '
        Me.cboSPMIfreq.FormattingEnabled = True
        Me.cboSPMIfreq.Location = New System.Drawing.Point(20, 28)
        Me.cboSPMIfreq.Name = "cboSPMIfreq"
        Me.cboSPMIfreq.Size = New System.Drawing.Size(95, 21)
        Me.cboSPMIfreq.TabIndex = 77
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.btnSetInternalSlaveConfig)
        Me.GroupBox63.Controls.Add(Me.cboInternalSlaveUSID)
        Me.GroupBox63.Controls.Add(Me.btnQueryInternalSlaveConfig)
        Me.GroupBox63.Controls.Add(Me.cboInternalSlaveEn)
        Me.GroupBox63.Location = New System.Drawing.Point(869, 200)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(200, 127)
        Me.GroupBox63.TabIndex = 86
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "FPGA: Internal SPMI Slave Info"
        '
        'btnSetInternalSlaveConfig
        '
        Me.btnSetInternalSlaveConfig.Location = New System.Drawing.Point(139, 42)
        Me.btnSetInternalSlaveConfig.Name = "btnSetInternalSlaveConfig"
        Me.btnSetInternalSlaveConfig.Size = New System.Drawing.Size(44, 21)
        Me.btnSetInternalSlaveConfig.TabIndex = 80
        Me.btnSetInternalSlaveConfig.Text = "Set"
        Me.btnSetInternalSlaveConfig.UseVisualStyleBackColor = True
        '
        'cboInternalSlaveUSID
        '
        Me.cboInternalSlaveUSID.FormattingEnabled = True
        Me.cboInternalSlaveUSID.Location = New System.Drawing.Point(20, 78)
        Me.cboInternalSlaveUSID.Name = "cboInternalSlaveUSID"
        Me.cboInternalSlaveUSID.Size = New System.Drawing.Size(95, 21)
        Me.cboInternalSlaveUSID.TabIndex = 79
        '
        'btnQueryInternalSlaveConfig
        '
        Me.btnQueryInternalSlaveConfig.Location = New System.Drawing.Point(139, 78)
        Me.btnQueryInternalSlaveConfig.Name = "btnQueryInternalSlaveConfig"
        Me.btnQueryInternalSlaveConfig.Size = New System.Drawing.Size(44, 21)
        Me.btnQueryInternalSlaveConfig.TabIndex = 78
        Me.btnQueryInternalSlaveConfig.Text = "Query"
        Me.btnQueryInternalSlaveConfig.UseVisualStyleBackColor = True
        '
        'cboInternalSlaveEn
        '
        Me.cboInternalSlaveEn.FormattingEnabled = True
        Me.cboInternalSlaveEn.Location = New System.Drawing.Point(20, 42)
        Me.cboInternalSlaveEn.Name = "cboInternalSlaveEn"
        Me.cboInternalSlaveEn.Size = New System.Drawing.Size(95, 21)
        Me.cboInternalSlaveEn.TabIndex = 77
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label93)
        Me.GroupBox61.Controls.Add(Me.cboI2C_Addr)
        Me.GroupBox61.Controls.Add(Me.btnRead4386)
        Me.GroupBox61.Controls.Add(Me.btnWrite4386)
        Me.GroupBox61.Location = New System.Drawing.Point(648, 95)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox61.TabIndex = 90
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "I2C Addr (Reg 0x1122)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 19)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(53, 26)
        Me.Label93.TabIndex = 40
        Me.Label93.Text = "I2C Slave" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboI2C_Addr
        '
        Me.cboI2C_Addr.Location = New System.Drawing.Point(78, 19)
        Me.cboI2C_Addr.Name = "cboI2C_Addr"
        Me.cboI2C_Addr.Size = New System.Drawing.Size(71, 21)
        Me.cboI2C_Addr.TabIndex = 62
        '
        'btnRead4386
        '
        Me.btnRead4386.Location = New System.Drawing.Point(105, 55)
        Me.btnRead4386.Name = "btnRead4386"
        Me.btnRead4386.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4386.TabIndex = 38
        Me.btnRead4386.Text = "Read"
        Me.btnRead4386.UseVisualStyleBackColor = True
        '
        'btnWrite4386
        '
        Me.btnWrite4386.Location = New System.Drawing.Point(10, 55)
        Me.btnWrite4386.Name = "btnWrite4386"
        Me.btnWrite4386.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4386.TabIndex = 37
        Me.btnWrite4386.Text = "Write"
        Me.btnWrite4386.UseVisualStyleBackColor = True
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Label44)
        Me.GroupBox55.Controls.Add(Me.cboThrottle_CNT)
        Me.GroupBox55.Controls.Add(Me.btnRead4393)
        Me.GroupBox55.Controls.Add(Me.btnWrite4393)
        Me.GroupBox55.Location = New System.Drawing.Point(648, 3)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox55.TabIndex = 89
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Throttle Cnt (Reg 0x1129)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 13)
        Me.Label44.TabIndex = 40
        Me.Label44.Text = "Count"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboThrottle_CNT
        '
        Me.cboThrottle_CNT.Location = New System.Drawing.Point(78, 19)
        Me.cboThrottle_CNT.Name = "cboThrottle_CNT"
        Me.cboThrottle_CNT.Size = New System.Drawing.Size(71, 21)
        Me.cboThrottle_CNT.TabIndex = 62
        '
        'btnRead4393
        '
        Me.btnRead4393.Location = New System.Drawing.Point(105, 55)
        Me.btnRead4393.Name = "btnRead4393"
        Me.btnRead4393.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4393.TabIndex = 38
        Me.btnRead4393.Text = "Read"
        Me.btnRead4393.UseVisualStyleBackColor = True
        '
        'btnWrite4393
        '
        Me.btnWrite4393.Location = New System.Drawing.Point(9, 55)
        Me.btnWrite4393.Name = "btnWrite4393"
        Me.btnWrite4393.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4393.TabIndex = 37
        Me.btnWrite4393.Text = "Wr '1'"
        Me.btnWrite4393.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.cboDCHG_Res)
        Me.GroupBox45.Controls.Add(Me.Label182)
        Me.GroupBox45.Controls.Add(Me.btnRead8210)
        Me.GroupBox45.Controls.Add(Me.btnWrite8210)
        Me.GroupBox45.Controls.Add(Me.cboDCHG_En)
        Me.GroupBox45.Controls.Add(Me.Label183)
        Me.GroupBox45.Location = New System.Drawing.Point(474, 191)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(158, 136)
        Me.GroupBox45.TabIndex = 88
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Discharge (Reg 0x2012)"
        '
        'cboDCHG_Res
        '
        Me.cboDCHG_Res.Location = New System.Drawing.Point(78, 64)
        Me.cboDCHG_Res.Name = "cboDCHG_Res"
        Me.cboDCHG_Res.Size = New System.Drawing.Size(71, 21)
        Me.cboDCHG_Res.TabIndex = 64
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(6, 64)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(60, 26)
        Me.Label182.TabIndex = 40
        Me.Label182.Text = "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistance"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8210
        '
        Me.btnRead8210.Location = New System.Drawing.Point(105, 100)
        Me.btnRead8210.Name = "btnRead8210"
        Me.btnRead8210.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8210.TabIndex = 38
        Me.btnRead8210.Text = "Read"
        Me.btnRead8210.UseVisualStyleBackColor = True
        '
        'btnWrite8210
        '
        Me.btnWrite8210.Location = New System.Drawing.Point(9, 100)
        Me.btnWrite8210.Name = "btnWrite8210"
        Me.btnWrite8210.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8210.TabIndex = 37
        Me.btnWrite8210.Text = "Write"
        Me.btnWrite8210.UseVisualStyleBackColor = True
        '
        'cboDCHG_En
        '
        Me.cboDCHG_En.Location = New System.Drawing.Point(78, 29)
        Me.cboDCHG_En.Name = "cboDCHG_En"
        Me.cboDCHG_En.Size = New System.Drawing.Size(71, 21)
        Me.cboDCHG_En.TabIndex = 63
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(6, 29)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(55, 26)
        Me.Label183.TabIndex = 10
        Me.Label183.Text = "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label181)
        Me.GroupBox39.Controls.Add(Me.cboForce_BuBo)
        Me.GroupBox39.Controls.Add(Me.btnRead8209)
        Me.GroupBox39.Controls.Add(Me.btnWrite8209)
        Me.GroupBox39.Location = New System.Drawing.Point(474, 95)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox39.TabIndex = 87
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Force BuBo (Reg 0x2011)"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(6, 19)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(62, 26)
        Me.Label181.TabIndex = 40
        Me.Label181.Text = "Force" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buck-Boost"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboForce_BuBo
        '
        Me.cboForce_BuBo.Location = New System.Drawing.Point(78, 19)
        Me.cboForce_BuBo.Name = "cboForce_BuBo"
        Me.cboForce_BuBo.Size = New System.Drawing.Size(71, 21)
        Me.cboForce_BuBo.TabIndex = 62
        '
        'btnRead8209
        '
        Me.btnRead8209.Location = New System.Drawing.Point(105, 55)
        Me.btnRead8209.Name = "btnRead8209"
        Me.btnRead8209.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8209.TabIndex = 38
        Me.btnRead8209.Text = "Read"
        Me.btnRead8209.UseVisualStyleBackColor = True
        '
        'btnWrite8209
        '
        Me.btnWrite8209.Location = New System.Drawing.Point(9, 55)
        Me.btnWrite8209.Name = "btnWrite8209"
        Me.btnWrite8209.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8209.TabIndex = 37
        Me.btnWrite8209.Text = "Write"
        Me.btnWrite8209.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label179)
        Me.GroupBox36.Controls.Add(Me.cboVo_OVP)
        Me.GroupBox36.Controls.Add(Me.btnRead8207)
        Me.GroupBox36.Controls.Add(Me.btnWrite8207)
        Me.GroupBox36.Location = New System.Drawing.Point(474, 3)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox36.TabIndex = 86
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Vo OVP (Reg 0x200F)"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(6, 19)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(72, 26)
        Me.Label179.TabIndex = 40
        Me.Label179.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OVP (rise/fall)"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboVo_OVP
        '
        Me.cboVo_OVP.Location = New System.Drawing.Point(78, 19)
        Me.cboVo_OVP.Name = "cboVo_OVP"
        Me.cboVo_OVP.Size = New System.Drawing.Size(71, 21)
        Me.cboVo_OVP.TabIndex = 62
        '
        'btnRead8207
        '
        Me.btnRead8207.Location = New System.Drawing.Point(105, 55)
        Me.btnRead8207.Name = "btnRead8207"
        Me.btnRead8207.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8207.TabIndex = 38
        Me.btnRead8207.Text = "Read"
        Me.btnRead8207.UseVisualStyleBackColor = True
        '
        'btnWrite8207
        '
        Me.btnWrite8207.Location = New System.Drawing.Point(9, 55)
        Me.btnWrite8207.Name = "btnWrite8207"
        Me.btnWrite8207.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8207.TabIndex = 37
        Me.btnWrite8207.Text = "Write"
        Me.btnWrite8207.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.cboFsw_AudioFilter)
        Me.GroupBox32.Controls.Add(Me.Label177)
        Me.GroupBox32.Controls.Add(Me.btnRead8206)
        Me.GroupBox32.Controls.Add(Me.btnWrite8206)
        Me.GroupBox32.Controls.Add(Me.cboFsw)
        Me.GroupBox32.Controls.Add(Me.Label178)
        Me.GroupBox32.Location = New System.Drawing.Point(302, 191)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(158, 136)
        Me.GroupBox32.TabIndex = 85
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "SW Freq (Reg 0x200E)"
        '
        'cboFsw_AudioFilter
        '
        Me.cboFsw_AudioFilter.Location = New System.Drawing.Point(68, 64)
        Me.cboFsw_AudioFilter.Name = "cboFsw_AudioFilter"
        Me.cboFsw_AudioFilter.Size = New System.Drawing.Size(78, 21)
        Me.cboFsw_AudioFilter.TabIndex = 64
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(6, 64)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(62, 26)
        Me.Label177.TabIndex = 40
        Me.Label177.Text = "Audio Band" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Filter"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8206
        '
        Me.btnRead8206.Location = New System.Drawing.Point(102, 100)
        Me.btnRead8206.Name = "btnRead8206"
        Me.btnRead8206.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8206.TabIndex = 38
        Me.btnRead8206.Text = "Read"
        Me.btnRead8206.UseVisualStyleBackColor = True
        '
        'btnWrite8206
        '
        Me.btnWrite8206.Location = New System.Drawing.Point(10, 100)
        Me.btnWrite8206.Name = "btnWrite8206"
        Me.btnWrite8206.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8206.TabIndex = 37
        Me.btnWrite8206.Text = "Write"
        Me.btnWrite8206.UseVisualStyleBackColor = True
        '
        'cboFsw
        '
        Me.cboFsw.Location = New System.Drawing.Point(68, 29)
        Me.cboFsw.Name = "cboFsw"
        Me.cboFsw.Size = New System.Drawing.Size(78, 21)
        Me.cboFsw.TabIndex = 63
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(6, 29)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(57, 26)
        Me.Label178.TabIndex = 10
        Me.Label178.Text = "Switching" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Frequency"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.cboUV_Detect_Threshold)
        Me.GroupBox31.Controls.Add(Me.Label168)
        Me.GroupBox31.Controls.Add(Me.btnRead8205)
        Me.GroupBox31.Controls.Add(Me.btnWrite8205)
        Me.GroupBox31.Controls.Add(Me.cboUV_Event_Detect)
        Me.GroupBox31.Controls.Add(Me.Label169)
        Me.GroupBox31.Location = New System.Drawing.Point(301, 3)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(158, 178)
        Me.GroupBox31.TabIndex = 84
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "UV Detect (Reg 0x200D)"
        '
        'cboUV_Detect_Threshold
        '
        Me.cboUV_Detect_Threshold.Location = New System.Drawing.Point(69, 101)
        Me.cboUV_Detect_Threshold.Name = "cboUV_Detect_Threshold"
        Me.cboUV_Detect_Threshold.Size = New System.Drawing.Size(78, 21)
        Me.cboUV_Detect_Threshold.TabIndex = 64
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(7, 101)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(57, 26)
        Me.Label168.TabIndex = 40
        Me.Label168.Text = "UV Detect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threshold"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8205
        '
        Me.btnRead8205.Location = New System.Drawing.Point(102, 147)
        Me.btnRead8205.Name = "btnRead8205"
        Me.btnRead8205.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8205.TabIndex = 38
        Me.btnRead8205.Text = "Read"
        Me.btnRead8205.UseVisualStyleBackColor = True
        '
        'btnWrite8205
        '
        Me.btnWrite8205.Location = New System.Drawing.Point(11, 147)
        Me.btnWrite8205.Name = "btnWrite8205"
        Me.btnWrite8205.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8205.TabIndex = 37
        Me.btnWrite8205.Text = "Write"
        Me.btnWrite8205.UseVisualStyleBackColor = True
        '
        'cboUV_Event_Detect
        '
        Me.cboUV_Event_Detect.Location = New System.Drawing.Point(69, 37)
        Me.cboUV_Event_Detect.Name = "cboUV_Event_Detect"
        Me.cboUV_Event_Detect.Size = New System.Drawing.Size(78, 21)
        Me.cboUV_Event_Detect.TabIndex = 63
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(7, 27)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(56, 52)
        Me.Label169.TabIndex = 10
        Me.Label169.Text = "STATUS:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UV Event" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(read-only)"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label133)
        Me.GroupBox11.Controls.Add(Me.cboGM_VOUTBST)
        Me.GroupBox11.Controls.Add(Me.Label156)
        Me.GroupBox11.Controls.Add(Me.btnRead8217)
        Me.GroupBox11.Controls.Add(Me.cboGM_VINBST)
        Me.GroupBox11.Controls.Add(Me.btnWrite8217)
        Me.GroupBox11.Controls.Add(Me.Label157)
        Me.GroupBox11.Controls.Add(Me.cboGM_VOUTBB)
        Me.GroupBox11.Controls.Add(Me.btnWrite8197)
        Me.GroupBox11.Controls.Add(Me.btnRead8197)
        Me.GroupBox11.Controls.Add(Me.Label103)
        Me.GroupBox11.Controls.Add(Me.cboGM_VINBB)
        Me.GroupBox11.Controls.Add(Me.Label104)
        Me.GroupBox11.Controls.Add(Me.btnRead8218)
        Me.GroupBox11.Controls.Add(Me.cboGM_VOUTBK)
        Me.GroupBox11.Controls.Add(Me.btnWrite8218)
        Me.GroupBox11.Controls.Add(Me.Label105)
        Me.GroupBox11.Controls.Add(Me.cboGM_VINBK)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(275, 324)
        Me.GroupBox11.TabIndex = 83
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Transconductance (Reg 0x2005, 2019/A)"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(4, 287)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(76, 26)
        Me.Label133.TabIndex = 69
        Me.Label133.Text = "gm BOOST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUT (h2019)"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboGM_VOUTBST
        '
        Me.cboGM_VOUTBST.Location = New System.Drawing.Point(80, 287)
        Me.cboGM_VOUTBST.Name = "cboGM_VOUTBST"
        Me.cboGM_VOUTBST.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VOUTBST.TabIndex = 72
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(5, 237)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(65, 26)
        Me.Label156.TabIndex = 70
        Me.Label156.Text = "gm BOOST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VIN (h201A)"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8217
        '
        Me.btnRead8217.Location = New System.Drawing.Point(161, 288)
        Me.btnRead8217.Name = "btnRead8217"
        Me.btnRead8217.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8217.TabIndex = 66
        Me.btnRead8217.Text = "Read"
        Me.btnRead8217.UseVisualStyleBackColor = True
        '
        'cboGM_VINBST
        '
        Me.cboGM_VINBST.Location = New System.Drawing.Point(81, 237)
        Me.cboGM_VINBST.Name = "cboGM_VINBST"
        Me.cboGM_VINBST.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VINBST.TabIndex = 73
        '
        'btnWrite8217
        '
        Me.btnWrite8217.Location = New System.Drawing.Point(220, 288)
        Me.btnWrite8217.Name = "btnWrite8217"
        Me.btnWrite8217.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8217.TabIndex = 63
        Me.btnWrite8217.Text = "Write"
        Me.btnWrite8217.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(4, 187)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(76, 26)
        Me.Label157.TabIndex = 71
        Me.Label157.Text = "gm BUBO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUT (h2005)"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboGM_VOUTBB
        '
        Me.cboGM_VOUTBB.Location = New System.Drawing.Point(81, 187)
        Me.cboGM_VOUTBB.Name = "cboGM_VOUTBB"
        Me.cboGM_VOUTBB.Size = New System.Drawing.Size(71, 21)
        Me.cboGM_VOUTBB.TabIndex = 74
        '
        'btnWrite8197
        '
        Me.btnWrite8197.Location = New System.Drawing.Point(220, 187)
        Me.btnWrite8197.Name = "btnWrite8197"
        Me.btnWrite8197.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8197.TabIndex = 65
        Me.btnWrite8197.Text = "Write"
        Me.btnWrite8197.UseVisualStyleBackColor = True
        '
        'btnRead8197
        '
        Me.btnRead8197.Location = New System.Drawing.Point(161, 187)
        Me.btnRead8197.Name = "btnRead8197"
        Me.btnRead8197.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8197.TabIndex = 68
        Me.btnRead8197.Text = "Read"
        Me.btnRead8197.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(5, 137)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(65, 26)
    End Sub

End Class
