Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        GroupBox93.Size = New System.Drawing.Size(555, 50)
        GroupBox93.TabIndex = 77
        GroupBox93.TabStop = False
        GroupBox93.Text = "MPIO4 Config (Reg0x8E)"
        
        Label249.AutoSize = True
        Label249.Location = New System.Drawing.Point(280, 26)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(48, 13)
        Label249.TabIndex = 69
        Label249.Text = "Function"
        Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboFunction_MPIO4.Location = New System.Drawing.Point(334, 23)
        cboFunction_MPIO4.Name = "cboFunction_MPIO4"
        cboFunction_MPIO4.Size = New System.Drawing.Size(91, 21)
        cboFunction_MPIO4.TabIndex = 70
        
        Label250.AutoSize = True
        Label250.Location = New System.Drawing.Point(143, 25)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(31, 13)
        Label250.TabIndex = 67
        Label250.Text = "Type"
        Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboType_MPIO4.Location = New System.Drawing.Point(177, 24)
        cboType_MPIO4.Name = "cboType_MPIO4"
        cboType_MPIO4.Size = New System.Drawing.Size(91, 21)
        cboType_MPIO4.TabIndex = 68
        
        Label251.AutoSize = True
        Label251.Location = New System.Drawing.Point(6, 26)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(34, 13)
        Label251.TabIndex = 65
        Label251.Text = "Invert"
        Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboInvert_MPIO4.Location = New System.Drawing.Point(48, 22)
        cboInvert_MPIO4.Name = "cboInvert_MPIO4"
        cboInvert_MPIO4.Size = New System.Drawing.Size(81, 21)
        cboInvert_MPIO4.TabIndex = 66
        
        btnWrite142.Location = New System.Drawing.Point(502, 23)
        btnWrite142.Name = "btnWrite142"
        btnWrite142.Size = New System.Drawing.Size(48, 21)
        btnWrite142.TabIndex = 63
        btnWrite142.Text = "Write"
        btnWrite142.UseVisualStyleBackColor = True
        
        btnRead142.Location = New System.Drawing.Point(442, 23)
        btnRead142.Name = "btnRead142"
        btnRead142.Size = New System.Drawing.Size(44, 21)
        btnRead142.TabIndex = 64
        btnRead142.Text = "Read"
        btnRead142.UseVisualStyleBackColor = True
        
        GroupBox88.Controls.Add(Me.Label242)
        GroupBox88.Controls.Add(Me.cboPwrOff_MPIO3)
        GroupBox88.Controls.Add(Me.btnWrite121)
        GroupBox88.Controls.Add(Me.btnRead121)
        GroupBox88.Location = New System.Drawing.Point(840, 165)
        GroupBox88.Name = "GroupBox88"
        GroupBox88.Size = New System.Drawing.Size(275, 50)
        GroupBox88.TabIndex = 76
        GroupBox88.TabStop = False
        GroupBox88.Text = "MPIO3 Power Off (Reg0x79)"
        
        Label242.AutoSize = True
        Label242.Location = New System.Drawing.Point(6, 20)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(42, 26)
        Label242.TabIndex = 65
        Label242.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOff_MPIO3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOff_MPIO3.Location = New System.Drawing.Point(48, 23)
        cboPwrOff_MPIO3.Name = "cboPwrOff_MPIO3"
        cboPwrOff_MPIO3.Size = New System.Drawing.Size(91, 21)
        cboPwrOff_MPIO3.TabIndex = 66
        
        btnWrite121.Location = New System.Drawing.Point(213, 23)
        btnWrite121.Name = "btnWrite121"
        btnWrite121.Size = New System.Drawing.Size(48, 21)
        btnWrite121.TabIndex = 63
        btnWrite121.Text = "Write"
        btnWrite121.UseVisualStyleBackColor = True
        
        btnRead121.Location = New System.Drawing.Point(153, 23)
        btnRead121.Name = "btnRead121"
        btnRead121.Size = New System.Drawing.Size(44, 21)
        btnRead121.TabIndex = 64
        btnRead121.Text = "Read"
        btnRead121.UseVisualStyleBackColor = True
        
        GroupBox89.Controls.Add(Me.Label243)
        GroupBox89.Controls.Add(Me.cboPwrOn_MPIO3)
        GroupBox89.Controls.Add(Me.btnWrite120)
        GroupBox89.Controls.Add(Me.btnRead120)
        GroupBox89.Location = New System.Drawing.Point(568, 165)
        GroupBox89.Name = "GroupBox89"
        GroupBox89.Size = New System.Drawing.Size(265, 50)
        GroupBox89.TabIndex = 75
        GroupBox89.TabStop = False
        GroupBox89.Text = "MPIO3 Power On (Reg0x78)"
        
        Label243.AutoSize = True
        Label243.Location = New System.Drawing.Point(6, 18)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(42, 26)
        Label243.TabIndex = 65
        Label243.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOn_MPIO3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOn_MPIO3.Location = New System.Drawing.Point(48, 23)
        cboPwrOn_MPIO3.Name = "cboPwrOn_MPIO3"
        cboPwrOn_MPIO3.Size = New System.Drawing.Size(91, 21)
        cboPwrOn_MPIO3.TabIndex = 66
        
        btnWrite120.Location = New System.Drawing.Point(213, 23)
        btnWrite120.Name = "btnWrite120"
        btnWrite120.Size = New System.Drawing.Size(48, 21)
        btnWrite120.TabIndex = 63
        btnWrite120.Text = "Write"
        btnWrite120.UseVisualStyleBackColor = True
        
        btnRead120.Location = New System.Drawing.Point(153, 23)
        btnRead120.Name = "btnRead120"
        btnRead120.Size = New System.Drawing.Size(44, 21)
        btnRead120.TabIndex = 64
        btnRead120.Text = "Read"
        btnRead120.UseVisualStyleBackColor = True
        
        GroupBox90.Controls.Add(Me.Label244)
        GroupBox90.Controls.Add(Me.cboFunction_MPIO3)
        GroupBox90.Controls.Add(Me.Label245)
        GroupBox90.Controls.Add(Me.cboType_MPIO3)
        GroupBox90.Controls.Add(Me.Label246)
        GroupBox90.Controls.Add(Me.cboInvert_MPIO3)
        GroupBox90.Controls.Add(Me.btnWrite141)
        GroupBox90.Controls.Add(Me.btnRead141)
        GroupBox90.Location = New System.Drawing.Point(7, 165)
        GroupBox90.Name = "GroupBox90"
        GroupBox90.Size = New System.Drawing.Size(555, 50)
        GroupBox90.TabIndex = 74
        GroupBox90.TabStop = False
        GroupBox90.Text = "MPIO3 Config (Reg0x8D)"
        
        Label244.AutoSize = True
        Label244.Location = New System.Drawing.Point(280, 26)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(48, 13)
        Label244.TabIndex = 69
        Label244.Text = "Function"
        Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboFunction_MPIO3.Location = New System.Drawing.Point(334, 23)
        cboFunction_MPIO3.Name = "cboFunction_MPIO3"
        cboFunction_MPIO3.Size = New System.Drawing.Size(91, 21)
        cboFunction_MPIO3.TabIndex = 70
        
        Label245.AutoSize = True
        Label245.Location = New System.Drawing.Point(143, 25)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(31, 13)
        Label245.TabIndex = 67
        Label245.Text = "Type"
        Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboType_MPIO3.Location = New System.Drawing.Point(177, 24)
        cboType_MPIO3.Name = "cboType_MPIO3"
        cboType_MPIO3.Size = New System.Drawing.Size(91, 21)
        cboType_MPIO3.TabIndex = 68
        
        Label246.AutoSize = True
        Label246.Location = New System.Drawing.Point(6, 26)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(34, 13)
        Label246.TabIndex = 65
        Label246.Text = "Invert"
        Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboInvert_MPIO3.Location = New System.Drawing.Point(48, 22)
        cboInvert_MPIO3.Name = "cboInvert_MPIO3"
        cboInvert_MPIO3.Size = New System.Drawing.Size(81, 21)
        cboInvert_MPIO3.TabIndex = 66
        
        btnWrite141.Location = New System.Drawing.Point(502, 23)
        btnWrite141.Name = "btnWrite141"
        btnWrite141.Size = New System.Drawing.Size(48, 21)
        btnWrite141.TabIndex = 63
        btnWrite141.Text = "Write"
        btnWrite141.UseVisualStyleBackColor = True
        
        btnRead141.Location = New System.Drawing.Point(442, 23)
        btnRead141.Name = "btnRead141"
        btnRead141.Size = New System.Drawing.Size(44, 21)
        btnRead141.TabIndex = 64
        btnRead141.Text = "Read"
        btnRead141.UseVisualStyleBackColor = True
        
        GroupBox85.Controls.Add(Me.Label237)
        GroupBox85.Controls.Add(Me.cboPwrOff_MPIO2)
        GroupBox85.Controls.Add(Me.btnWrite119)
        GroupBox85.Controls.Add(Me.btnRead119)
        GroupBox85.Location = New System.Drawing.Point(840, 111)
        GroupBox85.Name = "GroupBox85"
        GroupBox85.Size = New System.Drawing.Size(275, 50)
        GroupBox85.TabIndex = 73
        GroupBox85.TabStop = False
        GroupBox85.Text = "MPIO2 Power Off (Reg0x77)"
        
        Label237.AutoSize = True
        Label237.Location = New System.Drawing.Point(6, 20)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(42, 26)
        Label237.TabIndex = 65
        Label237.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOff_MPIO2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOff_MPIO2.Location = New System.Drawing.Point(48, 23)
        cboPwrOff_MPIO2.Name = "cboPwrOff_MPIO2"
        cboPwrOff_MPIO2.Size = New System.Drawing.Size(91, 21)
        cboPwrOff_MPIO2.TabIndex = 66
        
        btnWrite119.Location = New System.Drawing.Point(213, 23)
        btnWrite119.Name = "btnWrite119"
        btnWrite119.Size = New System.Drawing.Size(48, 21)
        btnWrite119.TabIndex = 63
        btnWrite119.Text = "Write"
        btnWrite119.UseVisualStyleBackColor = True
        
        btnRead119.Location = New System.Drawing.Point(153, 23)
        btnRead119.Name = "btnRead119"
        btnRead119.Size = New System.Drawing.Size(44, 21)
        btnRead119.TabIndex = 64
        btnRead119.Text = "Read"
        btnRead119.UseVisualStyleBackColor = True
        
        GroupBox82.Controls.Add(Me.Label73)
        GroupBox82.Controls.Add(Me.cboPwrOff_MPIO1)
        GroupBox82.Controls.Add(Me.btnWrite117)
        GroupBox82.Controls.Add(Me.btnRead117)
        GroupBox82.Location = New System.Drawing.Point(840, 57)
        GroupBox82.Name = "GroupBox82"
        GroupBox82.Size = New System.Drawing.Size(275, 50)
        GroupBox82.TabIndex = 70
        GroupBox82.TabStop = False
        GroupBox82.Text = "MPIO1 Power Off (Reg0x75)"
        
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(6, 20)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(42, 26)
        Label73.TabIndex = 65
        Label73.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOff_MPIO1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOff_MPIO1.Location = New System.Drawing.Point(48, 23)
        cboPwrOff_MPIO1.Name = "cboPwrOff_MPIO1"
        cboPwrOff_MPIO1.Size = New System.Drawing.Size(91, 21)
        cboPwrOff_MPIO1.TabIndex = 66
        
        btnWrite117.Location = New System.Drawing.Point(213, 23)
        btnWrite117.Name = "btnWrite117"
        btnWrite117.Size = New System.Drawing.Size(48, 21)
        btnWrite117.TabIndex = 63
        btnWrite117.Text = "Write"
        btnWrite117.UseVisualStyleBackColor = True
        
        btnRead117.Location = New System.Drawing.Point(153, 23)
        btnRead117.Name = "btnRead117"
        btnRead117.Size = New System.Drawing.Size(44, 21)
        btnRead117.TabIndex = 64
        btnRead117.Text = "Read"
        btnRead117.UseVisualStyleBackColor = True
        
        GroupBox86.Controls.Add(Me.Label238)
        GroupBox86.Controls.Add(Me.cboPwrOn_MPIO2)
        GroupBox86.Controls.Add(Me.btnWrite118)
        GroupBox86.Controls.Add(Me.btnRead118)
        GroupBox86.Location = New System.Drawing.Point(568, 111)
        GroupBox86.Name = "GroupBox86"
        GroupBox86.Size = New System.Drawing.Size(265, 50)
        GroupBox86.TabIndex = 72
        GroupBox86.TabStop = False
        GroupBox86.Text = "MPIO2 Power On (Reg0x76)"
        
        Label238.AutoSize = True
        Label238.Location = New System.Drawing.Point(6, 18)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(42, 26)
        Label238.TabIndex = 65
        Label238.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOn_MPIO2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOn_MPIO2.Location = New System.Drawing.Point(48, 23)
        cboPwrOn_MPIO2.Name = "cboPwrOn_MPIO2"
        cboPwrOn_MPIO2.Size = New System.Drawing.Size(91, 21)
        cboPwrOn_MPIO2.TabIndex = 66
        
        btnWrite118.Location = New System.Drawing.Point(213, 23)
        btnWrite118.Name = "btnWrite118"
        btnWrite118.Size = New System.Drawing.Size(48, 21)
        btnWrite118.TabIndex = 63
        btnWrite118.Text = "Write"
        btnWrite118.UseVisualStyleBackColor = True
        
        btnRead118.Location = New System.Drawing.Point(153, 23)
        btnRead118.Name = "btnRead118"
        btnRead118.Size = New System.Drawing.Size(44, 21)
        btnRead118.TabIndex = 64
        btnRead118.Text = "Read"
        btnRead118.UseVisualStyleBackColor = True
        
        GroupBox87.Controls.Add(Me.Label239)
        GroupBox87.Controls.Add(Me.cboFunction_MPIO2)
        GroupBox87.Controls.Add(Me.Label240)
        GroupBox87.Controls.Add(Me.cboType_MPIO2)
        GroupBox87.Controls.Add(Me.Label241)
        GroupBox87.Controls.Add(Me.cboInvert_MPIO2)
        GroupBox87.Controls.Add(Me.btnWrite140)
        GroupBox87.Controls.Add(Me.btnRead140)
        GroupBox87.Location = New System.Drawing.Point(7, 111)
        GroupBox87.Name = "GroupBox87"
        GroupBox87.Size = New System.Drawing.Size(555, 50)
        GroupBox87.TabIndex = 71
        GroupBox87.TabStop = False
        GroupBox87.Text = "MPIO2 Config (Reg0x8C)"
        
        Label239.AutoSize = True
        Label239.Location = New System.Drawing.Point(280, 26)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(48, 13)
        Label239.TabIndex = 69
        Label239.Text = "Function"
        Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboFunction_MPIO2.Location = New System.Drawing.Point(334, 23)
        cboFunction_MPIO2.Name = "cboFunction_MPIO2"
        cboFunction_MPIO2.Size = New System.Drawing.Size(91, 21)
        cboFunction_MPIO2.TabIndex = 70
        
        Label240.AutoSize = True
        Label240.Location = New System.Drawing.Point(143, 25)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(31, 13)
        Label240.TabIndex = 67
        Label240.Text = "Type"
        Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboType_MPIO2.Location = New System.Drawing.Point(177, 24)
        cboType_MPIO2.Name = "cboType_MPIO2"
        cboType_MPIO2.Size = New System.Drawing.Size(91, 21)
        cboType_MPIO2.TabIndex = 68
        
        Label241.AutoSize = True
        Label241.Location = New System.Drawing.Point(6, 26)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(34, 13)
        Label241.TabIndex = 65
        Label241.Text = "Invert"
        Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboInvert_MPIO2.Location = New System.Drawing.Point(48, 22)
        cboInvert_MPIO2.Name = "cboInvert_MPIO2"
        cboInvert_MPIO2.Size = New System.Drawing.Size(81, 21)
        cboInvert_MPIO2.TabIndex = 66
        
        btnWrite140.Location = New System.Drawing.Point(502, 23)
        btnWrite140.Name = "btnWrite140"
        btnWrite140.Size = New System.Drawing.Size(48, 21)
        btnWrite140.TabIndex = 63
        btnWrite140.Text = "Write"
        btnWrite140.UseVisualStyleBackColor = True
        
        btnRead140.Location = New System.Drawing.Point(442, 23)
        btnRead140.Name = "btnRead140"
        btnRead140.Size = New System.Drawing.Size(44, 21)
        btnRead140.TabIndex = 64
        btnRead140.Text = "Read"
        btnRead140.UseVisualStyleBackColor = True
        
        GroupBox83.Controls.Add(Me.Label233)
        GroupBox83.Controls.Add(Me.cboPwrOn_MPIO1)
        GroupBox83.Controls.Add(Me.btnWrite116)
        GroupBox83.Controls.Add(Me.btnRead116)
        GroupBox83.Location = New System.Drawing.Point(568, 57)
        GroupBox83.Name = "GroupBox83"
        GroupBox83.Size = New System.Drawing.Size(265, 50)
        GroupBox83.TabIndex = 69
        GroupBox83.TabStop = False
        GroupBox83.Text = "MPIO1 Power On (Reg0x74)"
        
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(6, 18)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(42, 26)
        Label233.TabIndex = 65
        Label233.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOn_MPIO1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOn_MPIO1.Location = New System.Drawing.Point(48, 23)
        cboPwrOn_MPIO1.Name = "cboPwrOn_MPIO1"
        cboPwrOn_MPIO1.Size = New System.Drawing.Size(91, 21)
        cboPwrOn_MPIO1.TabIndex = 66
        
        btnWrite116.Location = New System.Drawing.Point(213, 23)
        btnWrite116.Name = "btnWrite116"
        btnWrite116.Size = New System.Drawing.Size(48, 21)
        btnWrite116.TabIndex = 63
        btnWrite116.Text = "Write"
        btnWrite116.UseVisualStyleBackColor = True
        
        btnRead116.Location = New System.Drawing.Point(153, 23)
        btnRead116.Name = "btnRead116"
        btnRead116.Size = New System.Drawing.Size(44, 21)
        btnRead116.TabIndex = 64
        btnRead116.Text = "Read"
        btnRead116.UseVisualStyleBackColor = True
        
        GroupBox84.Controls.Add(Me.Label234)
        GroupBox84.Controls.Add(Me.cboFunction_MPIO1)
        GroupBox84.Controls.Add(Me.Label235)
        GroupBox84.Controls.Add(Me.cboType_MPIO1)
        GroupBox84.Controls.Add(Me.Label236)
        GroupBox84.Controls.Add(Me.cboInvert_MPIO1)
        GroupBox84.Controls.Add(Me.btnWrite139)
        GroupBox84.Controls.Add(Me.btnRead139)
        GroupBox84.Location = New System.Drawing.Point(7, 57)
        GroupBox84.Name = "GroupBox84"
        GroupBox84.Size = New System.Drawing.Size(555, 50)
        GroupBox84.TabIndex = 68
        GroupBox84.TabStop = False
        GroupBox84.Text = "MPIO1 Config (Reg0x8B)"
        
        Label234.AutoSize = True
        Label234.Location = New System.Drawing.Point(280, 26)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(48, 13)
        Label234.TabIndex = 69
        Label234.Text = "Function"
        Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboFunction_MPIO1.Location = New System.Drawing.Point(334, 23)
        cboFunction_MPIO1.Name = "cboFunction_MPIO1"
        cboFunction_MPIO1.Size = New System.Drawing.Size(91, 21)
        cboFunction_MPIO1.TabIndex = 70
        
        Label235.AutoSize = True
        Label235.Location = New System.Drawing.Point(143, 25)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(31, 13)
        Label235.TabIndex = 67
        Label235.Text = "Type"
        Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboType_MPIO1.Location = New System.Drawing.Point(177, 24)
        cboType_MPIO1.Name = "cboType_MPIO1"
        cboType_MPIO1.Size = New System.Drawing.Size(91, 21)
        cboType_MPIO1.TabIndex = 68
        
        Label236.AutoSize = True
        Label236.Location = New System.Drawing.Point(6, 26)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(34, 13)
        Label236.TabIndex = 65
        Label236.Text = "Invert"
        Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboInvert_MPIO1.Location = New System.Drawing.Point(48, 22)
        cboInvert_MPIO1.Name = "cboInvert_MPIO1"
        cboInvert_MPIO1.Size = New System.Drawing.Size(81, 21)
        cboInvert_MPIO1.TabIndex = 66
        
        btnWrite139.Location = New System.Drawing.Point(502, 23)
        btnWrite139.Name = "btnWrite139"
        btnWrite139.Size = New System.Drawing.Size(48, 21)
        btnWrite139.TabIndex = 63
        btnWrite139.Text = "Write"
        btnWrite139.UseVisualStyleBackColor = True
        
        btnRead139.Location = New System.Drawing.Point(442, 23)
        btnRead139.Name = "btnRead139"
        btnRead139.Size = New System.Drawing.Size(44, 21)
        btnRead139.TabIndex = 64
        btnRead139.Text = "Read"
        btnRead139.UseVisualStyleBackColor = True
        
        GroupBox81.Controls.Add(Me.Label27)
        GroupBox81.Controls.Add(Me.cboPwrOff_MPIO0)
        GroupBox81.Controls.Add(Me.btnWrite115)
        GroupBox81.Controls.Add(Me.btnRead115)
        GroupBox81.Location = New System.Drawing.Point(840, 3)
        GroupBox81.Name = "GroupBox81"
        GroupBox81.Size = New System.Drawing.Size(275, 50)
        GroupBox81.TabIndex = 67
        GroupBox81.TabStop = False
        GroupBox81.Text = "MPIO0 Power Off (Reg0x73)"
        
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(6, 20)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(42, 26)
        Label27.TabIndex = 65
        Label27.Text = "Pwr Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOff_MPIO0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOff_MPIO0.Location = New System.Drawing.Point(48, 23)
        cboPwrOff_MPIO0.Name = "cboPwrOff_MPIO0"
        cboPwrOff_MPIO0.Size = New System.Drawing.Size(91, 21)
        cboPwrOff_MPIO0.TabIndex = 66
        
        btnWrite115.Location = New System.Drawing.Point(213, 23)
        btnWrite115.Name = "btnWrite115"
        btnWrite115.Size = New System.Drawing.Size(48, 21)
        btnWrite115.TabIndex = 63
        btnWrite115.Text = "Write"
        btnWrite115.UseVisualStyleBackColor = True
        
        btnRead115.Location = New System.Drawing.Point(153, 23)
        btnRead115.Name = "btnRead115"
        btnRead115.Size = New System.Drawing.Size(44, 21)
        btnRead115.TabIndex = 64
        btnRead115.Text = "Read"
        btnRead115.UseVisualStyleBackColor = True
        
        GroupBox23.Controls.Add(Me.Label232)
        GroupBox23.Controls.Add(Me.cboPwrOn_MPIO0)
        GroupBox23.Controls.Add(Me.btnWrite114)
        GroupBox23.Controls.Add(Me.btnRead114)
        GroupBox23.Location = New System.Drawing.Point(568, 3)
        GroupBox23.Name = "GroupBox23"
        GroupBox23.Size = New System.Drawing.Size(265, 50)
        GroupBox23.TabIndex = 1
        GroupBox23.TabStop = False
        GroupBox23.Text = "MPIO0 Power On (Reg0x72)"
        
        Label232.AutoSize = True
        Label232.Location = New System.Drawing.Point(6, 18)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(42, 26)
        Label232.TabIndex = 65
        Label232.Text = "Pwr On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delay"
        Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboPwrOn_MPIO0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboPwrOn_MPIO0.Location = New System.Drawing.Point(48, 23)
        cboPwrOn_MPIO0.Name = "cboPwrOn_MPIO0"
        cboPwrOn_MPIO0.Size = New System.Drawing.Size(91, 21)
        cboPwrOn_MPIO0.TabIndex = 66
        
        btnWrite114.Location = New System.Drawing.Point(213, 23)
        btnWrite114.Name = "btnWrite114"
        btnWrite114.Size = New System.Drawing.Size(48, 21)
        btnWrite114.TabIndex = 63
        btnWrite114.Text = "Write"
        btnWrite114.UseVisualStyleBackColor = True
        
        btnRead114.Location = New System.Drawing.Point(153, 23)
        btnRead114.Name = "btnRead114"
        btnRead114.Size = New System.Drawing.Size(44, 21)
        btnRead114.TabIndex = 64
        btnRead114.Text = "Read"
        btnRead114.UseVisualStyleBackColor = True
        
        gboxMPIO0.Controls.Add(Me.Label231)
        gboxMPIO0.Controls.Add(Me.cboFunction_MPIO0)
        gboxMPIO0.Controls.Add(Me.Label230)
        gboxMPIO0.Controls.Add(Me.cboType_MPIO0)
        gboxMPIO0.Controls.Add(Me.Label229)
        gboxMPIO0.Controls.Add(Me.cboInvert_MPIO0)
        gboxMPIO0.Controls.Add(Me.btnWrite138)
        gboxMPIO0.Controls.Add(Me.btnRead138)
        gboxMPIO0.Location = New System.Drawing.Point(7, 3)
        gboxMPIO0.Name = "gboxMPIO0"
        gboxMPIO0.Size = New System.Drawing.Size(555, 50)
        gboxMPIO0.TabIndex = 0
        gboxMPIO0.TabStop = False
        gboxMPIO0.Text = "MPIO0 Config (Reg0x8A)"
        
        Label231.AutoSize = True
        Label231.Location = New System.Drawing.Point(280, 26)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(48, 13)
        Label231.TabIndex = 69
        Label231.Text = "Function"
        Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboFunction_MPIO0.Location = New System.Drawing.Point(334, 23)
        cboFunction_MPIO0.Name = "cboFunction_MPIO0"
        cboFunction_MPIO0.Size = New System.Drawing.Size(91, 21)
        cboFunction_MPIO0.TabIndex = 70
        
        Label230.AutoSize = True
        Label230.Location = New System.Drawing.Point(143, 25)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(31, 13)
        Label230.TabIndex = 67
        Label230.Text = "Type"
        Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboType_MPIO0.Location = New System.Drawing.Point(177, 24)
        cboType_MPIO0.Name = "cboType_MPIO0"
        cboType_MPIO0.Size = New System.Drawing.Size(91, 21)
        cboType_MPIO0.TabIndex = 68
        
        Label229.AutoSize = True
        Label229.Location = New System.Drawing.Point(6, 26)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(34, 13)
        Label229.TabIndex = 65
        Label229.Text = "Invert"
        Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        cboInvert_MPIO0.Location = New System.Drawing.Point(48, 22)
        cboInvert_MPIO0.Name = "cboInvert_MPIO0"
        cboInvert_MPIO0.Size = New System.Drawing.Size(81, 21)
        cboInvert_MPIO0.TabIndex = 66
        
        btnWrite138.Location = New System.Drawing.Point(502, 23)
        btnWrite138.Name = "btnWrite138"
        btnWrite138.Size = New System.Drawing.Size(48, 21)
        btnWrite138.TabIndex = 63
        btnWrite138.Text = "Write"
        btnWrite138.UseVisualStyleBackColor = True
        
        btnRead138.Location = New System.Drawing.Point(442, 23)
        btnRead138.Name = "btnRead138"
        btnRead138.Size = New System.Drawing.Size(44, 21)
        btnRead138.TabIndex = 64
        btnRead138.Text = "Read"
        btnRead138.UseVisualStyleBackColor = True
        
        TabPage16.Controls.Add(Me.GroupBox18)
        TabPage16.Controls.Add(Me.GroupBox140)
        TabPage16.Controls.Add(Me.gboxREPORTbuckmode)
        TabPage16.Controls.Add(Me.GroupBox46)
        TabPage16.Controls.Add(Me.GroupBox52)
        TabPage16.Controls.Add(Me.gboxINPUTpinstatus)
        TabPage16.Controls.Add(Me.gboxMPIO_I2C_OUTPUT)
        TabPage16.Controls.Add(Me.gboxMPIO_STATUS)
        TabPage16.Location = New System.Drawing.Point(4, 22)
        TabPage16.Name = "TabPage16"
        TabPage16.Size = New System.Drawing.Size(1288, 337)
        TabPage16.TabIndex = 41
        TabPage16.Text = "Config1/Status"
        TabPage16.UseVisualStyleBackColor = True
        
        GroupBox18.Controls.Add(Me.btnWrite177)
        GroupBox18.Controls.Add(Me.Label3)
        GroupBox18.Controls.Add(Me.btnRead177)
        GroupBox18.Controls.Add(Me.numUpDnEE_ID_2)
        GroupBox18.Controls.Add(Me.btnWrite176)
        GroupBox18.Controls.Add(Me.Label2)
        GroupBox18.Controls.Add(Me.btnRead176)
        GroupBox18.Controls.Add(Me.numUpDnEE_ID_1)
        GroupBox18.Location = New System.Drawing.Point(900, 42)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(183, 214)
        GroupBox18.TabIndex = 106
        GroupBox18.TabStop = False
        GroupBox18.Text = "EEPROM ID (Reg 0xB0/1)"
        
        btnWrite177.Location = New System.Drawing.Point(117, 163)
        btnWrite177.Name = "btnWrite177"
        btnWrite177.Size = New System.Drawing.Size(44, 21)
        btnWrite177.TabIndex = 69
        btnWrite177.Text = "Write"
        btnWrite177.UseVisualStyleBackColor = True
        
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(2, 128)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(44, 13)
        Label3.TabIndex = 68
        Label3.Text = "EE ID 2"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        btnRead177.Location = New System.Drawing.Point(34, 163)
        btnRead177.Name = "btnRead177"
        btnRead177.Size = New System.Drawing.Size(44, 21)
        btnRead177.TabIndex = 67
        btnRead177.Text = "Read"
        btnRead177.UseVisualStyleBackColor = True
        
        numUpDnEE_ID_2.Hexadecimal = True
        numUpDnEE_ID_2.InterceptArrowKeys = False
        numUpDnEE_ID_2.Location = New System.Drawing.Point(61, 125)
        numUpDnEE_ID_2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        numUpDnEE_ID_2.Name = "numUpDnEE_ID_2"
        numUpDnEE_ID_2.Size = New System.Drawing.Size(51, 20)
        numUpDnEE_ID_2.TabIndex = 66
        numUpDnEE_ID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        
        btnWrite176.Location = New System.Drawing.Point(117, 67)
        btnWrite176.Name = "btnWrite176"
        btnWrite176.Size = New System.Drawing.Size(44, 21)
        btnWrite176.TabIndex = 65
        btnWrite176.Text = "Write"
        btnWrite176.UseVisualStyleBackColor = True
        
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(2, 32)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(44, 13)
        Label2.TabIndex = 64
        Label2.Text = "EE ID 1"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        btnRead176.Location = New System.Drawing.Point(34, 67)
        btnRead176.Name = "btnRead176"
        btnRead176.Size = New System.Drawing.Size(44, 21)
        btnRead176.TabIndex = 61
        btnRead176.Text = "Read"
        btnRead176.UseVisualStyleBackColor = True
        
        numUpDnEE_ID_1.Hexadecimal = True
        numUpDnEE_ID_1.InterceptArrowKeys = False
        numUpDnEE_ID_1.Location = New System.Drawing.Point(61, 29)
        numUpDnEE_ID_1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        numUpDnEE_ID_1.Name = "numUpDnEE_ID_1"
        numUpDnEE_ID_1.Size = New System.Drawing.Size(51, 20)
        numUpDnEE_ID_1.TabIndex = 60
        numUpDnEE_ID_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        
        GroupBox140.Controls.Add(Me.Label427)
        GroupBox140.Controls.Add(Me.btnRead247)
        GroupBox140.Controls.Add(Me.numUpDnChip_ID)
        GroupBox140.Location = New System.Drawing.Point(1090, 42)
        GroupBox140.Name = "GroupBox140"
        GroupBox140.Size = New System.Drawing.Size(180, 68)
        GroupBox140.TabIndex = 105
        GroupBox140.TabStop = False
        GroupBox140.Text = "Chip ID (Reg 0xF7)"
        
        Label427.AutoSize = True
        Label427.Location = New System.Drawing.Point(2, 32)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(42, 13)
        Label427.TabIndex = 64
        Label427.Text = "Chip ID"
        Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        
        btnRead247.Location = New System.Drawing.Point(127, 28)
        btnRead247.Name = "btnRead247"
        btnRead247.Size = New System.Drawing.Size(44, 21)
        btnRead247.TabIndex = 61
        btnRead247.Text = "Read"
        btnRead247.UseVisualStyleBackColor = True
        
        numUpDnChip_ID.Hexadecimal = True
        numUpDnChip_ID.InterceptArrowKeys = False
        numUpDnChip_ID.Location = New System.Drawing.Point(61, 29)
        numUpDnChip_ID.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        numUpDnChip_ID.Name = "numUpDnChip_ID"
        numUpDnChip_ID.ReadOnly = True
        numUpDnChip_ID.Size = New System.Drawing.Size(51, 20)
        numUpDnChip_ID.TabIndex = 60
        numUpDnChip_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        
        gboxREPORTbuckmode.Controls.Add(Me.btnRead130)
        gboxREPORTbuckmode.Controls.Add(Me.btnWrite130)
        gboxREPORTbuckmode.Controls.Add(Me.Panel186)
        gboxREPORTbuckmode.Controls.Add(Me.Panel187)
        gboxREPORTbuckmode.Controls.Add(Me.Panel188)
        gboxREPORTbuckmode.Controls.Add(Me.Panel189)
        gboxREPORTbuckmode.Controls.Add(Me.Panel190)
        gboxREPORTbuckmode.Controls.Add(Me.Panel191)
        gboxREPORTbuckmode.Controls.Add(Me.Panel192)
        gboxREPORTbuckmode.Controls.Add(Me.Panel193)
        gboxREPORTbuckmode.Location = New System.Drawing.Point(664, 42)
        gboxREPORTbuckmode.Name = "gboxREPORTbuckmode"
        gboxREPORTbuckmode.Size = New System.Drawing.Size(183, 254)
        gboxREPORTbuckmode.TabIndex = 104
        gboxREPORTbuckmode.TabStop = False
        gboxREPORTbuckmode.Text = "Report Buck Mode (Reg 0x82)"
        
        btnRead130.Location = New System.Drawing.Point(49, 225)
        btnRead130.Name = "btnRead130"
        btnRead130.Size = New System.Drawing.Size(48, 21)
        btnRead130.TabIndex = 49
        btnRead130.Text = "Read"
        btnRead130.UseVisualStyleBackColor = True
        
        btnWrite130.Location = New System.Drawing.Point(109, 225)
        btnWrite130.Name = "btnWrite130"
        btnWrite130.Size = New System.Drawing.Size(48, 21)
        btnWrite130.TabIndex = 48
        btnWrite130.Text = "Write"
        btnWrite130.UseVisualStyleBackColor = True
        
        Panel186.Controls.Add(Me.TextBox185)
        Panel186.Controls.Add(Me.cboREPORTbuckmode_0)
        Panel186.Location = New System.Drawing.Point(9, 184)
        Panel186.Margin = New System.Windows.Forms.Padding(2)
        Panel186.Name = "Panel186"
        Panel186.Size = New System.Drawing.Size(160, 24)
        Panel186.TabIndex = 47
        
        TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox185.Location = New System.Drawing.Point(3, 6)
        TextBox185.Margin = New System.Windows.Forms.Padding(2)
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New System.Drawing.Size(85, 13)
        TextBox185.TabIndex = 4
        TextBox185.Text = "Buck1 Mode"
        
        cboREPORTbuckmode_0.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_0.Name = "cboREPORTbuckmode_0"
        cboREPORTbuckmode_0.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_0.TabIndex = 73
        
        Panel187.Controls.Add(Me.TextBox186)
        Panel187.Controls.Add(Me.cboREPORTbuckmode_1)
        Panel187.Location = New System.Drawing.Point(9, 161)
        Panel187.Margin = New System.Windows.Forms.Padding(2)
        Panel187.Name = "Panel187"
        Panel187.Size = New System.Drawing.Size(160, 24)
        Panel187.TabIndex = 46
        
        TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox186.Location = New System.Drawing.Point(3, 6)
        TextBox186.Margin = New System.Windows.Forms.Padding(2)
        TextBox186.Name = "TextBox186"
        TextBox186.Size = New System.Drawing.Size(85, 13)
        TextBox186.TabIndex = 4
        TextBox186.Text = "Buck2 Mode"
        
        cboREPORTbuckmode_1.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_1.Name = "cboREPORTbuckmode_1"
        cboREPORTbuckmode_1.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_1.TabIndex = 72
        
        Panel188.Controls.Add(Me.TextBox187)
        Panel188.Controls.Add(Me.cboREPORTbuckmode_2)
        Panel188.Location = New System.Drawing.Point(9, 138)
        Panel188.Margin = New System.Windows.Forms.Padding(2)
        Panel188.Name = "Panel188"
        Panel188.Size = New System.Drawing.Size(160, 24)
        Panel188.TabIndex = 45
        
        TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox187.Location = New System.Drawing.Point(3, 6)
        TextBox187.Margin = New System.Windows.Forms.Padding(2)
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New System.Drawing.Size(85, 13)
        TextBox187.TabIndex = 4
        TextBox187.Text = "Buck3 Mode"
        
        cboREPORTbuckmode_2.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_2.Name = "cboREPORTbuckmode_2"
        cboREPORTbuckmode_2.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_2.TabIndex = 71
        
        Panel189.Controls.Add(Me.TextBox188)
        Panel189.Controls.Add(Me.cboREPORTbuckmode_3)
        Panel189.Location = New System.Drawing.Point(9, 115)
        Panel189.Margin = New System.Windows.Forms.Padding(2)
        Panel189.Name = "Panel189"
        Panel189.Size = New System.Drawing.Size(160, 24)
        Panel189.TabIndex = 44
        
        TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox188.Location = New System.Drawing.Point(3, 6)
        TextBox188.Margin = New System.Windows.Forms.Padding(2)
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New System.Drawing.Size(85, 13)
        TextBox188.TabIndex = 4
        TextBox188.Text = "Buck4 Mode"
        
        cboREPORTbuckmode_3.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_3.Name = "cboREPORTbuckmode_3"
        cboREPORTbuckmode_3.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_3.TabIndex = 70
        
        Panel190.Controls.Add(Me.TextBox189)
        Panel190.Controls.Add(Me.cboREPORTbuckmode_4)
        Panel190.Location = New System.Drawing.Point(9, 92)
        Panel190.Margin = New System.Windows.Forms.Padding(2)
        Panel190.Name = "Panel190"
        Panel190.Size = New System.Drawing.Size(160, 24)
        Panel190.TabIndex = 39
        
        TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox189.Location = New System.Drawing.Point(3, 6)
        TextBox189.Margin = New System.Windows.Forms.Padding(2)
        TextBox189.Name = "TextBox189"
        TextBox189.Size = New System.Drawing.Size(85, 13)
        TextBox189.TabIndex = 4
        TextBox189.Text = "Buck5 Mode"
        
        cboREPORTbuckmode_4.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_4.Name = "cboREPORTbuckmode_4"
        cboREPORTbuckmode_4.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_4.TabIndex = 69
        
        Panel191.Controls.Add(Me.TextBox190)
        Panel191.Controls.Add(Me.cboREPORTbuckmode_5)
        Panel191.Location = New System.Drawing.Point(9, 69)
        Panel191.Margin = New System.Windows.Forms.Padding(2)
        Panel191.Name = "Panel191"
        Panel191.Size = New System.Drawing.Size(160, 24)
        Panel191.TabIndex = 38
        
        TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox190.Location = New System.Drawing.Point(3, 6)
        TextBox190.Margin = New System.Windows.Forms.Padding(2)
        TextBox190.Name = "TextBox190"
        TextBox190.Size = New System.Drawing.Size(85, 13)
        TextBox190.TabIndex = 4
        TextBox190.Text = "Buck6 Mode"
        
        cboREPORTbuckmode_5.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_5.Name = "cboREPORTbuckmode_5"
        cboREPORTbuckmode_5.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_5.TabIndex = 68
        
        Panel192.Controls.Add(Me.TextBox191)
        Panel192.Controls.Add(Me.cboREPORTbuckmode_6)
        Panel192.Location = New System.Drawing.Point(9, 46)
        Panel192.Margin = New System.Windows.Forms.Padding(2)
        Panel192.Name = "Panel192"
        Panel192.Size = New System.Drawing.Size(160, 24)
        Panel192.TabIndex = 37
        
        TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox191.Location = New System.Drawing.Point(3, 6)
        TextBox191.Margin = New System.Windows.Forms.Padding(2)
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New System.Drawing.Size(85, 13)
        TextBox191.TabIndex = 4
        TextBox191.Text = "Reserved"
        
        cboREPORTbuckmode_6.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_6.Name = "cboREPORTbuckmode_6"
        cboREPORTbuckmode_6.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_6.TabIndex = 67
        
        Panel193.Controls.Add(Me.TextBox192)
        Panel193.Controls.Add(Me.cboREPORTbuckmode_7)
        Panel193.Location = New System.Drawing.Point(9, 23)
        Panel193.Margin = New System.Windows.Forms.Padding(2)
        Panel193.Name = "Panel193"
        Panel193.Size = New System.Drawing.Size(160, 24)
        Panel193.TabIndex = 36
        
        TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox192.Location = New System.Drawing.Point(3, 6)
        TextBox192.Margin = New System.Windows.Forms.Padding(2)
        TextBox192.Name = "TextBox192"
        TextBox192.Size = New System.Drawing.Size(85, 13)
        TextBox192.TabIndex = 4
        TextBox192.Text = "Reserved"
        
        cboREPORTbuckmode_7.Location = New System.Drawing.Point(92, 1)
        cboREPORTbuckmode_7.Name = "cboREPORTbuckmode_7"
        cboREPORTbuckmode_7.Size = New System.Drawing.Size(65, 21)
        cboREPORTbuckmode_7.TabIndex = 74
        
        gboxINPUTpinstatus.Controls.Add(Me.btnRead129)
        gboxINPUTpinstatus.Controls.Add(Me.Panel178)
        gboxINPUTpinstatus.Controls.Add(Me.Panel179)
        gboxINPUTpinstatus.Controls.Add(Me.Panel180)
        gboxINPUTpinstatus.Controls.Add(Me.Panel181)
        gboxINPUTpinstatus.Controls.Add(Me.Panel182)
        gboxINPUTpinstatus.Controls.Add(Me.Panel183)
        gboxINPUTpinstatus.Controls.Add(Me.Panel184)
        gboxINPUTpinstatus.Controls.Add(Me.Panel185)
        gboxINPUTpinstatus.Location = New System.Drawing.Point(449, 42)
        gboxINPUTpinstatus.Name = "gboxINPUTpinstatus"
        gboxINPUTpinstatus.Size = New System.Drawing.Size(183, 254)
        gboxINPUTpinstatus.TabIndex = 103
        gboxINPUTpinstatus.TabStop = False
        gboxINPUTpinstatus.Text = "Input Pin Status (Reg 0x81)"
        
        btnRead129.Location = New System.Drawing.Point(49, 225)
        btnRead129.Name = "btnRead129"
        btnRead129.Size = New System.Drawing.Size(48, 21)
        btnRead129.TabIndex = 49
        btnRead129.Text = "Read"
        btnRead129.UseVisualStyleBackColor = True
        
        Panel178.Controls.Add(Me.TextBox177)
        Panel178.Controls.Add(Me.cboINPUTpinstatus_0)
        Panel178.Location = New System.Drawing.Point(9, 184)
        Panel178.Margin = New System.Windows.Forms.Padding(2)
        Panel178.Name = "Panel178"
        Panel178.Size = New System.Drawing.Size(160, 24)
        Panel178.TabIndex = 47
        
        TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox177.Location = New System.Drawing.Point(3, 6)
        TextBox177.Margin = New System.Windows.Forms.Padding(2)
        TextBox177.Name = "TextBox177"
        TextBox177.Size = New System.Drawing.Size(85, 13)
        TextBox177.TabIndex = 4
        TextBox177.Text = "CEN Status"
        
        cboINPUTpinstatus_0.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_0.Name = "cboINPUTpinstatus_0"
        cboINPUTpinstatus_0.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_0.TabIndex = 73
        
        Panel179.Controls.Add(Me.TextBox178)
        Panel179.Controls.Add(Me.cboINPUTpinstatus_1)
        Panel179.Location = New System.Drawing.Point(9, 161)
        Panel179.Margin = New System.Windows.Forms.Padding(2)
        Panel179.Name = "Panel179"
        Panel179.Size = New System.Drawing.Size(160, 24)
        Panel179.TabIndex = 46
        
        TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox178.Location = New System.Drawing.Point(3, 6)
        TextBox178.Margin = New System.Windows.Forms.Padding(2)
        TextBox178.Name = "TextBox178"
        TextBox178.Size = New System.Drawing.Size(85, 13)
        TextBox178.TabIndex = 4
        TextBox178.Text = "PWRON Status"
        
        cboINPUTpinstatus_1.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_1.Name = "cboINPUTpinstatus_1"
        cboINPUTpinstatus_1.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_1.TabIndex = 72
        
        Panel180.Controls.Add(Me.TextBox179)
        Panel180.Controls.Add(Me.cboINPUTpinstatus_2)
        Panel180.Location = New System.Drawing.Point(9, 138)
        Panel180.Margin = New System.Windows.Forms.Padding(2)
        Panel180.Name = "Panel180"
        Panel180.Size = New System.Drawing.Size(160, 24)
        Panel180.TabIndex = 45
        
        TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox179.Location = New System.Drawing.Point(3, 6)
        TextBox179.Margin = New System.Windows.Forms.Padding(2)
        TextBox179.Name = "TextBox179"
        TextBox179.Size = New System.Drawing.Size(85, 13)
        TextBox179.TabIndex = 4
        TextBox179.Text = "Ldo1VSEL Status"
        
        cboINPUTpinstatus_2.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_2.Name = "cboINPUTpinstatus_2"
        cboINPUTpinstatus_2.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_2.TabIndex = 71
        
        Panel181.Controls.Add(Me.TextBox180)
        Panel181.Controls.Add(Me.cboINPUTpinstatus_3)
        Panel181.Location = New System.Drawing.Point(9, 115)
        Panel181.Margin = New System.Windows.Forms.Padding(2)
        Panel181.Name = "Panel181"
        Panel181.Size = New System.Drawing.Size(160, 24)
        Panel181.TabIndex = 44
        
        TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox180.Location = New System.Drawing.Point(3, 6)
        TextBox180.Margin = New System.Windows.Forms.Padding(2)
        TextBox180.Name = "TextBox180"
        TextBox180.Size = New System.Drawing.Size(85, 13)
        TextBox180.TabIndex = 4
        TextBox180.Text = "Ldo2VSEL Status"
        
        cboINPUTpinstatus_3.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_3.Name = "cboINPUTpinstatus_3"
        cboINPUTpinstatus_3.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_3.TabIndex = 70
        
        Panel182.Controls.Add(Me.TextBox181)
        Panel182.Controls.Add(Me.cboINPUTpinstatus_4)
        Panel182.Location = New System.Drawing.Point(9, 92)
        Panel182.Margin = New System.Windows.Forms.Padding(2)
        Panel182.Name = "Panel182"
        Panel182.Size = New System.Drawing.Size(160, 24)
        Panel182.TabIndex = 39
        
        TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox181.Location = New System.Drawing.Point(3, 6)
        TextBox181.Margin = New System.Windows.Forms.Padding(2)
        TextBox181.Name = "TextBox181"
        TextBox181.Size = New System.Drawing.Size(85, 13)
        TextBox181.TabIndex = 4
        TextBox181.Text = "VPROG Status"
        
        cboINPUTpinstatus_4.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_4.Name = "cboINPUTpinstatus_4"
        cboINPUTpinstatus_4.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_4.TabIndex = 69
        
        Panel183.Controls.Add(Me.TextBox182)
        Panel183.Controls.Add(Me.cboINPUTpinstatus_5)
        Panel183.Location = New System.Drawing.Point(9, 69)
        Panel183.Margin = New System.Windows.Forms.Padding(2)
        Panel183.Name = "Panel183"
        Panel183.Size = New System.Drawing.Size(160, 24)
        Panel183.TabIndex = 38
        
        TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox182.Location = New System.Drawing.Point(3, 6)
        TextBox182.Margin = New System.Windows.Forms.Padding(2)
        TextBox182.Name = "TextBox182"
        TextBox182.Size = New System.Drawing.Size(85, 13)
        TextBox182.TabIndex = 4
        TextBox182.Text = "Reserved"
        
        cboINPUTpinstatus_5.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_5.Name = "cboINPUTpinstatus_5"
        cboINPUTpinstatus_5.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_5.TabIndex = 68
        
        Panel184.Controls.Add(Me.TextBox183)
        Panel184.Controls.Add(Me.cboINPUTpinstatus_6)
        Panel184.Location = New System.Drawing.Point(9, 46)
        Panel184.Margin = New System.Windows.Forms.Padding(2)
        Panel184.Name = "Panel184"
        Panel184.Size = New System.Drawing.Size(160, 24)
        Panel184.TabIndex = 37
        
        TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox183.Location = New System.Drawing.Point(3, 6)
        TextBox183.Margin = New System.Windows.Forms.Padding(2)
        TextBox183.Name = "TextBox183"
        TextBox183.Size = New System.Drawing.Size(85, 13)
        TextBox183.TabIndex = 4
        TextBox183.Text = "Reserved"
        
        cboINPUTpinstatus_6.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_6.Name = "cboINPUTpinstatus_6"
        cboINPUTpinstatus_6.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_6.TabIndex = 67
        
        Panel185.Controls.Add(Me.TextBox184)
        Panel185.Controls.Add(Me.cboINPUTpinstatus_7)
        Panel185.Location = New System.Drawing.Point(9, 23)
        Panel185.Margin = New System.Windows.Forms.Padding(2)
        Panel185.Name = "Panel185"
        Panel185.Size = New System.Drawing.Size(160, 24)
        Panel185.TabIndex = 36
        
        TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox184.Location = New System.Drawing.Point(3, 6)
        TextBox184.Margin = New System.Windows.Forms.Padding(2)
        TextBox184.Name = "TextBox184"
        TextBox184.Size = New System.Drawing.Size(85, 13)
        TextBox184.TabIndex = 4
        TextBox184.Text = "Reserved"
        
        cboINPUTpinstatus_7.Location = New System.Drawing.Point(92, 1)
        cboINPUTpinstatus_7.Name = "cboINPUTpinstatus_7"
        cboINPUTpinstatus_7.Size = New System.Drawing.Size(65, 21)
        cboINPUTpinstatus_7.TabIndex = 74
        
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.btnRead127)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.btnWrite127)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel162)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel163)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel164)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel165)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel166)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel167)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel168)
        gboxMPIO_I2C_OUTPUT.Controls.Add(Me.Panel169)
        gboxMPIO_I2C_OUTPUT.Location = New System.Drawing.Point(234, 42)
        gboxMPIO_I2C_OUTPUT.Name = "gboxMPIO_I2C_OUTPUT"
        gboxMPIO_I2C_OUTPUT.Size = New System.Drawing.Size(183, 254)
        gboxMPIO_I2C_OUTPUT.TabIndex = 101
        gboxMPIO_I2C_OUTPUT.TabStop = False
        gboxMPIO_I2C_OUTPUT.Text = "MPIO I2C Output  (Reg 0x7F)"
        
        btnRead127.Location = New System.Drawing.Point(49, 225)
        btnRead127.Name = "btnRead127"
        btnRead127.Size = New System.Drawing.Size(48, 21)
        btnRead127.TabIndex = 49
        btnRead127.Text = "Read"
        btnRead127.UseVisualStyleBackColor = True
        
        btnWrite127.Location = New System.Drawing.Point(109, 225)
        btnWrite127.Name = "btnWrite127"
        btnWrite127.Size = New System.Drawing.Size(48, 21)
        btnWrite127.TabIndex = 48
        btnWrite127.Text = "Write"
        btnWrite127.UseVisualStyleBackColor = True
        
        Panel162.Controls.Add(Me.TextBox121)
        Panel162.Controls.Add(Me.cboMPIOI2Coutput_0)
        Panel162.Location = New System.Drawing.Point(9, 184)
        Panel162.Margin = New System.Windows.Forms.Padding(2)
        Panel162.Name = "Panel162"
        
    End Sub

End Class
