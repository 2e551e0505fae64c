Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.gboxSPMIevent.Controls.Add(Panel21)
        Me.gboxSPMIevent.Controls.Add(Panel20)
        Me.gboxSPMIevent.Controls.Add(Panel19)
        Me.gboxSPMIevent.Controls.Add(Panel29)
        Me.gboxSPMIevent.Location = New System.Drawing.Point(1003, 18)
        Me.gboxSPMIevent.Name = "gboxSPMIevent"
        Me.gboxSPMIevent.Size = New System.Drawing.Size(280, 313)
        Me.gboxSPMIevent.TabIndex = 43
        Me.gboxSPMIevent.TabStop = False
        Me.gboxSPMIevent.Text = "SPMI Group Error Event (Reg 0x162~3)"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(137, 292)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(54, 13)
        Me.Label141.TabIndex = 113
        Me.Label141.Text = "Quick Set"
        '
        'cboSPMIerror_MASK_quickset
        '
        Me.cboSPMIerror_MASK_quickset.Location = New System.Drawing.Point(204, 284)
        Me.cboSPMIerror_MASK_quickset.Name = "cboSPMIerror_MASK_quickset"
        Me.cboSPMIerror_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_quickset.TabIndex = 110
        '
        'btnRead355
        '
        Me.btnRead355.Location = New System.Drawing.Point(221, 229)
        Me.btnRead355.Name = "btnRead355"
        Me.btnRead355.Size = New System.Drawing.Size(48, 21)
        Me.btnRead355.TabIndex = 76
        Me.btnRead355.Text = "Read"
        Me.btnRead355.UseVisualStyleBackColor = True
        '
        'btnWrite355
        '
        Me.btnWrite355.Location = New System.Drawing.Point(221, 257)
        Me.btnWrite355.Name = "btnWrite355"
        Me.btnWrite355.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite355.TabIndex = 75
        Me.btnWrite355.Text = "Write"
        Me.btnWrite355.UseVisualStyleBackColor = True
        '
        'cboSPMIerror_MASK_7
        '
        Me.cboSPMIerror_MASK_7.Location = New System.Drawing.Point(207, 36)
        Me.cboSPMIerror_MASK_7.Name = "cboSPMIerror_MASK_7"
        Me.cboSPMIerror_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_7.TabIndex = 74
        '
        'cboSPMIerror_MASK_0
        '
        Me.cboSPMIerror_MASK_0.Location = New System.Drawing.Point(207, 197)
        Me.cboSPMIerror_MASK_0.Name = "cboSPMIerror_MASK_0"
        Me.cboSPMIerror_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_0.TabIndex = 73
        '
        'cboSPMIerror_MASK_1
        '
        Me.cboSPMIerror_MASK_1.Location = New System.Drawing.Point(207, 174)
        Me.cboSPMIerror_MASK_1.Name = "cboSPMIerror_MASK_1"
        Me.cboSPMIerror_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_1.TabIndex = 72
        '
        'cboSPMIerror_MASK_2
        '
        Me.cboSPMIerror_MASK_2.Location = New System.Drawing.Point(207, 151)
        Me.cboSPMIerror_MASK_2.Name = "cboSPMIerror_MASK_2"
        Me.cboSPMIerror_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_2.TabIndex = 71
        '
        'cboSPMIerror_MASK_3
        '
        Me.cboSPMIerror_MASK_3.Location = New System.Drawing.Point(207, 128)
        Me.cboSPMIerror_MASK_3.Name = "cboSPMIerror_MASK_3"
        Me.cboSPMIerror_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_3.TabIndex = 70
        '
        'cboSPMIerror_MASK_4
        '
        Me.cboSPMIerror_MASK_4.Location = New System.Drawing.Point(207, 105)
        Me.cboSPMIerror_MASK_4.Name = "cboSPMIerror_MASK_4"
        Me.cboSPMIerror_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_4.TabIndex = 69
        '
        'cboSPMIerror_MASK_5
        '
        Me.cboSPMIerror_MASK_5.Location = New System.Drawing.Point(207, 82)
        Me.cboSPMIerror_MASK_5.Name = "cboSPMIerror_MASK_5"
        Me.cboSPMIerror_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_5.TabIndex = 68
        '
        'cboSPMIerror_MASK_6
        '
        Me.cboSPMIerror_MASK_6.Location = New System.Drawing.Point(207, 59)
        Me.cboSPMIerror_MASK_6.Name = "cboSPMIerror_MASK_6"
        Me.cboSPMIerror_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboSPMIerror_MASK_6.TabIndex = 67
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(204, 20)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(69, 13)
        Me.Label132.TabIndex = 66
        Me.Label132.Text = "MASK 0x163"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(115, 20)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(82, 13)
        Me.Label131.TabIndex = 65
        Me.Label131.Text = "STATUS 0x162"
        '
        'btnRead354
        '
        Me.btnRead354.Location = New System.Drawing.Point(143, 229)
        Me.btnRead354.Name = "btnRead354"
        Me.btnRead354.Size = New System.Drawing.Size(48, 21)
        Me.btnRead354.TabIndex = 49
        Me.btnRead354.Text = "Read"
        Me.btnRead354.UseVisualStyleBackColor = True
        '
        'btnWrite354
        '
        Me.btnWrite354.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite354.Name = "btnWrite354"
        Me.btnWrite354.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite354.TabIndex = 48
        Me.btnWrite354.Text = "Wr '1'"
        Me.btnWrite354.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(btnSPMIerror_STATUS_0)
        Me.Panel23.Controls.Add(TextBox24)
        Me.Panel23.Location = New System.Drawing.Point(5, 196)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(200, 24)
        Me.Panel23.TabIndex = 47
        '
        'btnSPMIerror_STATUS_0
        '
        Me.btnSPMIerror_STATUS_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_0.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_0.Name = "btnSPMIerror_STATUS_0"
        Me.btnSPMIerror_STATUS_0.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_0.TabIndex = 23
        Me.btnSPMIerror_STATUS_0.Text = "--"
        Me.btnSPMIerror_STATUS_0.UseVisualStyleBackColor = False
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Location = New System.Drawing.Point(3, 6)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(120, 13)
        Me.TextBox24.TabIndex = 4
        Me.TextBox24.Text = "SPMI Protocol"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(btnSPMIerror_STATUS_1)
        Me.Panel25.Controls.Add(TextBox26)
        Me.Panel25.Location = New System.Drawing.Point(5, 173)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(200, 24)
        Me.Panel25.TabIndex = 46
        '
        'btnSPMIerror_STATUS_1
        '
        Me.btnSPMIerror_STATUS_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_1.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_1.Name = "btnSPMIerror_STATUS_1"
        Me.btnSPMIerror_STATUS_1.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_1.TabIndex = 23
        Me.btnSPMIerror_STATUS_1.Text = "--"
        Me.btnSPMIerror_STATUS_1.UseVisualStyleBackColor = False
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Location = New System.Drawing.Point(3, 6)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(120, 13)
        Me.TextBox26.TabIndex = 4
        Me.TextBox26.Text = "DATA Parity"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(btnSPMIerror_STATUS_2)
        Me.Panel24.Controls.Add(TextBox25)
        Me.Panel24.Location = New System.Drawing.Point(5, 150)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(200, 24)
        Me.Panel24.TabIndex = 45
        '
        'btnSPMIerror_STATUS_2
        '
        Me.btnSPMIerror_STATUS_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_2.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_2.Name = "btnSPMIerror_STATUS_2"
        Me.btnSPMIerror_STATUS_2.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_2.TabIndex = 23
        Me.btnSPMIerror_STATUS_2.Text = "--"
        Me.btnSPMIerror_STATUS_2.UseVisualStyleBackColor = False
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Location = New System.Drawing.Point(3, 6)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(120, 13)
        Me.TextBox25.TabIndex = 4
        Me.TextBox25.Text = "ADDR Parity"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(btnSPMIerror_STATUS_3)
        Me.Panel26.Controls.Add(TextBox27)
        Me.Panel26.Location = New System.Drawing.Point(5, 127)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(200, 24)
        Me.Panel26.TabIndex = 44
        '
        'btnSPMIerror_STATUS_3
        '
        Me.btnSPMIerror_STATUS_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_3.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_3.Name = "btnSPMIerror_STATUS_3"
        Me.btnSPMIerror_STATUS_3.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_3.TabIndex = 23
        Me.btnSPMIerror_STATUS_3.Text = "--"
        Me.btnSPMIerror_STATUS_3.UseVisualStyleBackColor = False
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Location = New System.Drawing.Point(3, 6)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(120, 13)
        Me.TextBox27.TabIndex = 4
        Me.TextBox27.Text = "CMD Parity"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(btnSPMIerror_STATUS_4)
        Me.Panel21.Controls.Add(TextBox16)
        Me.Panel21.Location = New System.Drawing.Point(5, 104)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(200, 24)
        Me.Panel21.TabIndex = 39
        '
        'btnSPMIerror_STATUS_4
        '
        Me.btnSPMIerror_STATUS_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_4.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_4.Name = "btnSPMIerror_STATUS_4"
        Me.btnSPMIerror_STATUS_4.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_4.TabIndex = 23
        Me.btnSPMIerror_STATUS_4.Text = "--"
        Me.btnSPMIerror_STATUS_4.UseVisualStyleBackColor = False
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Location = New System.Drawing.Point(3, 6)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(120, 13)
        Me.TextBox16.TabIndex = 4
        Me.TextBox16.Text = "Unknown CMD"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(btnSPMIerror_STATUS_5)
        Me.Panel20.Controls.Add(TextBox15)
        Me.Panel20.Location = New System.Drawing.Point(5, 81)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(200, 24)
        Me.Panel20.TabIndex = 38
        '
        'btnSPMIerror_STATUS_5
        '
        Me.btnSPMIerror_STATUS_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_5.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_5.Name = "btnSPMIerror_STATUS_5"
        Me.btnSPMIerror_STATUS_5.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_5.TabIndex = 23
        Me.btnSPMIerror_STATUS_5.Text = "--"
        Me.btnSPMIerror_STATUS_5.UseVisualStyleBackColor = False
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Location = New System.Drawing.Point(3, 6)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(120, 13)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.Text = "NACK on MWRITE"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(btnSPMIerror_STATUS_6)
        Me.Panel19.Controls.Add(TextBox12)
        Me.Panel19.Location = New System.Drawing.Point(5, 58)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(200, 24)
        Me.Panel19.TabIndex = 37
        '
        'btnSPMIerror_STATUS_6
        '
        Me.btnSPMIerror_STATUS_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_6.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_6.Name = "btnSPMIerror_STATUS_6"
        Me.btnSPMIerror_STATUS_6.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_6.TabIndex = 23
        Me.btnSPMIerror_STATUS_6.Text = "--"
        Me.btnSPMIerror_STATUS_6.UseVisualStyleBackColor = False
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Location = New System.Drawing.Point(3, 6)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(120, 13)
        Me.TextBox12.TabIndex = 4
        Me.TextBox12.Text = "RCS Transaction Start"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(btnSPMIerror_STATUS_7)
        Me.Panel29.Controls.Add(TextBox30)
        Me.Panel29.Location = New System.Drawing.Point(5, 35)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(200, 24)
        Me.Panel29.TabIndex = 36
        '
        'btnSPMIerror_STATUS_7
        '
        Me.btnSPMIerror_STATUS_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnSPMIerror_STATUS_7.Location = New System.Drawing.Point(129, 1)
        Me.btnSPMIerror_STATUS_7.Name = "btnSPMIerror_STATUS_7"
        Me.btnSPMIerror_STATUS_7.Size = New System.Drawing.Size(63, 22)
        Me.btnSPMIerror_STATUS_7.TabIndex = 23
        Me.btnSPMIerror_STATUS_7.Text = "--"
        Me.btnSPMIerror_STATUS_7.UseVisualStyleBackColor = False
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Location = New System.Drawing.Point(3, 6)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(120, 13)
        Me.TextBox30.TabIndex = 4
        Me.TextBox30.Text = "ARB"
        '
        'gboxEVENT5
        '
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_quickset)
        Me.gboxEVENT5.Controls.Add(btnRead4289)
        Me.gboxEVENT5.Controls.Add(btnWrite4289)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_7)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_0)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_1)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_2)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_3)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_4)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_5)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_MASK_6)
        Me.gboxEVENT5.Controls.Add(Label98)
        Me.gboxEVENT5.Controls.Add(btnRead398)
        Me.gboxEVENT5.Controls.Add(btnWrite398)
        Me.gboxEVENT5.Controls.Add(Label8)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_quickset)
        Me.gboxEVENT5.Controls.Add(btnRead395)
        Me.gboxEVENT5.Controls.Add(btnWrite395)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_7)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_0)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_1)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_2)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_3)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_4)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_5)
        Me.gboxEVENT5.Controls.Add(cboEVENTfive_PRIO_6)
        Me.gboxEVENT5.Controls.Add(Label11)
        Me.gboxEVENT5.Controls.Add(Label15)
        Me.gboxEVENT5.Controls.Add(btnRead4164)
        Me.gboxEVENT5.Controls.Add(btnWrite4164)
        Me.gboxEVENT5.Controls.Add(Panel59)
        Me.gboxEVENT5.Controls.Add(Panel60)
        Me.gboxEVENT5.Controls.Add(Panel61)
        Me.gboxEVENT5.Controls.Add(Panel62)
        Me.gboxEVENT5.Controls.Add(Panel63)
        Me.gboxEVENT5.Controls.Add(Panel64)
        Me.gboxEVENT5.Controls.Add(Panel65)
        Me.gboxEVENT5.Controls.Add(Panel66)
        Me.gboxEVENT5.Location = New System.Drawing.Point(597, 18)
        Me.gboxEVENT5.Name = "gboxEVENT5"
        Me.gboxEVENT5.Size = New System.Drawing.Size(400, 313)
        Me.gboxEVENT5.TabIndex = 42
        Me.gboxEVENT5.TabStop = False
        Me.gboxEVENT5.Text = "EVENT 5 (Reg 0x1044)"
        '
        'cboEVENTfive_MASK_quickset
        '
        Me.cboEVENTfive_MASK_quickset.Location = New System.Drawing.Point(215, 284)
        Me.cboEVENTfive_MASK_quickset.Name = "cboEVENTfive_MASK_quickset"
        Me.cboEVENTfive_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_quickset.TabIndex = 127
        '
        'btnRead4289
        '
        Me.btnRead4289.Location = New System.Drawing.Point(229, 229)
        Me.btnRead4289.Name = "btnRead4289"
        Me.btnRead4289.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4289.TabIndex = 126
        Me.btnRead4289.Text = "Read"
        Me.btnRead4289.UseVisualStyleBackColor = True
        '
        'btnWrite4289
        '
        Me.btnWrite4289.Location = New System.Drawing.Point(229, 257)
        Me.btnWrite4289.Name = "btnWrite4289"
        Me.btnWrite4289.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4289.TabIndex = 125
        Me.btnWrite4289.Text = "Write"
        Me.btnWrite4289.UseVisualStyleBackColor = True
        '
        'cboEVENTfive_MASK_7
        '
        Me.cboEVENTfive_MASK_7.Location = New System.Drawing.Point(215, 36)
        Me.cboEVENTfive_MASK_7.Name = "cboEVENTfive_MASK_7"
        Me.cboEVENTfive_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_7.TabIndex = 124
        '
        'cboEVENTfive_MASK_0
        '
        Me.cboEVENTfive_MASK_0.Location = New System.Drawing.Point(215, 197)
        Me.cboEVENTfive_MASK_0.Name = "cboEVENTfive_MASK_0"
        Me.cboEVENTfive_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_0.TabIndex = 123
        '
        'cboEVENTfive_MASK_1
        '
        Me.cboEVENTfive_MASK_1.Location = New System.Drawing.Point(215, 174)
        Me.cboEVENTfive_MASK_1.Name = "cboEVENTfive_MASK_1"
        Me.cboEVENTfive_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_1.TabIndex = 122
        '
        'cboEVENTfive_MASK_2
        '
        Me.cboEVENTfive_MASK_2.Location = New System.Drawing.Point(215, 151)
        Me.cboEVENTfive_MASK_2.Name = "cboEVENTfive_MASK_2"
        Me.cboEVENTfive_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_2.TabIndex = 121
        '
        'cboEVENTfive_MASK_3
        '
        Me.cboEVENTfive_MASK_3.Location = New System.Drawing.Point(215, 128)
        Me.cboEVENTfive_MASK_3.Name = "cboEVENTfive_MASK_3"
        Me.cboEVENTfive_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_3.TabIndex = 120
        '
        'cboEVENTfive_MASK_4
        '
        Me.cboEVENTfive_MASK_4.Location = New System.Drawing.Point(215, 105)
        Me.cboEVENTfive_MASK_4.Name = "cboEVENTfive_MASK_4"
        Me.cboEVENTfive_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_4.TabIndex = 119
        '
        'cboEVENTfive_MASK_5
        '
        Me.cboEVENTfive_MASK_5.Location = New System.Drawing.Point(215, 82)
        Me.cboEVENTfive_MASK_5.Name = "cboEVENTfive_MASK_5"
        Me.cboEVENTfive_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_5.TabIndex = 118
        '
        'cboEVENTfive_MASK_6
        '
        Me.cboEVENTfive_MASK_6.Location = New System.Drawing.Point(215, 59)
        Me.cboEVENTfive_MASK_6.Name = "cboEVENTfive_MASK_6"
        Me.cboEVENTfive_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_MASK_6.TabIndex = 117
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(212, 7)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 26)
        Me.Label98.TabIndex = 116
        Me.Label98.Text = "IRQ MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C1"
        '
        'btnRead398
        '
        Me.btnRead398.Location = New System.Drawing.Point(294, 229)
        Me.btnRead398.Name = "btnRead398"
        Me.btnRead398.Size = New System.Drawing.Size(45, 21)
        Me.btnRead398.TabIndex = 115
        Me.btnRead398.Text = "R18E"
        Me.btnRead398.UseVisualStyleBackColor = True
        '
        'btnWrite398
        '
        Me.btnWrite398.Location = New System.Drawing.Point(344, 229)
        Me.btnWrite398.Name = "btnWrite398"
        Me.btnWrite398.Size = New System.Drawing.Size(45, 21)
        Me.btnWrite398.TabIndex = 114
        Me.btnWrite398.Text = "W18E"
        Me.btnWrite398.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(137, 292)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Quick Set"
        '
        'cboEVENTfive_PRIO_quickset
        '
        Me.cboEVENTfive_PRIO_quickset.Location = New System.Drawing.Point(294, 284)
        Me.cboEVENTfive_PRIO_quickset.Name = "cboEVENTfive_PRIO_quickset"
        Me.cboEVENTfive_PRIO_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_quickset.TabIndex = 110
        '
        'btnRead395
        '
        Me.btnRead395.Location = New System.Drawing.Point(294, 257)
        Me.btnRead395.Name = "btnRead395"
        Me.btnRead395.Size = New System.Drawing.Size(45, 21)
        Me.btnRead395.TabIndex = 76
        Me.btnRead395.Text = "R18B"
        Me.btnRead395.UseVisualStyleBackColor = True
        '
        'btnWrite395
        '
        Me.btnWrite395.Location = New System.Drawing.Point(344, 257)
        Me.btnWrite395.Name = "btnWrite395"
        Me.btnWrite395.Size = New System.Drawing.Size(45, 21)
        Me.btnWrite395.TabIndex = 75
        Me.btnWrite395.Text = "W18B"
        Me.btnWrite395.UseVisualStyleBackColor = True
        '
        'cboEVENTfive_PRIO_7
        '
        Me.cboEVENTfive_PRIO_7.Location = New System.Drawing.Point(294, 36)
        Me.cboEVENTfive_PRIO_7.Name = "cboEVENTfive_PRIO_7"
        Me.cboEVENTfive_PRIO_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_7.TabIndex = 74
        '
        'cboEVENTfive_PRIO_0
        '
        Me.cboEVENTfive_PRIO_0.Location = New System.Drawing.Point(294, 197)
        Me.cboEVENTfive_PRIO_0.Name = "cboEVENTfive_PRIO_0"
        Me.cboEVENTfive_PRIO_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_0.TabIndex = 73
        '
        'cboEVENTfive_PRIO_1
        '
        Me.cboEVENTfive_PRIO_1.Location = New System.Drawing.Point(294, 174)
        Me.cboEVENTfive_PRIO_1.Name = "cboEVENTfive_PRIO_1"
        Me.cboEVENTfive_PRIO_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_1.TabIndex = 72
        '
        'cboEVENTfive_PRIO_2
        '
        Me.cboEVENTfive_PRIO_2.Location = New System.Drawing.Point(294, 151)
        Me.cboEVENTfive_PRIO_2.Name = "cboEVENTfive_PRIO_2"
        Me.cboEVENTfive_PRIO_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_2.TabIndex = 71
        '
        'cboEVENTfive_PRIO_3
        '
        Me.cboEVENTfive_PRIO_3.Location = New System.Drawing.Point(294, 128)
        Me.cboEVENTfive_PRIO_3.Name = "cboEVENTfive_PRIO_3"
        Me.cboEVENTfive_PRIO_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_3.TabIndex = 70
        '
        'cboEVENTfive_PRIO_4
        '
        Me.cboEVENTfive_PRIO_4.Location = New System.Drawing.Point(294, 105)
        Me.cboEVENTfive_PRIO_4.Name = "cboEVENTfive_PRIO_4"
        Me.cboEVENTfive_PRIO_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_4.TabIndex = 69
        '
        'cboEVENTfive_PRIO_5
        '
        Me.cboEVENTfive_PRIO_5.Location = New System.Drawing.Point(294, 82)
        Me.cboEVENTfive_PRIO_5.Name = "cboEVENTfive_PRIO_5"
        Me.cboEVENTfive_PRIO_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_5.TabIndex = 68
        '
        'cboEVENTfive_PRIO_6
        '
        Me.cboEVENTfive_PRIO_6.Location = New System.Drawing.Point(294, 59)
        Me.cboEVENTfive_PRIO_6.Name = "cboEVENTfive_PRIO_6"
        Me.cboEVENTfive_PRIO_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTfive_PRIO_6.TabIndex = 67
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(291, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 26)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "PRIORITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x18E/18B"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(137, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "EVENT 5"
        '
        'btnRead4164
        '
        Me.btnRead4164.Location = New System.Drawing.Point(143, 229)
        Me.btnRead4164.Name = "btnRead4164"
        Me.btnRead4164.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4164.TabIndex = 49
        Me.btnRead4164.Text = "Read"
        Me.btnRead4164.UseVisualStyleBackColor = True
        '
        'btnWrite4164
        '
        Me.btnWrite4164.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite4164.Name = "btnWrite4164"
        Me.btnWrite4164.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4164.TabIndex = 48
        Me.btnWrite4164.Text = "Wr '1'"
        Me.btnWrite4164.UseVisualStyleBackColor = True
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(btnEVENTfive_IRQ_0)
        Me.Panel59.Controls.Add(TextBox60)
        Me.Panel59.Location = New System.Drawing.Point(5, 196)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(200, 24)
        Me.Panel59.TabIndex = 47
        '
        'btnEVENTfive_IRQ_0
        '
        Me.btnEVENTfive_IRQ_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_0.Name = "btnEVENTfive_IRQ_0"
        Me.btnEVENTfive_IRQ_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_0.TabIndex = 23
        Me.btnEVENTfive_IRQ_0.Text = "--"
        Me.btnEVENTfive_IRQ_0.UseVisualStyleBackColor = False
        '
        'TextBox60
        '
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Location = New System.Drawing.Point(3, 6)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(120, 13)
        Me.TextBox60.TabIndex = 4
        Me.TextBox60.Text = "EVT208+: PD DVC Done"
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(btnEVENTfive_IRQ_1)
        Me.Panel60.Controls.Add(TextBox61)
        Me.Panel60.Location = New System.Drawing.Point(5, 173)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(200, 24)
        Me.Panel60.TabIndex = 46
        '
        'btnEVENTfive_IRQ_1
        '
        Me.btnEVENTfive_IRQ_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_1.Name = "btnEVENTfive_IRQ_1"
        Me.btnEVENTfive_IRQ_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_1.TabIndex = 23
        Me.btnEVENTfive_IRQ_1.Text = "--"
        Me.btnEVENTfive_IRQ_1.UseVisualStyleBackColor = False
        '
        'TextBox61
        '
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Location = New System.Drawing.Point(3, 6)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(120, 13)
        Me.TextBox61.TabIndex = 4
        Me.TextBox61.Text = "EVT239: PD DVC Error"
        '
        'Panel61
        '
        Me.Panel61.Controls.Add(btnEVENTfive_IRQ_2)
        Me.Panel61.Controls.Add(TextBox62)
        Me.Panel61.Location = New System.Drawing.Point(5, 150)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(200, 24)
        Me.Panel61.TabIndex = 45
        '
        'btnEVENTfive_IRQ_2
        '
        Me.btnEVENTfive_IRQ_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_2.Name = "btnEVENTfive_IRQ_2"
        Me.btnEVENTfive_IRQ_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_2.TabIndex = 23
        Me.btnEVENTfive_IRQ_2.Text = "--"
        Me.btnEVENTfive_IRQ_2.UseVisualStyleBackColor = False
        '
        'TextBox62
        '
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Location = New System.Drawing.Point(3, 6)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(120, 13)
        Me.TextBox62.TabIndex = 4
        Me.TextBox62.Text = "not implemented"
        '
        'Panel62
        '
        Me.Panel62.Controls.Add(btnEVENTfive_IRQ_3)
        Me.Panel62.Controls.Add(TextBox63)
        Me.Panel62.Location = New System.Drawing.Point(5, 127)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(200, 24)
        Me.Panel62.TabIndex = 44
        '
        'btnEVENTfive_IRQ_3
        '
        Me.btnEVENTfive_IRQ_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_3.Name = "btnEVENTfive_IRQ_3"
        Me.btnEVENTfive_IRQ_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_3.TabIndex = 23
        Me.btnEVENTfive_IRQ_3.Text = "--"
        Me.btnEVENTfive_IRQ_3.UseVisualStyleBackColor = False
        '
        'TextBox63
        '
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Location = New System.Drawing.Point(3, 6)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(120, 13)
        Me.TextBox63.TabIndex = 4
        Me.TextBox63.Text = "not implemented"
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(btnEVENTfive_IRQ_4)
        Me.Panel63.Controls.Add(TextBox64)
        Me.Panel63.Location = New System.Drawing.Point(5, 104)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(200, 24)
        Me.Panel63.TabIndex = 39
        '
        'btnEVENTfive_IRQ_4
        '
        Me.btnEVENTfive_IRQ_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_4.Name = "btnEVENTfive_IRQ_4"
        Me.btnEVENTfive_IRQ_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_4.TabIndex = 23
        Me.btnEVENTfive_IRQ_4.Text = "--"
        Me.btnEVENTfive_IRQ_4.UseVisualStyleBackColor = False
        '
        'TextBox64
        '
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Location = New System.Drawing.Point(3, 6)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(120, 13)
        Me.TextBox64.TabIndex = 4
        Me.TextBox64.Text = "not implemented"
        '
        'Panel64
        '
        Me.Panel64.Controls.Add(btnEVENTfive_IRQ_5)
        Me.Panel64.Controls.Add(TextBox65)
        Me.Panel64.Location = New System.Drawing.Point(5, 81)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(200, 24)
        Me.Panel64.TabIndex = 38
        '
        'btnEVENTfive_IRQ_5
        '
        Me.btnEVENTfive_IRQ_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_5.Name = "btnEVENTfive_IRQ_5"
        Me.btnEVENTfive_IRQ_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_5.TabIndex = 23
        Me.btnEVENTfive_IRQ_5.Text = "--"
        Me.btnEVENTfive_IRQ_5.UseVisualStyleBackColor = False
        '
        'TextBox65
        '
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Location = New System.Drawing.Point(3, 6)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(120, 13)
        Me.TextBox65.TabIndex = 4
        Me.TextBox65.Text = "not implemented"
        '
        'Panel65
        '
        Me.Panel65.Controls.Add(btnEVENTfive_IRQ_6)
        Me.Panel65.Controls.Add(TextBox66)
        Me.Panel65.Location = New System.Drawing.Point(5, 58)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(200, 24)
        Me.Panel65.TabIndex = 37
        '
        'btnEVENTfive_IRQ_6
        '
        Me.btnEVENTfive_IRQ_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_6.Name = "btnEVENTfive_IRQ_6"
        Me.btnEVENTfive_IRQ_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_6.TabIndex = 23
        Me.btnEVENTfive_IRQ_6.Text = "--"
        Me.btnEVENTfive_IRQ_6.UseVisualStyleBackColor = False
        '
        'TextBox66
        '
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Location = New System.Drawing.Point(3, 6)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(120, 13)
        Me.TextBox66.TabIndex = 4
        Me.TextBox66.Text = "not implemented"
        '
        'Panel66
        '
        Me.Panel66.Controls.Add(btnEVENTfive_IRQ_7)
        Me.Panel66.Controls.Add(TextBox67)
        Me.Panel66.Location = New System.Drawing.Point(5, 35)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(200, 24)
        Me.Panel66.TabIndex = 36
        '
        'btnEVENTfive_IRQ_7
        '
        Me.btnEVENTfive_IRQ_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTfive_IRQ_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEVENTfive_IRQ_7.Name = "btnEVENTfive_IRQ_7"
        Me.btnEVENTfive_IRQ_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTfive_IRQ_7.TabIndex = 23
        Me.btnEVENTfive_IRQ_7.Text = "--"
        Me.btnEVENTfive_IRQ_7.UseVisualStyleBackColor = False
        '
        'TextBox67
        '
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Location = New System.Drawing.Point(3, 6)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(120, 13)
        Me.TextBox67.TabIndex = 4
        Me.TextBox67.Text = "not implemented"
        '
        'gboxEVENT1
        '
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_quickset)
        Me.gboxEVENT1.Controls.Add(btnRead4292)
        Me.gboxEVENT1.Controls.Add(btnWrite4292)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_7)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_0)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_1)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_2)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_3)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_4)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_5)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_FAULT_6)
        Me.gboxEVENT1.Controls.Add(Label140)
        Me.gboxEVENT1.Controls.Add(Label139)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_quickset)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_quickset)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_quickset)
        Me.gboxEVENT1.Controls.Add(btnRead4224)
        Me.gboxEVENT1.Controls.Add(Label138)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_0)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_1)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_2)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_3)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_4)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_5)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_6)
        Me.gboxEVENT1.Controls.Add(btnEVENTone_STATUS_7)
        Me.gboxEVENT1.Controls.Add(btnRead4320)
        Me.gboxEVENT1.Controls.Add(btnWrite4320)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_7)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_0)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_1)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_2)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_3)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_4)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_5)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_SENSE_6)
        Me.gboxEVENT1.Controls.Add(Label137)
        Me.gboxEVENT1.Controls.Add(btnRead369)
        Me.gboxEVENT1.Controls.Add(btnWrite369)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_7)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_0)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_1)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_2)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_3)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_4)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_5)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_PRIO_6)
        Me.gboxEVENT1.Controls.Add(Label136)
        Me.gboxEVENT1.Controls.Add(btnRead4288)
        Me.gboxEVENT1.Controls.Add(btnWrite4288)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_7)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_0)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_1)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_2)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_3)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_4)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_5)
        Me.gboxEVENT1.Controls.Add(cboEVENTone_MASK_6)
        Me.gboxEVENT1.Controls.Add(Label134)
        Me.gboxEVENT1.Controls.Add(Label135)
        Me.gboxEVENT1.Controls.Add(btnRead4160)
        Me.gboxEVENT1.Controls.Add(btnWrite4160)
        Me.gboxEVENT1.Controls.Add(Panel22)
        Me.gboxEVENT1.Controls.Add(Panel27)
        Me.gboxEVENT1.Controls.Add(Panel28)
        Me.gboxEVENT1.Controls.Add(Panel30)
        Me.gboxEVENT1.Controls.Add(Panel31)
        Me.gboxEVENT1.Controls.Add(Panel32)
        Me.gboxEVENT1.Controls.Add(Panel33)
        Me.gboxEVENT1.Controls.Add(Panel34)
        Me.gboxEVENT1.Location = New System.Drawing.Point(2, 18)
        Me.gboxEVENT1.Name = "gboxEVENT1"
        Me.gboxEVENT1.Size = New System.Drawing.Size(590, 313)
        Me.gboxEVENT1.TabIndex = 41
        Me.gboxEVENT1.TabStop = False
        Me.gboxEVENT1.Text = "EVENT 1 (Reg 0x1040) :: STATUS 1 (Reg0x1080)"
        '
        'cboEVENTone_FAULT_quickset
        '
        Me.cboEVENTone_FAULT_quickset.Location = New System.Drawing.Point(518, 284)
        Me.cboEVENTone_FAULT_quickset.Name = "cboEVENTone_FAULT_quickset"
        Me.cboEVENTone_FAULT_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_quickset.TabIndex = 124
        '
        'btnRead4292
        '
        Me.btnRead4292.Location = New System.Drawing.Point(532, 229)
        Me.btnRead4292.Name = "btnRead4292"
        Me.btnRead4292.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4292.TabIndex = 123
        Me.btnRead4292.Text = "Read"
        Me.btnRead4292.UseVisualStyleBackColor = True
        '
        'btnWrite4292
        '
        Me.btnWrite4292.Location = New System.Drawing.Point(532, 257)
        Me.btnWrite4292.Name = "btnWrite4292"
        Me.btnWrite4292.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4292.TabIndex = 122
        Me.btnWrite4292.Text = "Write"
        Me.btnWrite4292.UseVisualStyleBackColor = True
        '
        'cboEVENTone_FAULT_7
        '
        Me.cboEVENTone_FAULT_7.Location = New System.Drawing.Point(518, 36)
        Me.cboEVENTone_FAULT_7.Name = "cboEVENTone_FAULT_7"
        Me.cboEVENTone_FAULT_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_7.TabIndex = 121
        '
        'cboEVENTone_FAULT_0
        '
        Me.cboEVENTone_FAULT_0.Location = New System.Drawing.Point(518, 197)
        Me.cboEVENTone_FAULT_0.Name = "cboEVENTone_FAULT_0"
        Me.cboEVENTone_FAULT_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_0.TabIndex = 120
        '
        'cboEVENTone_FAULT_1
        '
        Me.cboEVENTone_FAULT_1.Location = New System.Drawing.Point(518, 174)
        Me.cboEVENTone_FAULT_1.Name = "cboEVENTone_FAULT_1"
        Me.cboEVENTone_FAULT_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_1.TabIndex = 119
        '
        'cboEVENTone_FAULT_2
        '
        Me.cboEVENTone_FAULT_2.Location = New System.Drawing.Point(518, 151)
        Me.cboEVENTone_FAULT_2.Name = "cboEVENTone_FAULT_2"
        Me.cboEVENTone_FAULT_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_2.TabIndex = 118
        '
        'cboEVENTone_FAULT_3
        '
        Me.cboEVENTone_FAULT_3.Location = New System.Drawing.Point(518, 128)
        Me.cboEVENTone_FAULT_3.Name = "cboEVENTone_FAULT_3"
        Me.cboEVENTone_FAULT_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_3.TabIndex = 117
        '
        'cboEVENTone_FAULT_4
        '
        Me.cboEVENTone_FAULT_4.Location = New System.Drawing.Point(518, 105)
        Me.cboEVENTone_FAULT_4.Name = "cboEVENTone_FAULT_4"
        Me.cboEVENTone_FAULT_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_4.TabIndex = 116
        '
        'cboEVENTone_FAULT_5
        '
        Me.cboEVENTone_FAULT_5.Location = New System.Drawing.Point(518, 82)
        Me.cboEVENTone_FAULT_5.Name = "cboEVENTone_FAULT_5"
        Me.cboEVENTone_FAULT_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_5.TabIndex = 115
        '
        'cboEVENTone_FAULT_6
        '
        Me.cboEVENTone_FAULT_6.Location = New System.Drawing.Point(518, 59)
        Me.cboEVENTone_FAULT_6.Name = "cboEVENTone_FAULT_6"
        Me.cboEVENTone_FAULT_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_FAULT_6.TabIndex = 114
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(515, 7)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(74, 26)
        Me.Label140.TabIndex = 113
        Me.Label140.Text = "FAULT MASK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10C4"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(216, 292)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(54, 13)
        Me.Label139.TabIndex = 112
        Me.Label139.Text = "Quick Set"
        '
        'cboEVENTone_PRIO_quickset
        '
        Me.cboEVENTone_PRIO_quickset.Location = New System.Drawing.Point(440, 284)
        Me.cboEVENTone_PRIO_quickset.Name = "cboEVENTone_PRIO_quickset"
        Me.cboEVENTone_PRIO_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_quickset.TabIndex = 111
        '
        'cboEVENTone_MASK_quickset
        '
        Me.cboEVENTone_MASK_quickset.Location = New System.Drawing.Point(362, 284)
        Me.cboEVENTone_MASK_quickset.Name = "cboEVENTone_MASK_quickset"
        Me.cboEVENTone_MASK_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_quickset.TabIndex = 110
        '
        'cboEVENTone_SENSE_quickset
        '
        Me.cboEVENTone_SENSE_quickset.Location = New System.Drawing.Point(283, 284)
        Me.cboEVENTone_SENSE_quickset.Name = "cboEVENTone_SENSE_quickset"
        Me.cboEVENTone_SENSE_quickset.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_quickset.TabIndex = 109
        '
        'btnRead4224
        '
        Me.btnRead4224.Location = New System.Drawing.Point(217, 229)
        Me.btnRead4224.Name = "btnRead4224"
        Me.btnRead4224.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4224.TabIndex = 108
        Me.btnRead4224.Text = "Read"
        Me.btnRead4224.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(212, 20)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(56, 13)
        Me.Label138.TabIndex = 107
        Me.Label138.Text = "STATUS1"
        '
        'btnEVENTone_STATUS_0
        '
        Me.btnEVENTone_STATUS_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_0.Location = New System.Drawing.Point(210, 197)
        Me.btnEVENTone_STATUS_0.Name = "btnEVENTone_STATUS_0"
        Me.btnEVENTone_STATUS_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_0.TabIndex = 106
        Me.btnEVENTone_STATUS_0.Text = "--"
        Me.btnEVENTone_STATUS_0.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_1
        '
        Me.btnEVENTone_STATUS_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_1.Location = New System.Drawing.Point(210, 174)
        Me.btnEVENTone_STATUS_1.Name = "btnEVENTone_STATUS_1"
        Me.btnEVENTone_STATUS_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_1.TabIndex = 105
        Me.btnEVENTone_STATUS_1.Text = "--"
        Me.btnEVENTone_STATUS_1.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_2
        '
        Me.btnEVENTone_STATUS_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_2.Location = New System.Drawing.Point(210, 151)
        Me.btnEVENTone_STATUS_2.Name = "btnEVENTone_STATUS_2"
        Me.btnEVENTone_STATUS_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_2.TabIndex = 104
        Me.btnEVENTone_STATUS_2.Text = "--"
        Me.btnEVENTone_STATUS_2.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_3
        '
        Me.btnEVENTone_STATUS_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_3.Location = New System.Drawing.Point(210, 128)
        Me.btnEVENTone_STATUS_3.Name = "btnEVENTone_STATUS_3"
        Me.btnEVENTone_STATUS_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_3.TabIndex = 103
        Me.btnEVENTone_STATUS_3.Text = "--"
        Me.btnEVENTone_STATUS_3.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_4
        '
        Me.btnEVENTone_STATUS_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_4.Location = New System.Drawing.Point(210, 105)
        Me.btnEVENTone_STATUS_4.Name = "btnEVENTone_STATUS_4"
        Me.btnEVENTone_STATUS_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_4.TabIndex = 102
        Me.btnEVENTone_STATUS_4.Text = "--"
        Me.btnEVENTone_STATUS_4.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_5
        '
        Me.btnEVENTone_STATUS_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_5.Location = New System.Drawing.Point(210, 82)
        Me.btnEVENTone_STATUS_5.Name = "btnEVENTone_STATUS_5"
        Me.btnEVENTone_STATUS_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_5.TabIndex = 101
        Me.btnEVENTone_STATUS_5.Text = "--"
        Me.btnEVENTone_STATUS_5.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_6
        '
        Me.btnEVENTone_STATUS_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_6.Location = New System.Drawing.Point(210, 59)
        Me.btnEVENTone_STATUS_6.Name = "btnEVENTone_STATUS_6"
        Me.btnEVENTone_STATUS_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_6.TabIndex = 100
        Me.btnEVENTone_STATUS_6.Text = "--"
        Me.btnEVENTone_STATUS_6.UseVisualStyleBackColor = False
        '
        'btnEVENTone_STATUS_7
        '
        Me.btnEVENTone_STATUS_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEVENTone_STATUS_7.Location = New System.Drawing.Point(210, 36)
        Me.btnEVENTone_STATUS_7.Name = "btnEVENTone_STATUS_7"
        Me.btnEVENTone_STATUS_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEVENTone_STATUS_7.TabIndex = 99
        Me.btnEVENTone_STATUS_7.Text = "--"
        Me.btnEVENTone_STATUS_7.UseVisualStyleBackColor = False
        '
        'btnRead4320
        '
        Me.btnRead4320.Location = New System.Drawing.Point(297, 229)
        Me.btnRead4320.Name = "btnRead4320"
        Me.btnRead4320.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4320.TabIndex = 98
        Me.btnRead4320.Text = "Read"
        Me.btnRead4320.UseVisualStyleBackColor = True
        '
        'btnWrite4320
        '
        Me.btnWrite4320.Location = New System.Drawing.Point(297, 257)
        Me.btnWrite4320.Name = "btnWrite4320"
        Me.btnWrite4320.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4320.TabIndex = 97
        Me.btnWrite4320.Text = "Write"
        Me.btnWrite4320.UseVisualStyleBackColor = True
        '
        'cboEVENTone_SENSE_7
        '
        Me.cboEVENTone_SENSE_7.Location = New System.Drawing.Point(283, 36)
        Me.cboEVENTone_SENSE_7.Name = "cboEVENTone_SENSE_7"
        Me.cboEVENTone_SENSE_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_7.TabIndex = 96
        '
        'cboEVENTone_SENSE_0
        '
        Me.cboEVENTone_SENSE_0.Location = New System.Drawing.Point(283, 197)
        Me.cboEVENTone_SENSE_0.Name = "cboEVENTone_SENSE_0"
        Me.cboEVENTone_SENSE_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_0.TabIndex = 95
        '
        'cboEVENTone_SENSE_1
        '
        Me.cboEVENTone_SENSE_1.Location = New System.Drawing.Point(283, 174)
        Me.cboEVENTone_SENSE_1.Name = "cboEVENTone_SENSE_1"
        Me.cboEVENTone_SENSE_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_1.TabIndex = 94
        '
        'cboEVENTone_SENSE_2
        '
        Me.cboEVENTone_SENSE_2.Location = New System.Drawing.Point(283, 151)
        Me.cboEVENTone_SENSE_2.Name = "cboEVENTone_SENSE_2"
        Me.cboEVENTone_SENSE_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_2.TabIndex = 93
        '
        'cboEVENTone_SENSE_3
        '
        Me.cboEVENTone_SENSE_3.Location = New System.Drawing.Point(283, 128)
        Me.cboEVENTone_SENSE_3.Name = "cboEVENTone_SENSE_3"
        Me.cboEVENTone_SENSE_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_3.TabIndex = 92
        '
        'cboEVENTone_SENSE_4
        '
        Me.cboEVENTone_SENSE_4.Location = New System.Drawing.Point(283, 105)
        Me.cboEVENTone_SENSE_4.Name = "cboEVENTone_SENSE_4"
        Me.cboEVENTone_SENSE_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_4.TabIndex = 91
        '
        'cboEVENTone_SENSE_5
        '
        Me.cboEVENTone_SENSE_5.Location = New System.Drawing.Point(283, 82)
        Me.cboEVENTone_SENSE_5.Name = "cboEVENTone_SENSE_5"
        Me.cboEVENTone_SENSE_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_5.TabIndex = 90
        '
        'cboEVENTone_SENSE_6
        '
        Me.cboEVENTone_SENSE_6.Location = New System.Drawing.Point(283, 59)
        Me.cboEVENTone_SENSE_6.Name = "cboEVENTone_SENSE_6"
        Me.cboEVENTone_SENSE_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_SENSE_6.TabIndex = 89
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(280, 7)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(73, 26)
        Me.Label137.TabIndex = 88
        Me.Label137.Text = "SENSITIVITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x10E0"
        '
        'btnRead369
        '
        Me.btnRead369.Location = New System.Drawing.Point(454, 229)
        Me.btnRead369.Name = "btnRead369"
        Me.btnRead369.Size = New System.Drawing.Size(48, 21)
        Me.btnRead369.TabIndex = 87
        Me.btnRead369.Text = "Read"
        Me.btnRead369.UseVisualStyleBackColor = True
        '
        'btnWrite369
        '
        Me.btnWrite369.Location = New System.Drawing.Point(454, 257)
        Me.btnWrite369.Name = "btnWrite369"
        Me.btnWrite369.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite369.TabIndex = 86
        Me.btnWrite369.Text = "Write"
        Me.btnWrite369.UseVisualStyleBackColor = True
        '
        'cboEVENTone_PRIO_7
        '
        Me.cboEVENTone_PRIO_7.Location = New System.Drawing.Point(440, 36)
        Me.cboEVENTone_PRIO_7.Name = "cboEVENTone_PRIO_7"
        Me.cboEVENTone_PRIO_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_7.TabIndex = 85
        '
        'cboEVENTone_PRIO_0
        '
        Me.cboEVENTone_PRIO_0.Location = New System.Drawing.Point(440, 197)
        Me.cboEVENTone_PRIO_0.Name = "cboEVENTone_PRIO_0"
        Me.cboEVENTone_PRIO_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_0.TabIndex = 84
        '
        'cboEVENTone_PRIO_1
        '
        Me.cboEVENTone_PRIO_1.Location = New System.Drawing.Point(440, 174)
        Me.cboEVENTone_PRIO_1.Name = "cboEVENTone_PRIO_1"
        Me.cboEVENTone_PRIO_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_1.TabIndex = 83
        '
        'cboEVENTone_PRIO_2
        '
        Me.cboEVENTone_PRIO_2.Location = New System.Drawing.Point(440, 151)
        Me.cboEVENTone_PRIO_2.Name = "cboEVENTone_PRIO_2"
        Me.cboEVENTone_PRIO_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_2.TabIndex = 82
        '
        'cboEVENTone_PRIO_3
        '
        Me.cboEVENTone_PRIO_3.Location = New System.Drawing.Point(440, 128)
        Me.cboEVENTone_PRIO_3.Name = "cboEVENTone_PRIO_3"
        Me.cboEVENTone_PRIO_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_3.TabIndex = 81
        '
        'cboEVENTone_PRIO_4
        '
        Me.cboEVENTone_PRIO_4.Location = New System.Drawing.Point(440, 105)
        Me.cboEVENTone_PRIO_4.Name = "cboEVENTone_PRIO_4"
        Me.cboEVENTone_PRIO_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_4.TabIndex = 80
        '
        'cboEVENTone_PRIO_5
        '
        Me.cboEVENTone_PRIO_5.Location = New System.Drawing.Point(440, 82)
        Me.cboEVENTone_PRIO_5.Name = "cboEVENTone_PRIO_5"
        Me.cboEVENTone_PRIO_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_5.TabIndex = 79
        '
        'cboEVENTone_PRIO_6
        '
        Me.cboEVENTone_PRIO_6.Location = New System.Drawing.Point(440, 59)
        Me.cboEVENTone_PRIO_6.Name = "cboEVENTone_PRIO_6"
        Me.cboEVENTone_PRIO_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_PRIO_6.TabIndex = 78
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(437, 7)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(58, 26)
        Me.Label136.TabIndex = 77
        Me.Label136.Text = "PRIORITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0x171"
        '
        'btnRead4288
        '
        Me.btnRead4288.Location = New System.Drawing.Point(376, 229)
        Me.btnRead4288.Name = "btnRead4288"
        Me.btnRead4288.Size = New System.Drawing.Size(48, 21)
        Me.btnRead4288.TabIndex = 76
        Me.btnRead4288.Text = "Read"
        Me.btnRead4288.UseVisualStyleBackColor = True
        '
        'btnWrite4288
        '
        Me.btnWrite4288.Location = New System.Drawing.Point(376, 257)
        Me.btnWrite4288.Name = "btnWrite4288"
        Me.btnWrite4288.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4288.TabIndex = 75
        Me.btnWrite4288.Text = "Write"
        Me.btnWrite4288.UseVisualStyleBackColor = True
        '
        'cboEVENTone_MASK_7
        '
        Me.cboEVENTone_MASK_7.Location = New System.Drawing.Point(362, 36)
        Me.cboEVENTone_MASK_7.Name = "cboEVENTone_MASK_7"
        Me.cboEVENTone_MASK_7.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_7.TabIndex = 74
        '
        'cboEVENTone_MASK_0
        '
        Me.cboEVENTone_MASK_0.Location = New System.Drawing.Point(362, 197)
        Me.cboEVENTone_MASK_0.Name = "cboEVENTone_MASK_0"
        Me.cboEVENTone_MASK_0.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_0.TabIndex = 73
        '
        'cboEVENTone_MASK_1
        '
        Me.cboEVENTone_MASK_1.Location = New System.Drawing.Point(362, 174)
        Me.cboEVENTone_MASK_1.Name = "cboEVENTone_MASK_1"
        Me.cboEVENTone_MASK_1.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_1.TabIndex = 72
        '
        'cboEVENTone_MASK_2
        '
        Me.cboEVENTone_MASK_2.Location = New System.Drawing.Point(362, 151)
        Me.cboEVENTone_MASK_2.Name = "cboEVENTone_MASK_2"
        Me.cboEVENTone_MASK_2.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_2.TabIndex = 71
        '
        'cboEVENTone_MASK_3
        '
        Me.cboEVENTone_MASK_3.Location = New System.Drawing.Point(362, 128)
        Me.cboEVENTone_MASK_3.Name = "cboEVENTone_MASK_3"
        Me.cboEVENTone_MASK_3.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_3.TabIndex = 70
        '
        'cboEVENTone_MASK_4
        '
        Me.cboEVENTone_MASK_4.Location = New System.Drawing.Point(362, 105)
        Me.cboEVENTone_MASK_4.Name = "cboEVENTone_MASK_4"
        Me.cboEVENTone_MASK_4.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_4.TabIndex = 69
        '
        'cboEVENTone_MASK_5
        '
        Me.cboEVENTone_MASK_5.Location = New System.Drawing.Point(362, 82)
        Me.cboEVENTone_MASK_5.Name = "cboEVENTone_MASK_5"
        Me.cboEVENTone_MASK_5.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_5.TabIndex = 68
        '
        'cboEVENTone_MASK_6
        '
        Me.cboEVENTone_MASK_6.Location = New System.Drawing.Point(362, 59)
        Me.cboEVENTone_MASK_6.Name = "cboEVENTone_MASK_6"
        Me.cboEVENTone_MASK_6.Size = New System.Drawing.Size(65, 21)
        Me.cboEVENTone_MASK_6.TabIndex = 67
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(359, 7)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(59, 26)
        Me.Label134.TabIndex = 66
    End Sub
#End Region
End Class
