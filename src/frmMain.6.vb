Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Me.cboEVENTfour_PRIO_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_7.TabIndex = 85
        '
        'cboEVENTfour_PRIO_0
        '
        Me.cboEVENTfour_PRIO_0.Location = New System.Drawing.Point(440, 197)
        Me.cboEVENTfour_PRIO_0.Name = "cboEVENTfour_PRIO_0"
        Me.cboEVENTfour_PRIO_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_0.TabIndex = 84
        '
        'cboEVENTfour_PRIO_1
        '
        Me.cboEVENTfour_PRIO_1.Location = New System.Drawing.Point(440, 174)
        Me.cboEVENTfour_PRIO_1.Name = "cboEVENTfour_PRIO_1"
        Me.cboEVENTfour_PRIO_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_1.TabIndex = 83
        '
        'cboEVENTfour_PRIO_2
        '
        Me.cboEVENTfour_PRIO_2.Location = New System.Drawing.Point(440, 151)
        Me.cboEVENTfour_PRIO_2.Name = "cboEVENTfour_PRIO_2"
        Me.cboEVENTfour_PRIO_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_2.TabIndex = 82
        '
        'cboEVENTfour_PRIO_3
        '
        Me.cboEVENTfour_PRIO_3.Location = New System.Drawing.Point(440, 128)
        Me.cboEVENTfour_PRIO_3.Name = "cboEVENTfour_PRIO_3"
        Me.cboEVENTfour_PRIO_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_3.TabIndex = 81
        '
        'cboEVENTfour_PRIO_4
        '
        Me.cboEVENTfour_PRIO_4.Location = New System.Drawing.Point(440, 105)
        Me.cboEVENTfour_PRIO_4.Name = "cboEVENTfour_PRIO_4"
        Me.cboEVENTfour_PRIO_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_4.TabIndex = 80
        '
        'cboEVENTfour_PRIO_5
        '
        Me.cboEVENTfour_PRIO_5.Location = New System.Drawing.Point(440, 82)
        Me.cboEVENTfour_PRIO_5.Name = "cboEVENTfour_PRIO_5"
        Me.cboEVENTfour_PRIO_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_5.TabIndex = 79
        '
        'cboEVENTfour_PRIO_6
        '
        Me.cboEVENTfour_PRIO_6.Location = New System.Drawing.Point(440, 59)
        Me.cboEVENTfour_PRIO_6.Name = "cboEVENTfour_PRIO_6"
        Me.cboEVENTfour_PRIO_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_PRIO_6.TabIndex = 78
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(437, 7)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(58, 26)
        Me.Label153.TabIndex = 77
        Me.Label153.Text = "PRIORITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x173"
        '
        'btnRead4291
        '
        Me.btnRead4291.Location = New System.Drawing.Point(376, 229)
        Me.btnRead4291.Name = "btnRead4291"
        Me.btnRead4291.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4291.TabIndex = 76
        Me.btnRead4291.Text = "Read"
        Me.btnRead4291.UseVisualStyleBackColor = True
        '
        'btnWrite4291
        '
        Me.btnWrite4291.Location = New System.Drawing.Point(376, 257)
        Me.btnWrite4291.Name = "btnWrite4291"
        Me.btnWrite4291.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4291.TabIndex = 75
        Me.btnWrite4291.Text = "Write"
        Me.btnWrite4291.UseVisualStyleBackColor = True
        '
        'cboEVENTfour_MASK_7
        '
        Me.cboEVENTfour_MASK_7.Location = New System.Drawing.Point(362, 36)
        Me.cboEVENTfour_MASK_7.Name = "cboEVENTfour_MASK_7"
        Me.cboEVENTfour_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_7.TabIndex = 74
        '
        'cboEVENTfour_MASK_0
        '
        Me.cboEVENTfour_MASK_0.Location = New System.Drawing.Point(362, 197)
        Me.cboEVENTfour_MASK_0.Name = "cboEVENTfour_MASK_0"
        Me.cboEVENTfour_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_0.TabIndex = 73
        '
        'cboEVENTfour_MASK_1
        '
        Me.cboEVENTfour_MASK_1.Location = New System.Drawing.Point(362, 174)
        Me.cboEVENTfour_MASK_1.Name = "cboEVENTfour_MASK_1"
        Me.cboEVENTfour_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_1.TabIndex = 72
        '
        'cboEVENTfour_MASK_2
        '
        Me.cboEVENTfour_MASK_2.Location = New System.Drawing.Point(362, 151)
        Me.cboEVENTfour_MASK_2.Name = "cboEVENTfour_MASK_2"
        Me.cboEVENTfour_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_2.TabIndex = 71
        '
        'cboEVENTfour_MASK_3
        '
        Me.cboEVENTfour_MASK_3.Location = New System.Drawing.Point(362, 128)
        Me.cboEVENTfour_MASK_3.Name = "cboEVENTfour_MASK_3"
        Me.cboEVENTfour_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_3.TabIndex = 70
        '
        'cboEVENTfour_MASK_4
        '
        Me.cboEVENTfour_MASK_4.Location = New System.Drawing.Point(362, 105)
        Me.cboEVENTfour_MASK_4.Name = "cboEVENTfour_MASK_4"
        Me.cboEVENTfour_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_4.TabIndex = 69
        '
        'cboEVENTfour_MASK_5
        '
        Me.cboEVENTfour_MASK_5.Location = New System.Drawing.Point(362, 82)
        Me.cboEVENTfour_MASK_5.Name = "cboEVENTfour_MASK_5"
        Me.cboEVENTfour_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_5.TabIndex = 68
        '
        'cboEVENTfour_MASK_6
        '
        Me.cboEVENTfour_MASK_6.Location = New System.Drawing.Point(362, 59)
        Me.cboEVENTfour_MASK_6.Name = "cboEVENTfour_MASK_6"
        Me.cboEVENTfour_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfour_MASK_6.TabIndex = 67
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(359, 7)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(59, 26)
        Me.Label154.TabIndex = 66
        Me.Label154.Text = "IRQ MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C3"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(136, 20)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(49, 13)
        Me.Label155.TabIndex = 65
        Me.Label155.Text = "EVENT4"
        '
        'btnRead4163
        '
        Me.btnRead4163.Location = New System.Drawing.Point(143, 229)
        Me.btnRead4163.Name = "btnRead4163"
        Me.btnRead4163.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4163.TabIndex = 49
        Me.btnRead4163.Text = "Read"
        Me.btnRead4163.UseVisualStyleBackColor = True
        '
        'btnWrite4163
        '
        Me.btnWrite4163.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite4163.Name = "btnWrite4163"
        Me.btnWrite4163.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4163.TabIndex = 48
        Me.btnWrite4163.Text = "Wr '1'"
        Me.btnWrite4163.UseVisualStyleBackColor = True
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.btnEVENTfour_IRQ_0)
        Me.Panel43.Controls.Add(Me.TextBox44)
        Me.Panel43.Location = New System.Drawing.Point(5, 196)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(200, 24)
        Me.Panel43.TabIndex = 47
        '
        'btnEVENTfour_IRQ_0
        '
        Me.btnEVENTfour_IRQ_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_0.Name = "btnEVENTfour_IRQ_0"
        Me.btnEVENTfour_IRQ_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_0.TabIndex = 23
        Me.btnEVENTfour_IRQ_0.Text = "--"
        Me.btnEVENTfour_IRQ_0.UseVisualStyleBackColor = False
        '
        'TextBox44
        '
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Location = New System.Drawing.Point(3, 6)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(120, 13)
        Me.TextBox44.TabIndex = 4
        Me.TextBox44.Text = "EVT16: EE Read Error "
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.btnEVENTfour_IRQ_1)
        Me.Panel44.Controls.Add(Me.TextBox45)
        Me.Panel44.Location = New System.Drawing.Point(5, 173)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(200, 24)
        Me.Panel44.TabIndex = 46
        '
        'btnEVENTfour_IRQ_1
        '
        Me.btnEVENTfour_IRQ_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_1.Name = "btnEVENTfour_IRQ_1"
        Me.btnEVENTfour_IRQ_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_1.TabIndex = 23
        Me.btnEVENTfour_IRQ_1.Text = "--"
        Me.btnEVENTfour_IRQ_1.UseVisualStyleBackColor = False
        '
        'TextBox45
        '
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Location = New System.Drawing.Point(3, 6)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(120, 13)
        Me.TextBox45.TabIndex = 4
        Me.TextBox45.Text = "EVT17: CVDD Pgood"
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.btnEVENTfour_IRQ_2)
        Me.Panel45.Controls.Add(Me.TextBox46)
        Me.Panel45.Location = New System.Drawing.Point(5, 150)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(200, 24)
        Me.Panel45.TabIndex = 45
        '
        'btnEVENTfour_IRQ_2
        '
        Me.btnEVENTfour_IRQ_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_2.Name = "btnEVENTfour_IRQ_2"
        Me.btnEVENTfour_IRQ_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_2.TabIndex = 23
        Me.btnEVENTfour_IRQ_2.Text = "--"
        Me.btnEVENTfour_IRQ_2.UseVisualStyleBackColor = False
        '
        'TextBox46
        '
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Location = New System.Drawing.Point(3, 6)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(120, 13)
        Me.TextBox46.TabIndex = 4
        Me.TextBox46.Text = "EVT18: Vo Pgood"
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.btnEVENTfour_IRQ_3)
        Me.Panel46.Controls.Add(Me.TextBox47)
        Me.Panel46.Location = New System.Drawing.Point(5, 127)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(200, 24)
        Me.Panel46.TabIndex = 44
        '
        'btnEVENTfour_IRQ_3
        '
        Me.btnEVENTfour_IRQ_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_3.Name = "btnEVENTfour_IRQ_3"
        Me.btnEVENTfour_IRQ_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_3.TabIndex = 23
        Me.btnEVENTfour_IRQ_3.Text = "--"
        Me.btnEVENTfour_IRQ_3.UseVisualStyleBackColor = False
        '
        'TextBox47
        '
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Location = New System.Drawing.Point(3, 6)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(120, 13)
        Me.TextBox47.TabIndex = 4
        Me.TextBox47.Text = "EVT19: Boot Pgood"
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.btnEVENTfour_IRQ_4)
        Me.Panel47.Controls.Add(Me.TextBox48)
        Me.Panel47.Location = New System.Drawing.Point(5, 104)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(200, 24)
        Me.Panel47.TabIndex = 39
        '
        'btnEVENTfour_IRQ_4
        '
        Me.btnEVENTfour_IRQ_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_4.Name = "btnEVENTfour_IRQ_4"
        Me.btnEVENTfour_IRQ_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_4.TabIndex = 23
        Me.btnEVENTfour_IRQ_4.Text = "--"
        Me.btnEVENTfour_IRQ_4.UseVisualStyleBackColor = False
        '
        'TextBox48
        '
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Location = New System.Drawing.Point(3, 6)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(120, 13)
        Me.TextBox48.TabIndex = 4
        Me.TextBox48.Text = "EVT20: VIN UVLO"
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.btnEVENTfour_IRQ_5)
        Me.Panel48.Controls.Add(Me.TextBox49)
        Me.Panel48.Location = New System.Drawing.Point(5, 81)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(200, 24)
        Me.Panel48.TabIndex = 38
        '
        'btnEVENTfour_IRQ_5
        '
        Me.btnEVENTfour_IRQ_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_5.Name = "btnEVENTfour_IRQ_5"
        Me.btnEVENTfour_IRQ_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_5.TabIndex = 23
        Me.btnEVENTfour_IRQ_5.Text = "--"
        Me.btnEVENTfour_IRQ_5.UseVisualStyleBackColor = False
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Location = New System.Drawing.Point(3, 6)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(120, 13)
        Me.TextBox49.TabIndex = 4
        Me.TextBox49.Text = "EVT21: VGD UVLO"
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.btnEVENTfour_IRQ_6)
        Me.Panel49.Controls.Add(Me.TextBox50)
        Me.Panel49.Location = New System.Drawing.Point(5, 58)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(200, 24)
        Me.Panel49.TabIndex = 37
        '
        'btnEVENTfour_IRQ_6
        '
        Me.btnEVENTfour_IRQ_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_6.Name = "btnEVENTfour_IRQ_6"
        Me.btnEVENTfour_IRQ_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_6.TabIndex = 23
        Me.btnEVENTfour_IRQ_6.Text = "--"
        Me.btnEVENTfour_IRQ_6.UseVisualStyleBackColor = False
        '
        'TextBox50
        '
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Location = New System.Drawing.Point(3, 6)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(195, 13)
        Me.TextBox50.TabIndex = 4
        Me.TextBox50.Text = "STATUS: DAC DVC done"
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.btnEVENTfour_IRQ_7)
        Me.Panel50.Controls.Add(Me.TextBox51)
        Me.Panel50.Location = New System.Drawing.Point(5, 35)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(200, 24)
        Me.Panel50.TabIndex = 36
        '
        'btnEVENTfour_IRQ_7
        '
        Me.btnEVENTfour_IRQ_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfour_IRQ_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfour_IRQ_7.Name = "btnEVENTfour_IRQ_7"
        Me.btnEVENTfour_IRQ_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfour_IRQ_7.TabIndex = 23
        Me.btnEVENTfour_IRQ_7.Text = "--"
        Me.btnEVENTfour_IRQ_7.UseVisualStyleBackColor = False
        '
        'TextBox51
        '
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Location = New System.Drawing.Point(3, 6)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(195, 13)
        Me.TextBox51.TabIndex = 4
        Me.TextBox51.Text = "STATUS: NVM read complete"
        '
        'gboxEVENT3
        '
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_quickset)
        Me.gboxEVENT3.Controls.Add(Me.btnRead4293)
        Me.gboxEVENT3.Controls.Add(Me.btnWrite4293)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_7)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_0)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_1)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_2)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_3)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_4)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_5)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_FAULT_6)
        Me.gboxEVENT3.Controls.Add(Me.Label142)
        Me.gboxEVENT3.Controls.Add(Me.Label143)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_quickset)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_quickset)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_quickset)
        Me.gboxEVENT3.Controls.Add(Me.btnRead4226)
        Me.gboxEVENT3.Controls.Add(Me.Label144)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_0)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_1)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_2)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_3)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_4)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_5)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_6)
        Me.gboxEVENT3.Controls.Add(Me.btnEVENTthree_STATUS_7)
        Me.gboxEVENT3.Controls.Add(Me.btnRead4322)
        Me.gboxEVENT3.Controls.Add(Me.btnWrite4322)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_7)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_0)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_1)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_2)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_3)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_4)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_5)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_SENSE_6)
        Me.gboxEVENT3.Controls.Add(Me.Label145)
        Me.gboxEVENT3.Controls.Add(Me.btnRead370)
        Me.gboxEVENT3.Controls.Add(Me.btnWrite370)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_7)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_0)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_1)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_2)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_3)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_4)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_5)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_PRIO_6)
        Me.gboxEVENT3.Controls.Add(Me.Label146)
        Me.gboxEVENT3.Controls.Add(Me.btnRead4290)
        Me.gboxEVENT3.Controls.Add(Me.btnWrite4290)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_7)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_0)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_1)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_2)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_3)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_4)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_5)
        Me.gboxEVENT3.Controls.Add(Me.cboEVENTthree_MASK_6)
        Me.gboxEVENT3.Controls.Add(Me.Label147)
        Me.gboxEVENT3.Controls.Add(Me.Label148)
        Me.gboxEVENT3.Controls.Add(Me.btnRead4162)
        Me.gboxEVENT3.Controls.Add(Me.btnWrite4162)
        Me.gboxEVENT3.Controls.Add(Me.Panel35)
        Me.gboxEVENT3.Controls.Add(Me.Panel36)
        Me.gboxEVENT3.Controls.Add(Me.Panel37)
        Me.gboxEVENT3.Controls.Add(Me.Panel38)
        Me.gboxEVENT3.Controls.Add(Me.Panel39)
        Me.gboxEVENT3.Controls.Add(Me.Panel40)
        Me.gboxEVENT3.Controls.Add(Me.Panel41)
        Me.gboxEVENT3.Controls.Add(Me.Panel42)
        Me.gboxEVENT3.Location = New System.Drawing.Point(2, 18)
        Me.gboxEVENT3.Name = "gboxEVENT3"
        Me.gboxEVENT3.Size = New System.Drawing.Size(590, 313)
        Me.gboxEVENT3.TabIndex = 42
        Me.gboxEVENT3.TabStop = False
        Me.gboxEVENT3.Text = "EVENT 3 (Reg 0x1042) :: STATUS 3 (Reg0x1082)"
        '
        'cboEVENTthree_FAULT_quickset
        '
        Me.cboEVENTthree_FAULT_quickset.Location = New System.Drawing.Point(518, 284)
        Me.cboEVENTthree_FAULT_quickset.Name = "cboEVENTthree_FAULT_quickset"
        Me.cboEVENTthree_FAULT_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_quickset.TabIndex = 124
        '
        'btnRead4293
        '
        Me.btnRead4293.Location = New System.Drawing.Point(532, 229)
        Me.btnRead4293.Name = "btnRead4293"
        Me.btnRead4293.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4293.TabIndex = 123
        Me.btnRead4293.Text = "Read"
        Me.btnRead4293.UseVisualStyleBackColor = True
        '
        'btnWrite4293
        '
        Me.btnWrite4293.Location = New System.Drawing.Point(532, 257)
        Me.btnWrite4293.Name = "btnWrite4293"
        Me.btnWrite4293.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4293.TabIndex = 122
        Me.btnWrite4293.Text = "Write"
        Me.btnWrite4293.UseVisualStyleBackColor = True
        '
        'cboEVENTthree_FAULT_7
        '
        Me.cboEVENTthree_FAULT_7.Location = New System.Drawing.Point(518, 36)
        Me.cboEVENTthree_FAULT_7.Name = "cboEVENTthree_FAULT_7"
        Me.cboEVENTthree_FAULT_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_7.TabIndex = 121
        '
        'cboEVENTthree_FAULT_0
        '
        Me.cboEVENTthree_FAULT_0.Location = New System.Drawing.Point(518, 197)
        Me.cboEVENTthree_FAULT_0.Name = "cboEVENTthree_FAULT_0"
        Me.cboEVENTthree_FAULT_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_0.TabIndex = 120
        '
        'cboEVENTthree_FAULT_1
        '
        Me.cboEVENTthree_FAULT_1.Location = New System.Drawing.Point(518, 174)
        Me.cboEVENTthree_FAULT_1.Name = "cboEVENTthree_FAULT_1"
        Me.cboEVENTthree_FAULT_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_1.TabIndex = 119
        '
        'cboEVENTthree_FAULT_2
        '
        Me.cboEVENTthree_FAULT_2.Location = New System.Drawing.Point(518, 151)
        Me.cboEVENTthree_FAULT_2.Name = "cboEVENTthree_FAULT_2"
        Me.cboEVENTthree_FAULT_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_2.TabIndex = 118
        '
        'cboEVENTthree_FAULT_3
        '
        Me.cboEVENTthree_FAULT_3.Location = New System.Drawing.Point(518, 128)
        Me.cboEVENTthree_FAULT_3.Name = "cboEVENTthree_FAULT_3"
        Me.cboEVENTthree_FAULT_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_3.TabIndex = 117
        '
        'cboEVENTthree_FAULT_4
        '
        Me.cboEVENTthree_FAULT_4.Location = New System.Drawing.Point(518, 105)
        Me.cboEVENTthree_FAULT_4.Name = "cboEVENTthree_FAULT_4"
        Me.cboEVENTthree_FAULT_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_4.TabIndex = 116
        '
        'cboEVENTthree_FAULT_5
        '
        Me.cboEVENTthree_FAULT_5.Location = New System.Drawing.Point(518, 82)
        Me.cboEVENTthree_FAULT_5.Name = "cboEVENTthree_FAULT_5"
        Me.cboEVENTthree_FAULT_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_5.TabIndex = 115
        '
        'cboEVENTthree_FAULT_6
        '
        Me.cboEVENTthree_FAULT_6.Location = New System.Drawing.Point(518, 59)
        Me.cboEVENTthree_FAULT_6.Name = "cboEVENTthree_FAULT_6"
        Me.cboEVENTthree_FAULT_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_FAULT_6.TabIndex = 114
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(515, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(74, 26)
        Me.Label142.TabIndex = 113
        Me.Label142.Text = "FAULT MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C5"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(216, 292)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(54, 13)
        Me.Label143.TabIndex = 112
        Me.Label143.Text = "Quick Set"
        '
        'cboEVENTthree_PRIO_quickset
        '
        Me.cboEVENTthree_PRIO_quickset.Location = New System.Drawing.Point(440, 284)
        Me.cboEVENTthree_PRIO_quickset.Name = "cboEVENTthree_PRIO_quickset"
        Me.cboEVENTthree_PRIO_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_quickset.TabIndex = 111
        '
        'cboEVENTthree_MASK_quickset
        '
        Me.cboEVENTthree_MASK_quickset.Location = New System.Drawing.Point(362, 284)
        Me.cboEVENTthree_MASK_quickset.Name = "cboEVENTthree_MASK_quickset"
        Me.cboEVENTthree_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_quickset.TabIndex = 110
        '
        'cboEVENTthree_SENSE_quickset
        '
        Me.cboEVENTthree_SENSE_quickset.Location = New System.Drawing.Point(283, 284)
        Me.cboEVENTthree_SENSE_quickset.Name = "cboEVENTthree_SENSE_quickset"
        Me.cboEVENTthree_SENSE_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_quickset.TabIndex = 109
        '
        'btnRead4226
        '
        Me.btnRead4226.Location = New System.Drawing.Point(217, 229)
        Me.btnRead4226.Name = "btnRead4226"
        Me.btnRead4226.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4226.TabIndex = 108
        Me.btnRead4226.Text = "Read"
        Me.btnRead4226.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(212, 20)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(56, 13)
        Me.Label144.TabIndex = 107
        Me.Label144.Text = "STATUS3"
        '
        'btnEVENTthree_STATUS_0
        '
        Me.btnEVENTthree_STATUS_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_0.Location = New System.Drawing.Point(210, 197)
        Me.btnEVENTthree_STATUS_0.Name = "btnEVENTthree_STATUS_0"
        Me.btnEVENTthree_STATUS_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_0.TabIndex = 106
        Me.btnEVENTthree_STATUS_0.Text = "--"
        Me.btnEVENTthree_STATUS_0.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_1
        '
        Me.btnEVENTthree_STATUS_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_1.Location = New System.Drawing.Point(210, 174)
        Me.btnEVENTthree_STATUS_1.Name = "btnEVENTthree_STATUS_1"
        Me.btnEVENTthree_STATUS_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_1.TabIndex = 105
        Me.btnEVENTthree_STATUS_1.Text = "--"
        Me.btnEVENTthree_STATUS_1.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_2
        '
        Me.btnEVENTthree_STATUS_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_2.Location = New System.Drawing.Point(210, 151)
        Me.btnEVENTthree_STATUS_2.Name = "btnEVENTthree_STATUS_2"
        Me.btnEVENTthree_STATUS_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_2.TabIndex = 104
        Me.btnEVENTthree_STATUS_2.Text = "--"
        Me.btnEVENTthree_STATUS_2.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_3
        '
        Me.btnEVENTthree_STATUS_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_3.Location = New System.Drawing.Point(210, 128)
        Me.btnEVENTthree_STATUS_3.Name = "btnEVENTthree_STATUS_3"
        Me.btnEVENTthree_STATUS_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_3.TabIndex = 103
        Me.btnEVENTthree_STATUS_3.Text = "--"
        Me.btnEVENTthree_STATUS_3.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_4
        '
        Me.btnEVENTthree_STATUS_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_4.Location = New System.Drawing.Point(210, 105)
        Me.btnEVENTthree_STATUS_4.Name = "btnEVENTthree_STATUS_4"
        Me.btnEVENTthree_STATUS_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_4.TabIndex = 102
        Me.btnEVENTthree_STATUS_4.Text = "--"
        Me.btnEVENTthree_STATUS_4.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_5
        '
        Me.btnEVENTthree_STATUS_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_5.Location = New System.Drawing.Point(210, 82)
        Me.btnEVENTthree_STATUS_5.Name = "btnEVENTthree_STATUS_5"
        Me.btnEVENTthree_STATUS_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_5.TabIndex = 101
        Me.btnEVENTthree_STATUS_5.Text = "--"
        Me.btnEVENTthree_STATUS_5.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_6
        '
        Me.btnEVENTthree_STATUS_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_6.Location = New System.Drawing.Point(210, 59)
        Me.btnEVENTthree_STATUS_6.Name = "btnEVENTthree_STATUS_6"
        Me.btnEVENTthree_STATUS_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_6.TabIndex = 100
        Me.btnEVENTthree_STATUS_6.Text = "--"
        Me.btnEVENTthree_STATUS_6.UseVisualStyleBackColor = False
        '
        'btnEVENTthree_STATUS_7
        '
        Me.btnEVENTthree_STATUS_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_STATUS_7.Location = New System.Drawing.Point(210, 36)
        Me.btnEVENTthree_STATUS_7.Name = "btnEVENTthree_STATUS_7"
        Me.btnEVENTthree_STATUS_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_STATUS_7.TabIndex = 99
        Me.btnEVENTthree_STATUS_7.Text = "--"
        Me.btnEVENTthree_STATUS_7.UseVisualStyleBackColor = False
        '
        'btnRead4322
        '
        Me.btnRead4322.Location = New System.Drawing.Point(297, 229)
        Me.btnRead4322.Name = "btnRead4322"
        Me.btnRead4322.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4322.TabIndex = 98
        Me.btnRead4322.Text = "Read"
        Me.btnRead4322.UseVisualStyleBackColor = True
        '
        'btnWrite4322
        '
        Me.btnWrite4322.Location = New System.Drawing.Point(297, 257)
        Me.btnWrite4322.Name = "btnWrite4322"
        Me.btnWrite4322.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4322.TabIndex = 97
        Me.btnWrite4322.Text = "Write"
        Me.btnWrite4322.UseVisualStyleBackColor = True
        '
        'cboEVENTthree_SENSE_7
        '
        Me.cboEVENTthree_SENSE_7.Location = New System.Drawing.Point(283, 36)
        Me.cboEVENTthree_SENSE_7.Name = "cboEVENTthree_SENSE_7"
        Me.cboEVENTthree_SENSE_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_7.TabIndex = 96
        '
        'cboEVENTthree_SENSE_0
        '
        Me.cboEVENTthree_SENSE_0.Location = New System.Drawing.Point(283, 197)
        Me.cboEVENTthree_SENSE_0.Name = "cboEVENTthree_SENSE_0"
        Me.cboEVENTthree_SENSE_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_0.TabIndex = 95
        '
        'cboEVENTthree_SENSE_1
        '
        Me.cboEVENTthree_SENSE_1.Location = New System.Drawing.Point(283, 174)
        Me.cboEVENTthree_SENSE_1.Name = "cboEVENTthree_SENSE_1"
        Me.cboEVENTthree_SENSE_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_1.TabIndex = 94
        '
        'cboEVENTthree_SENSE_2
        '
        Me.cboEVENTthree_SENSE_2.Location = New System.Drawing.Point(283, 151)
        Me.cboEVENTthree_SENSE_2.Name = "cboEVENTthree_SENSE_2"
        Me.cboEVENTthree_SENSE_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_2.TabIndex = 93
        '
        'cboEVENTthree_SENSE_3
        '
        Me.cboEVENTthree_SENSE_3.Location = New System.Drawing.Point(283, 128)
        Me.cboEVENTthree_SENSE_3.Name = "cboEVENTthree_SENSE_3"
        Me.cboEVENTthree_SENSE_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_3.TabIndex = 92
        '
        'cboEVENTthree_SENSE_4
        '
        Me.cboEVENTthree_SENSE_4.Location = New System.Drawing.Point(283, 105)
        Me.cboEVENTthree_SENSE_4.Name = "cboEVENTthree_SENSE_4"
        Me.cboEVENTthree_SENSE_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_4.TabIndex = 91
        '
        'cboEVENTthree_SENSE_5
        '
        Me.cboEVENTthree_SENSE_5.Location = New System.Drawing.Point(283, 82)
        Me.cboEVENTthree_SENSE_5.Name = "cboEVENTthree_SENSE_5"
        Me.cboEVENTthree_SENSE_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_5.TabIndex = 90
        '
        'cboEVENTthree_SENSE_6
        '
        Me.cboEVENTthree_SENSE_6.Location = New System.Drawing.Point(283, 59)
        Me.cboEVENTthree_SENSE_6.Name = "cboEVENTthree_SENSE_6"
        Me.cboEVENTthree_SENSE_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_SENSE_6.TabIndex = 89
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(280, 7)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(73, 26)
        Me.Label145.TabIndex = 88
        Me.Label145.Text = "SENSITIVITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10E2"
        '
        'btnRead370
        '
        Me.btnRead370.Location = New System.Drawing.Point(454, 229)
        Me.btnRead370.Name = "btnRead370"
        Me.btnRead370.Size = New System.Drawing.Size(48, 21)
        Me.btnRead370.TabIndex = 87
        Me.btnRead370.Text = "Read"
        Me.btnRead370.UseVisualStyleBackColor = True
        '
        'btnWrite370
        '
        Me.btnWrite370.Location = New System.Drawing.Point(454, 257)
        Me.btnWrite370.Name = "btnWrite370"
        Me.btnWrite370.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite370.TabIndex = 86
        Me.btnWrite370.Text = "Write"
        Me.btnWrite370.UseVisualStyleBackColor = True
        '
        'cboEVENTthree_PRIO_7
        '
        Me.cboEVENTthree_PRIO_7.Location = New System.Drawing.Point(440, 36)
        Me.cboEVENTthree_PRIO_7.Name = "cboEVENTthree_PRIO_7"
        Me.cboEVENTthree_PRIO_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_7.TabIndex = 85
        '
        'cboEVENTthree_PRIO_0
        '
        Me.cboEVENTthree_PRIO_0.Location = New System.Drawing.Point(440, 197)
        Me.cboEVENTthree_PRIO_0.Name = "cboEVENTthree_PRIO_0"
        Me.cboEVENTthree_PRIO_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_0.TabIndex = 84
        '
        'cboEVENTthree_PRIO_1
        '
        Me.cboEVENTthree_PRIO_1.Location = New System.Drawing.Point(440, 174)
        Me.cboEVENTthree_PRIO_1.Name = "cboEVENTthree_PRIO_1"
        Me.cboEVENTthree_PRIO_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_1.TabIndex = 83
        '
        'cboEVENTthree_PRIO_2
        '
        Me.cboEVENTthree_PRIO_2.Location = New System.Drawing.Point(440, 151)
        Me.cboEVENTthree_PRIO_2.Name = "cboEVENTthree_PRIO_2"
        Me.cboEVENTthree_PRIO_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_2.TabIndex = 82
        '
        'cboEVENTthree_PRIO_3
        '
        Me.cboEVENTthree_PRIO_3.Location = New System.Drawing.Point(440, 128)
        Me.cboEVENTthree_PRIO_3.Name = "cboEVENTthree_PRIO_3"
        Me.cboEVENTthree_PRIO_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_3.TabIndex = 81
        '
        'cboEVENTthree_PRIO_4
        '
        Me.cboEVENTthree_PRIO_4.Location = New System.Drawing.Point(440, 105)
        Me.cboEVENTthree_PRIO_4.Name = "cboEVENTthree_PRIO_4"
        Me.cboEVENTthree_PRIO_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_4.TabIndex = 80
        '
        'cboEVENTthree_PRIO_5
        '
        Me.cboEVENTthree_PRIO_5.Location = New System.Drawing.Point(440, 82)
        Me.cboEVENTthree_PRIO_5.Name = "cboEVENTthree_PRIO_5"
        Me.cboEVENTthree_PRIO_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_5.TabIndex = 79
        '
        'cboEVENTthree_PRIO_6
        '
        Me.cboEVENTthree_PRIO_6.Location = New System.Drawing.Point(440, 59)
        Me.cboEVENTthree_PRIO_6.Name = "cboEVENTthree_PRIO_6"
        Me.cboEVENTthree_PRIO_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_PRIO_6.TabIndex = 78
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(437, 7)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(58, 26)
        Me.Label146.TabIndex = 77
        Me.Label146.Text = "PRIORITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x172"
        '
        'btnRead4290
        '
        Me.btnRead4290.Location = New System.Drawing.Point(376, 229)
        Me.btnRead4290.Name = "btnRead4290"
        Me.btnRead4290.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4290.TabIndex = 76
        Me.btnRead4290.Text = "Read"
        Me.btnRead4290.UseVisualStyleBackColor = True
        '
        'btnWrite4290
        '
        Me.btnWrite4290.Location = New System.Drawing.Point(376, 257)
        Me.btnWrite4290.Name = "btnWrite4290"
        Me.btnWrite4290.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4290.TabIndex = 75
        Me.btnWrite4290.Text = "Write"
        Me.btnWrite4290.UseVisualStyleBackColor = True
        '
        'cboEVENTthree_MASK_7
        '
        Me.cboEVENTthree_MASK_7.Location = New System.Drawing.Point(362, 36)
        Me.cboEVENTthree_MASK_7.Name = "cboEVENTthree_MASK_7"
        Me.cboEVENTthree_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_7.TabIndex = 74
        '
        'cboEVENTthree_MASK_0
        '
        Me.cboEVENTthree_MASK_0.Location = New System.Drawing.Point(362, 197)
        Me.cboEVENTthree_MASK_0.Name = "cboEVENTthree_MASK_0"
        Me.cboEVENTthree_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_0.TabIndex = 73
        '
        'cboEVENTthree_MASK_1
        '
        Me.cboEVENTthree_MASK_1.Location = New System.Drawing.Point(362, 174)
        Me.cboEVENTthree_MASK_1.Name = "cboEVENTthree_MASK_1"
        Me.cboEVENTthree_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_1.TabIndex = 72
        '
        'cboEVENTthree_MASK_2
        '
        Me.cboEVENTthree_MASK_2.Location = New System.Drawing.Point(362, 151)
        Me.cboEVENTthree_MASK_2.Name = "cboEVENTthree_MASK_2"
        Me.cboEVENTthree_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_2.TabIndex = 71
        '
        'cboEVENTthree_MASK_3
        '
        Me.cboEVENTthree_MASK_3.Location = New System.Drawing.Point(362, 128)
        Me.cboEVENTthree_MASK_3.Name = "cboEVENTthree_MASK_3"
        Me.cboEVENTthree_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_3.TabIndex = 70
        '
        'cboEVENTthree_MASK_4
        '
        Me.cboEVENTthree_MASK_4.Location = New System.Drawing.Point(362, 105)
        Me.cboEVENTthree_MASK_4.Name = "cboEVENTthree_MASK_4"
        Me.cboEVENTthree_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_4.TabIndex = 69
        '
        'cboEVENTthree_MASK_5
        '
        Me.cboEVENTthree_MASK_5.Location = New System.Drawing.Point(362, 82)
        Me.cboEVENTthree_MASK_5.Name = "cboEVENTthree_MASK_5"
        Me.cboEVENTthree_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_5.TabIndex = 68
        '
        'cboEVENTthree_MASK_6
        '
        Me.cboEVENTthree_MASK_6.Location = New System.Drawing.Point(362, 59)
        Me.cboEVENTthree_MASK_6.Name = "cboEVENTthree_MASK_6"
        Me.cboEVENTthree_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTthree_MASK_6.TabIndex = 67
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(359, 7)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(59, 26)
        Me.Label147.TabIndex = 66
        Me.Label147.Text = "IRQ MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C2"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(136, 20)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(49, 13)
        Me.Label148.TabIndex = 65
        Me.Label148.Text = "EVENT3"
        '
        'btnRead4162
        '
        Me.btnRead4162.Location = New System.Drawing.Point(143, 229)
        Me.btnRead4162.Name = "btnRead4162"
        Me.btnRead4162.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4162.TabIndex = 49
        Me.btnRead4162.Text = "Read"
        Me.btnRead4162.UseVisualStyleBackColor = True
        '
        'btnWrite4162
        '
        Me.btnWrite4162.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite4162.Name = "btnWrite4162"
        Me.btnWrite4162.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4162.TabIndex = 48
        Me.btnWrite4162.Text = "Wr '1'"
        Me.btnWrite4162.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.btnEVENTthree_IRQ_0)
        Me.Panel35.Controls.Add(Me.TextBox36)
        Me.Panel35.Location = New System.Drawing.Point(5, 196)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(200, 24)
        Me.Panel35.TabIndex = 47
        '
        'btnEVENTthree_IRQ_0
        '
        Me.btnEVENTthree_IRQ_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_0.Name = "btnEVENTthree_IRQ_0"
        Me.btnEVENTthree_IRQ_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_0.TabIndex = 23
        Me.btnEVENTthree_IRQ_0.Text = "--"
        Me.btnEVENTthree_IRQ_0.UseVisualStyleBackColor = False
        '
        'TextBox36
        '
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Location = New System.Drawing.Point(3, 6)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(120, 13)
        Me.TextBox36.TabIndex = 4
        Me.TextBox36.Text = "EVT8: Output short"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.btnEVENTthree_IRQ_1)
        Me.Panel36.Controls.Add(Me.TextBox37)
        Me.Panel36.Location = New System.Drawing.Point(5, 173)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(200, 24)
        Me.Panel36.TabIndex = 46
        '
        'btnEVENTthree_IRQ_1
        '
        Me.btnEVENTthree_IRQ_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_1.Name = "btnEVENTthree_IRQ_1"
        Me.btnEVENTthree_IRQ_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_1.TabIndex = 23
        Me.btnEVENTthree_IRQ_1.Text = "--"
        Me.btnEVENTthree_IRQ_1.UseVisualStyleBackColor = False
        '
        'TextBox37
        '
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Location = New System.Drawing.Point(3, 6)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(120, 13)
        Me.TextBox37.TabIndex = 4
        Me.TextBox37.Text = "EVT9: OC Latched Off"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.btnEVENTthree_IRQ_2)
        Me.Panel37.Controls.Add(Me.TextBox38)
        Me.Panel37.Location = New System.Drawing.Point(5, 150)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(200, 24)
        Me.Panel37.TabIndex = 45
        '
        'btnEVENTthree_IRQ_2
        '
        Me.btnEVENTthree_IRQ_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_2.Name = "btnEVENTthree_IRQ_2"
        Me.btnEVENTthree_IRQ_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_2.TabIndex = 23
        Me.btnEVENTthree_IRQ_2.Text = "--"
        Me.btnEVENTthree_IRQ_2.UseVisualStyleBackColor = False
        '
        'TextBox38
        '
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Location = New System.Drawing.Point(3, 6)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(120, 13)
        Me.TextBox38.TabIndex = 4
        Me.TextBox38.Text = "EVT10: Vo OVP"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.btnEVENTthree_IRQ_3)
        Me.Panel38.Controls.Add(Me.TextBox39)
        Me.Panel38.Location = New System.Drawing.Point(5, 127)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(200, 24)
        Me.Panel38.TabIndex = 44
        '
        'btnEVENTthree_IRQ_3
        '
        Me.btnEVENTthree_IRQ_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_3.Name = "btnEVENTthree_IRQ_3"
        Me.btnEVENTthree_IRQ_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_3.TabIndex = 23
        Me.btnEVENTthree_IRQ_3.Text = "--"
        Me.btnEVENTthree_IRQ_3.UseVisualStyleBackColor = False
        '
        'TextBox39
        '
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Location = New System.Drawing.Point(3, 6)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(120, 13)
        Me.TextBox39.TabIndex = 4
        Me.TextBox39.Text = "EVT11: VDDA UVLO"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.btnEVENTthree_IRQ_4)
        Me.Panel39.Controls.Add(Me.TextBox40)
        Me.Panel39.Location = New System.Drawing.Point(5, 104)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(200, 24)
        Me.Panel39.TabIndex = 39
        '
        'btnEVENTthree_IRQ_4
        '
        Me.btnEVENTthree_IRQ_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_4.Name = "btnEVENTthree_IRQ_4"
        Me.btnEVENTthree_IRQ_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_4.TabIndex = 23
        Me.btnEVENTthree_IRQ_4.Text = "--"
        Me.btnEVENTthree_IRQ_4.UseVisualStyleBackColor = False
        '
        'TextBox40
        '
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Location = New System.Drawing.Point(3, 6)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(120, 13)
        Me.TextBox40.TabIndex = 4
        Me.TextBox40.Text = "EVT12: VDDIO UVLO"
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.btnEVENTthree_IRQ_5)
        Me.Panel40.Controls.Add(Me.TextBox41)
        Me.Panel40.Location = New System.Drawing.Point(5, 81)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(200, 24)
        Me.Panel40.TabIndex = 38
        '
        'btnEVENTthree_IRQ_5
        '
        Me.btnEVENTthree_IRQ_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_5.Name = "btnEVENTthree_IRQ_5"
        Me.btnEVENTthree_IRQ_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_5.TabIndex = 23
        Me.btnEVENTthree_IRQ_5.Text = "--"
        Me.btnEVENTthree_IRQ_5.UseVisualStyleBackColor = False
        '
        'TextBox41
        '
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Location = New System.Drawing.Point(3, 6)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(120, 13)
        Me.TextBox41.TabIndex = 4
        Me.TextBox41.Text = "EVT13: TSD Latch-off"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.btnEVENTthree_IRQ_6)
        Me.Panel41.Controls.Add(Me.TextBox42)
        Me.Panel41.Location = New System.Drawing.Point(5, 58)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(200, 24)
        Me.Panel41.TabIndex = 37
        '
        'btnEVENTthree_IRQ_6
        '
        Me.btnEVENTthree_IRQ_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_6.Name = "btnEVENTthree_IRQ_6"
        Me.btnEVENTthree_IRQ_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_6.TabIndex = 23
        Me.btnEVENTthree_IRQ_6.Text = "--"
        Me.btnEVENTthree_IRQ_6.UseVisualStyleBackColor = False
        '
        'TextBox42
        '
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Location = New System.Drawing.Point(3, 6)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(120, 13)
        Me.TextBox42.TabIndex = 4
        Me.TextBox42.Text = "EVT14: VIN Droop Det"
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.btnEVENTthree_IRQ_7)
        Me.Panel42.Controls.Add(Me.TextBox43)
        Me.Panel42.Location = New System.Drawing.Point(5, 35)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(200, 24)
        Me.Panel42.TabIndex = 36
        '
        'btnEVENTthree_IRQ_7
        '
        Me.btnEVENTthree_IRQ_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTthree_IRQ_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTthree_IRQ_7.Name = "btnEVENTthree_IRQ_7"
        Me.btnEVENTthree_IRQ_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTthree_IRQ_7.TabIndex = 23
        Me.btnEVENTthree_IRQ_7.Text = "--"
        Me.btnEVENTthree_IRQ_7.UseVisualStyleBackColor = False
        '
        'TextBox43
        '
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Location = New System.Drawing.Point(3, 6)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(120, 13)
        Me.TextBox43.TabIndex = 4
        Me.TextBox43.Text = "EVT15: CbC OCP"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox38)
        Me.TabPage20.Controls.Add(Me.GroupBox30)
        Me.TabPage20.Controls.Add(Me.GroupBox29)
        Me.TabPage20.Controls.Add(Me.GroupBox16)
        Me.TabPage20.Controls.Add(Me.GroupBox15)
        Me.TabPage20.Controls.Add(Me.GroupBox7)
        Me.TabPage20.Controls.Add(Me.GroupBox9)
        Me.TabPage20.Controls.Add(Me.GroupBox25)
        Me.TabPage20.Controls.Add(Me.GroupBox14)
        Me.TabPage20.Controls.Add(Me.GroupBox13)
        Me.TabPage20.Controls.Add(Me.GroupBox12)
        Me.TabPage20.Controls.Add(Me.GroupBox4)
        Me.TabPage20.Controls.Add(Me.GroupBox3)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage20.TabIndex = 23
        Me.TabPage20.Text = "Config 1"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label180)
        Me.GroupBox38.Controls.Add(Me.cboOC_Latchoff)
        Me.GroupBox38.Controls.Add(Me.btnRead8208)
        Me.GroupBox38.Controls.Add(Me.btnWrite8208)
        Me.GroupBox38.Location = New System.Drawing.Point(1044, 8)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox38.TabIndex = 89
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "OC Latch (Reg 0x2010)"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(6, 19)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 26)
        Me.Label180.TabIndex = 40
        Me.Label180.Text = "OC latch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "off timer"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboOC_Latchoff
        '
        Me.cboOC_Latchoff.Location = New System.Drawing.Point(78, 19)
        Me.cboOC_Latchoff.Name = "cboOC_Latchoff"
        Me.cboOC_Latchoff.Size = New System.Drawing.Size(71, 21)
        Me.cboOC_Latchoff.TabIndex = 62
        '
        'btnRead8208
        '
        Me.btnRead8208.Location = New System.Drawing.Point(105, 55)
        Me.btnRead8208.Name = "btnRead8208"
        Me.btnRead8208.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8208.TabIndex = 38
        Me.btnRead8208.Text = "Read"
        Me.btnRead8208.UseVisualStyleBackColor = True
        '
        'btnWrite8208
        '
        Me.btnWrite8208.Location = New System.Drawing.Point(10, 55)
        Me.btnWrite8208.Name = "btnWrite8208"
        Me.btnWrite8208.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8208.TabIndex = 37
        Me.btnWrite8208.Text = "Write"
        Me.btnWrite8208.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.cboDVC_SRup)
        Me.GroupBox30.Controls.Add(Me.Label165)
        Me.GroupBox30.Controls.Add(Me.btnRead8203)
        Me.GroupBox30.Controls.Add(Me.btnWrite8203)
        Me.GroupBox30.Controls.Add(Me.cboDVC_SRdn)
        Me.GroupBox30.Controls.Add(Me.Label167)
        Me.GroupBox30.Location = New System.Drawing.Point(1045, 193)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(157, 136)
        Me.GroupBox30.TabIndex = 88
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "DVC Slew (Reg 0x200B)"
        '
        'cboDVC_SRup
        '
        Me.cboDVC_SRup.Location = New System.Drawing.Point(77, 63)
        Me.cboDVC_SRup.Name = "cboDVC_SRup"
        Me.cboDVC_SRup.Size = New System.Drawing.Size(71, 21)
        Me.cboDVC_SRup.TabIndex = 64
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(6, 64)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(56, 26)
        Me.Label165.TabIndex = 40
        Me.Label165.Text = "Slew Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8203
        '
        Me.btnRead8203.Location = New System.Drawing.Point(104, 105)
        Me.btnRead8203.Name = "btnRead8203"
        Me.btnRead8203.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8203.TabIndex = 38
        Me.btnRead8203.Text = "Read"
        Me.btnRead8203.UseVisualStyleBackColor = True
        '
        'btnWrite8203
        '
        Me.btnWrite8203.Location = New System.Drawing.Point(9, 105)
        Me.btnWrite8203.Name = "btnWrite8203"
        Me.btnWrite8203.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8203.TabIndex = 37
        Me.btnWrite8203.Text = "Write"
        Me.btnWrite8203.UseVisualStyleBackColor = True
        '
        'cboDVC_SRdn
        '
        Me.cboDVC_SRdn.Location = New System.Drawing.Point(77, 29)
        Me.cboDVC_SRdn.Name = "cboDVC_SRdn"
        Me.cboDVC_SRdn.Size = New System.Drawing.Size(71, 21)
        Me.cboDVC_SRdn.TabIndex = 63
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(6, 29)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(56, 26)
        Me.Label167.TabIndex = 10
        Me.Label167.Text = "Slew Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Down"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.cboISL_blanking)
        Me.GroupBox29.Controls.Add(Me.Label161)
        Me.GroupBox29.Controls.Add(Me.cboISH_blanking)
        Me.GroupBox29.Controls.Add(Me.Label162)
        Me.GroupBox29.Controls.Add(Me.btnRead8202)
        Me.GroupBox29.Controls.Add(Me.btnWrite8202)
        Me.GroupBox29.Controls.Add(Me.cboOCP_hitrate)
        Me.GroupBox29.Controls.Add(Me.Label164)
        Me.GroupBox29.Location = New System.Drawing.Point(762, 149)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(160, 180)
        Me.GroupBox29.TabIndex = 87
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Blanking, OCP (Reg 0x200A)"
        '
        'cboISL_blanking
        '
        Me.cboISL_blanking.Location = New System.Drawing.Point(68, 100)
        Me.cboISL_blanking.Name = "cboISL_blanking"
        Me.cboISL_blanking.Size = New System.Drawing.Size(71, 21)
        Me.cboISL_blanking.TabIndex = 66
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 103)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(48, 26)
        Me.Label161.TabIndex = 65
        Me.Label161.Text = "ISL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blanking"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboISH_blanking
        '
        Me.cboISH_blanking.Location = New System.Drawing.Point(68, 64)
        Me.cboISH_blanking.Name = "cboISH_blanking"
        Me.cboISH_blanking.Size = New System.Drawing.Size(71, 21)
        Me.cboISH_blanking.TabIndex = 64
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 64)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(48, 26)
        Me.Label162.TabIndex = 40
        Me.Label162.Text = "ISH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blanking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead8202
        '
        Me.btnRead8202.Location = New System.Drawing.Point(96, 149)
        Me.btnRead8202.Name = "btnRead8202"
        Me.btnRead8202.Size = New System.Drawing.Size(44, 21)
        Me.btnRead8202.TabIndex = 38
        Me.btnRead8202.Text = "Read"
        Me.btnRead8202.UseVisualStyleBackColor = True
        '
        'btnWrite8202
        '
        Me.btnWrite8202.Location = New System.Drawing.Point(9, 149)
        Me.btnWrite8202.Name = "btnWrite8202"
        Me.btnWrite8202.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite8202.TabIndex = 37
        Me.btnWrite8202.Text = "Write"
        Me.btnWrite8202.UseVisualStyleBackColor = True
        '
        'cboOCP_hitrate
        '
        Me.cboOCP_hitrate.Location = New System.Drawing.Point(68, 29)
        Me.cboOCP_hitrate.Name = "cboOCP_hitrate"
        Me.cboOCP_hitrate.Size = New System.Drawing.Size(71, 21)
        Me.cboOCP_hitrate.TabIndex = 63
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(6, 29)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(46, 26)
        Me.Label164.TabIndex = 10
        Me.Label164.Text = "OCP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hit Rate"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label158)
        Me.GroupBox16.Controls.Add(Me.cboISL_OC)
        Me.GroupBox16.Controls.Add(Me.btnRead8204)
    End Sub
End Class
