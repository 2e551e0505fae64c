Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Panel201
        '
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(200, 24)
        Me.Panel201.TabIndex = 77

        '
        'btnEE_FAULTthree_7
        '
        Me.btnEE_FAULTthree_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTthree_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTthree_7.Name = "btnEE_FAULTthree_7"
        Me.btnEE_FAULTthree_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTthree_7.TabIndex = 23
        Me.btnEE_FAULTthree_7.Text = "--"
        Me.btnEE_FAULTthree_7.UseVisualStyleBackColor = False

        '
        'TextBox200
        '
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Location = New System.Drawing.Point(3, 6)
        Me.TextBox200.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(120, 13)
        Me.TextBox200.TabIndex = 4
        Me.TextBox200.Text = "Reserved"

        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(359, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 13)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "ECC Detail 2 (Reg0x84)"
        '
        'btnRead132
        '
        Me.btnRead132.Location = New System.Drawing.Point(416, 229)
        Me.btnRead132.Name = "btnRead132"
        Me.btnRead132.Size = New System.Drawing.Size(48, 21)
        Me.btnRead132.TabIndex = 75
        Me.btnRead132.Text = "Read"
        Me.btnRead132.UseVisualStyleBackColor = True
        '
        'btnWrite132
        '
        Me.btnWrite132.Location = New System.Drawing.Point(416, 257)
        Me.btnWrite132.Name = "btnWrite132"
        Me.btnWrite132.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite132.TabIndex = 74
        Me.btnWrite132.Text = "Wr '1'"
        Me.btnWrite132.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.btnEE_FAULTtwo_0)
        Me.Panel51.Controls.Add(Me.TextBox52)
        Me.Panel51.Location = New System.Drawing.Point(278, 196)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(200, 24)
        Me.Panel51.TabIndex = 73
        '
        'btnEE_FAULTtwo_0
        '
        Me.btnEE_FAULTtwo_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_0.Name = "btnEE_FAULTtwo_0"
        Me.btnEE_FAULTtwo_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_0.TabIndex = 23
        Me.btnEE_FAULTtwo_0.Text = "--"
        Me.btnEE_FAULTtwo_0.UseVisualStyleBackColor = False
        '
        'TextBox52
        '
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Location = New System.Drawing.Point(3, 6)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(120, 13)
        Me.TextBox52.TabIndex = 4
        Me.TextBox52.Text = "EE Bank0 ECC Error"
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.btnEE_FAULTtwo_1)
        Me.Panel52.Controls.Add(Me.TextBox53)
        Me.Panel52.Location = New System.Drawing.Point(278, 173)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(200, 24)
        Me.Panel52.TabIndex = 72
        '
        'btnEE_FAULTtwo_1
        '
        Me.btnEE_FAULTtwo_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_1.Name = "btnEE_FAULTtwo_1"
        Me.btnEE_FAULTtwo_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_1.TabIndex = 23
        Me.btnEE_FAULTtwo_1.Text = "--"
        Me.btnEE_FAULTtwo_1.UseVisualStyleBackColor = False
        '
        'TextBox53
        '
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Location = New System.Drawing.Point(3, 6)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(120, 13)
        Me.TextBox53.TabIndex = 4
        Me.TextBox53.Text = "EE Bank1 ECC Error"
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.btnEE_FAULTtwo_2)
        Me.Panel53.Controls.Add(Me.TextBox54)
        Me.Panel53.Location = New System.Drawing.Point(278, 150)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(200, 24)
        Me.Panel53.TabIndex = 71
        '
        'btnEE_FAULTtwo_2
        '
        Me.btnEE_FAULTtwo_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_2.Name = "btnEE_FAULTtwo_2"
        Me.btnEE_FAULTtwo_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_2.TabIndex = 23
        Me.btnEE_FAULTtwo_2.Text = "--"
        Me.btnEE_FAULTtwo_2.UseVisualStyleBackColor = False
        '
        'TextBox54
        '
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.Location = New System.Drawing.Point(3, 6)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(120, 13)
        Me.TextBox54.TabIndex = 4
        Me.TextBox54.Text = "EE Bank2 ECC Error"
        '
        'Panel54
        '
        Me.Panel54.Controls.Add(Me.btnEE_FAULTtwo_3)
        Me.Panel54.Controls.Add(Me.TextBox55)
        Me.Panel54.Location = New System.Drawing.Point(278, 127)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(200, 24)
        Me.Panel54.TabIndex = 70
        '
        'btnEE_FAULTtwo_3
        '
        Me.btnEE_FAULTtwo_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_3.Name = "btnEE_FAULTtwo_3"
        Me.btnEE_FAULTtwo_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_3.TabIndex = 23
        Me.btnEE_FAULTtwo_3.Text = "--"
        Me.btnEE_FAULTtwo_3.UseVisualStyleBackColor = False
        '
        'TextBox55
        '
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Location = New System.Drawing.Point(3, 6)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(120, 13)
        Me.TextBox55.TabIndex = 4
        Me.TextBox55.Text = "EE Bank3 ECC Error"
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.btnEE_FAULTtwo_4)
        Me.Panel55.Controls.Add(Me.TextBox56)
        Me.Panel55.Location = New System.Drawing.Point(278, 104)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(200, 24)
        Me.Panel55.TabIndex = 69
        '
        'btnEE_FAULTtwo_4
        '
        Me.btnEE_FAULTtwo_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_4.Name = "btnEE_FAULTtwo_4"
        Me.btnEE_FAULTtwo_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_4.TabIndex = 23
        Me.btnEE_FAULTtwo_4.Text = "--"
        Me.btnEE_FAULTtwo_4.UseVisualStyleBackColor = False
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Location = New System.Drawing.Point(3, 6)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(120, 13)
        Me.TextBox56.TabIndex = 4
        Me.TextBox56.Text = "EE Bank4 ECC Error"
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.btnEE_FAULTtwo_5)
        Me.Panel56.Controls.Add(Me.TextBox57)
        Me.Panel56.Location = New System.Drawing.Point(278, 81)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(200, 24)
        Me.Panel56.TabIndex = 68
        '
        'btnEE_FAULTtwo_5
        '
        Me.btnEE_FAULTtwo_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_5.Name = "btnEE_FAULTtwo_5"
        Me.btnEE_FAULTtwo_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_5.TabIndex = 23
        Me.btnEE_FAULTtwo_5.Text = "--"
        Me.btnEE_FAULTtwo_5.UseVisualStyleBackColor = False
        '
        'TextBox57
        '
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Location = New System.Drawing.Point(3, 6)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(120, 13)
        Me.TextBox57.TabIndex = 4
        Me.TextBox57.Text = "EE Bank5 ECC Error"
        '
        'Panel57
        '
        Me.Panel57.Controls.Add(Me.btnEE_FAULTtwo_6)
        Me.Panel57.Controls.Add(Me.TextBox58)
        Me.Panel57.Location = New System.Drawing.Point(278, 58)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(200, 24)
        Me.Panel57.TabIndex = 67
        '
        'btnEE_FAULTtwo_6
        '
        Me.btnEE_FAULTtwo_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_6.Name = "btnEE_FAULTtwo_6"
        Me.btnEE_FAULTtwo_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_6.TabIndex = 23
        Me.btnEE_FAULTtwo_6.Text = "--"
        Me.btnEE_FAULTtwo_6.UseVisualStyleBackColor = False
        '
        'TextBox58
        '
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Location = New System.Drawing.Point(3, 6)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(120, 13)
        Me.TextBox58.TabIndex = 4
        Me.TextBox58.Text = "EE Bank6 ECC Error"
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.btnEE_FAULTtwo_7)
        Me.Panel58.Controls.Add(Me.TextBox59)
        Me.Panel58.Location = New System.Drawing.Point(278, 35)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(200, 24)
        Me.Panel58.TabIndex = 66
        '
        'btnEE_FAULTtwo_7
        '
        Me.btnEE_FAULTtwo_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTtwo_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTtwo_7.Name = "btnEE_FAULTtwo_7"
        Me.btnEE_FAULTtwo_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTtwo_7.TabIndex = 23
        Me.btnEE_FAULTtwo_7.Text = "--"
        Me.btnEE_FAULTtwo_7.UseVisualStyleBackColor = False
        '
        'TextBox59
        '
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Location = New System.Drawing.Point(3, 6)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(120, 13)
        Me.TextBox59.TabIndex = 4
        Me.TextBox59.Text = "EE Bank7 ECC Error"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(86, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "ECC Detail 1 (Reg0x83)"
        '
        'btnRead131
        '
        Me.btnRead131.Location = New System.Drawing.Point(143, 229)
        Me.btnRead131.Name = "btnRead131"
        Me.btnRead131.Size = New System.Drawing.Size(48, 21)
        Me.btnRead131.TabIndex = 49
        Me.btnRead131.Text = "Read"
        Me.btnRead131.UseVisualStyleBackColor = True
        '
        'btnWrite131
        '
        Me.btnWrite131.Location = New System.Drawing.Point(143, 257)
        Me.btnWrite131.Name = "btnWrite131"
        Me.btnWrite131.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite131.TabIndex = 48
        Me.btnWrite131.Text = "Wr '1'"
        Me.btnWrite131.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.btnEE_FAULTone_0)
        Me.Panel11.Controls.Add(Me.TextBox9)
        Me.Panel11.Location = New System.Drawing.Point(5, 196)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 24)
        Me.Panel11.TabIndex = 47
        '
        'btnEE_FAULTone_0
        '
        Me.btnEE_FAULTone_0.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_0.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_0.Name = "btnEE_FAULTone_0"
        Me.btnEE_FAULTone_0.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_0.TabIndex = 23
        Me.btnEE_FAULTone_0.Text = "--"
        Me.btnEE_FAULTone_0.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Location = New System.Drawing.Point(3, 6)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(120, 13)
        Me.TextBox9.TabIndex = 4
        Me.TextBox9.Text = "EE Bank0 ECC Corrected"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.btnEE_FAULTone_1)
        Me.Panel12.Controls.Add(Me.TextBox11)
        Me.Panel12.Location = New System.Drawing.Point(5, 173)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(200, 24)
        Me.Panel12.TabIndex = 46
        '
        'btnEE_FAULTone_1
        '
        Me.btnEE_FAULTone_1.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_1.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_1.Name = "btnEE_FAULTone_1"
        Me.btnEE_FAULTone_1.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_1.TabIndex = 23
        Me.btnEE_FAULTone_1.Text = "--"
        Me.btnEE_FAULTone_1.UseVisualStyleBackColor = False
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(3, 6)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(120, 13)
        Me.TextBox11.TabIndex = 4
        Me.TextBox11.Text = "EE Bank1 ECC Corrected"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.btnEE_FAULTone_2)
        Me.Panel13.Controls.Add(Me.TextBox17)
        Me.Panel13.Location = New System.Drawing.Point(5, 150)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(200, 24)
        Me.Panel13.TabIndex = 45
        '
        'btnEE_FAULTone_2
        '
        Me.btnEE_FAULTone_2.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_2.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_2.Name = "btnEE_FAULTone_2"
        Me.btnEE_FAULTone_2.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_2.TabIndex = 23
        Me.btnEE_FAULTone_2.Text = "--"
        Me.btnEE_FAULTone_2.UseVisualStyleBackColor = False
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Location = New System.Drawing.Point(3, 6)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(120, 13)
        Me.TextBox17.TabIndex = 4
        Me.TextBox17.Text = "EE Bank2 ECC Corrected"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.btnEE_FAULTone_3)
        Me.Panel14.Controls.Add(Me.TextBox18)
        Me.Panel14.Location = New System.Drawing.Point(5, 127)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(200, 24)
        Me.Panel14.TabIndex = 44
        '
        'btnEE_FAULTone_3
        '
        Me.btnEE_FAULTone_3.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_3.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_3.Name = "btnEE_FAULTone_3"
        Me.btnEE_FAULTone_3.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_3.TabIndex = 23
        Me.btnEE_FAULTone_3.Text = "--"
        Me.btnEE_FAULTone_3.UseVisualStyleBackColor = False
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Location = New System.Drawing.Point(3, 6)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(120, 13)
        Me.TextBox18.TabIndex = 4
        Me.TextBox18.Text = "EE Bank3 ECC Corrected"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.btnEE_FAULTone_4)
        Me.Panel15.Controls.Add(Me.TextBox19)
        Me.Panel15.Location = New System.Drawing.Point(5, 104)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(200, 24)
        Me.Panel15.TabIndex = 39
        '
        'btnEE_FAULTone_4
        '
        Me.btnEE_FAULTone_4.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_4.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_4.Name = "btnEE_FAULTone_4"
        Me.btnEE_FAULTone_4.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_4.TabIndex = 23
        Me.btnEE_FAULTone_4.Text = "--"
        Me.btnEE_FAULTone_4.UseVisualStyleBackColor = False
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Location = New System.Drawing.Point(3, 6)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(120, 13)
        Me.TextBox19.TabIndex = 4
        Me.TextBox19.Text = "EE Bank4 ECC Corrected"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.btnEE_FAULTone_5)
        Me.Panel16.Controls.Add(Me.TextBox20)
        Me.Panel16.Location = New System.Drawing.Point(5, 81)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(200, 24)
        Me.Panel16.TabIndex = 38
        '
        'btnEE_FAULTone_5
        '
        Me.btnEE_FAULTone_5.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_5.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_5.Name = "btnEE_FAULTone_5"
        Me.btnEE_FAULTone_5.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_5.TabIndex = 23
        Me.btnEE_FAULTone_5.Text = "--"
        Me.btnEE_FAULTone_5.UseVisualStyleBackColor = False
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Location = New System.Drawing.Point(3, 6)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(120, 13)
        Me.TextBox20.TabIndex = 4
        Me.TextBox20.Text = "EE Bank5 ECC Corrected"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.btnEE_FAULTone_6)
        Me.Panel17.Controls.Add(Me.TextBox21)
        Me.Panel17.Location = New System.Drawing.Point(5, 58)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(200, 24)
        Me.Panel17.TabIndex = 37
        '
        'btnEE_FAULTone_6
        '
        Me.btnEE_FAULTone_6.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_6.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_6.Name = "btnEE_FAULTone_6"
        Me.btnEE_FAULTone_6.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_6.TabIndex = 23
        Me.btnEE_FAULTone_6.Text = "--"
        Me.btnEE_FAULTone_6.UseVisualStyleBackColor = False
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Location = New System.Drawing.Point(3, 6)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(120, 13)
        Me.TextBox21.TabIndex = 4
        Me.TextBox21.Text = "EE Bank6 ECC Corrected"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.btnEE_FAULTone_7)
        Me.Panel18.Controls.Add(Me.TextBox22)
        Me.Panel18.Location = New System.Drawing.Point(5, 35)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(200, 24)
        Me.Panel18.TabIndex = 36
        '
        'btnEE_FAULTone_7
        '
        Me.btnEE_FAULTone_7.BackColor = System.Drawing.Color.DarkGray
        Me.btnEE_FAULTone_7.Location = New System.Drawing.Point(129, 1)
        Me.btnEE_FAULTone_7.Name = "btnEE_FAULTone_7"
        Me.btnEE_FAULTone_7.Size = New System.Drawing.Size(63, 22)
        Me.btnEE_FAULTone_7.TabIndex = 23
        Me.btnEE_FAULTone_7.Text = "--"
        Me.btnEE_FAULTone_7.UseVisualStyleBackColor = False
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Location = New System.Drawing.Point(3, 6)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(120, 13)
        Me.TextBox22.TabIndex = 4
        Me.TextBox22.Text = "EE Bank7 ECC Corrected"
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.GroupBox49)
        Me.TabPage35.Controls.Add(Me.GroupBox57)
        Me.TabPage35.Controls.Add(Me.GroupBox10)
        Me.TabPage35.Controls.Add(Me.GroupBox51)
        Me.TabPage35.Controls.Add(Me.GroupBox50)
        Me.TabPage35.Controls.Add(Me.GroupBox40)
        Me.TabPage35.Controls.Add(Me.GroupBox48)
        Me.TabPage35.Controls.Add(Me.GroupBox47)
        Me.TabPage35.Controls.Add(Me.GroupBox44)
        Me.TabPage35.Controls.Add(Me.GroupBox41)
        Me.TabPage35.Controls.Add(Me.GroupBox37)
        Me.TabPage35.Controls.Add(Me.GroupBox35)
        Me.TabPage35.Controls.Add(Me.GroupBox34)
        Me.TabPage35.Controls.Add(Me.GroupBox33)
        Me.TabPage35.Controls.Add(Me.GroupBox24)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage35.TabIndex = 12
        Me.TabPage35.Text = " SPMI & IRQ Config"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label43)
        Me.GroupBox49.Controls.Add(Me.cboIRQen)
        Me.GroupBox49.Controls.Add(Me.btnRead368)
        Me.GroupBox49.Controls.Add(Me.btnWrite368)
        Me.GroupBox49.Location = New System.Drawing.Point(784, 248)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(145, 86)
        Me.GroupBox49.TabIndex = 75
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "IRQ Enable (Reg 0x170)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(8, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 13)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "IRQ EN"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboIRQen
        '
        Me.cboIRQen.Location = New System.Drawing.Point(70, 19)
        Me.cboIRQen.Name = "cboIRQen"
        Me.cboIRQen.Size = New System.Drawing.Size(71, 21)
        Me.cboIRQen.TabIndex = 62
        '
        'btnRead368
        '
        Me.btnRead368.Location = New System.Drawing.Point(95, 55)
        Me.btnRead368.Name = "btnRead368"
        Me.btnRead368.Size = New System.Drawing.Size(44, 21)
        Me.btnRead368.TabIndex = 38
        Me.btnRead368.Text = "Read"
        Me.btnRead368.UseVisualStyleBackColor = True
        '
        'btnWrite368
        '
        Me.btnWrite368.Location = New System.Drawing.Point(11, 55)
        Me.btnWrite368.Name = "btnWrite368"
        Me.btnWrite368.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite368.TabIndex = 37
        Me.btnWrite368.Text = "Write"
        Me.btnWrite368.UseVisualStyleBackColor = True
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.numUpDnZL_Addr)
        Me.GroupBox57.Controls.Add(Me.Label191)
        Me.GroupBox57.Controls.Add(Me.btnRead31)
        Me.GroupBox57.Location = New System.Drawing.Point(155, 7)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(157, 94)
        Me.GroupBox57.TabIndex = 74
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "0 Latency (Reg 0x1F)"
        '
        'numUpDnZL_Addr
        '
        Me.numUpDnZL_Addr.Hexadecimal = True
        Me.numUpDnZL_Addr.InterceptArrowKeys = False
        Me.numUpDnZL_Addr.Location = New System.Drawing.Point(78, 29)
        Me.numUpDnZL_Addr.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnZL_Addr.Name = "numUpDnZL_Addr"
        Me.numUpDnZL_Addr.ReadOnly = True
        Me.numUpDnZL_Addr.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnZL_Addr.TabIndex = 63
        Me.numUpDnZL_Addr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(3, 26)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(70, 26)
        Me.Label191.TabIndex = 40
        Me.Label191.Text = "Zero Latency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead31
        '
        Me.btnRead31.Location = New System.Drawing.Point(85, 64)
        Me.btnRead31.Name = "btnRead31"
        Me.btnRead31.Size = New System.Drawing.Size(44, 21)
        Me.btnRead31.TabIndex = 38
        Me.btnRead31.Text = "Read"
        Me.btnRead31.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cboSDATA_IDRV)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.btnRead4389)
        Me.GroupBox10.Controls.Add(Me.btnWrite4389)
        Me.GroupBox10.Controls.Add(Me.cboSDATA_CAP)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Location = New System.Drawing.Point(935, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(145, 163)
        Me.GroupBox10.TabIndex = 73
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Driver (Reg 0x1125)"
        '
        'cboSDATA_IDRV
        '
        Me.cboSDATA_IDRV.Location = New System.Drawing.Point(68, 73)
        Me.cboSDATA_IDRV.Name = "cboSDATA_IDRV"
        Me.cboSDATA_IDRV.Size = New System.Drawing.Size(71, 21)
        Me.cboSDATA_IDRV.TabIndex = 64
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 73)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 26)
        Me.Label80.TabIndex = 40
        Me.Label80.Text = "SDATA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IDRV"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead4389
        '
        Me.btnRead4389.Location = New System.Drawing.Point(95, 131)
        Me.btnRead4389.Name = "btnRead4389"
        Me.btnRead4389.Size = New System.Drawing.Size(44, 21)
        Me.btnRead4389.TabIndex = 38
        Me.btnRead4389.Text = "Read"
        Me.btnRead4389.UseVisualStyleBackColor = True
        '
        'btnWrite4389
        '
        Me.btnWrite4389.Location = New System.Drawing.Point(9, 131)
        Me.btnWrite4389.Name = "btnWrite4389"
        Me.btnWrite4389.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite4389.TabIndex = 37
        Me.btnWrite4389.Text = "Write"
        Me.btnWrite4389.UseVisualStyleBackColor = True
        '
        'cboSDATA_CAP
        '
        Me.cboSDATA_CAP.Location = New System.Drawing.Point(68, 29)
        Me.cboSDATA_CAP.Name = "cboSDATA_CAP"
        Me.cboSDATA_CAP.Size = New System.Drawing.Size(71, 21)
        Me.cboSDATA_CAP.TabIndex = 63
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(43, 26)
        Me.Label94.TabIndex = 10
        Me.Label94.Text = "SDATA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cap"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.cboTO_CrashEn)
        Me.GroupBox51.Controls.Add(Me.Label130)
        Me.GroupBox51.Controls.Add(Me.cboNACK_CrashEn)
        Me.GroupBox51.Controls.Add(Me.Label128)
        Me.GroupBox51.Controls.Add(Me.btnRead353)
        Me.GroupBox51.Controls.Add(Me.btnWrite353)
        Me.GroupBox51.Controls.Add(Me.cboNACK_RetryCNT)
        Me.GroupBox51.Controls.Add(Me.Label129)
        Me.GroupBox51.Location = New System.Drawing.Point(784, 6)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(145, 163)
        Me.GroupBox51.TabIndex = 72
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "SPMI Error (Reg 0x161)"
        '
        'cboTO_CrashEn
        '
        Me.cboTO_CrashEn.Location = New System.Drawing.Point(68, 100)
        Me.cboTO_CrashEn.Name = "cboTO_CrashEn"
        Me.cboTO_CrashEn.Size = New System.Drawing.Size(71, 21)
        Me.cboTO_CrashEn.TabIndex = 66
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 100)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(50, 26)
        Me.Label130.TabIndex = 65
        Me.Label130.Text = "TO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Crash En"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboNACK_CrashEn
        '
        Me.cboNACK_CrashEn.Location = New System.Drawing.Point(68, 64)
        Me.cboNACK_CrashEn.Name = "cboNACK_CrashEn"
        Me.cboNACK_CrashEn.Size = New System.Drawing.Size(71, 21)
        Me.cboNACK_CrashEn.TabIndex = 64
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 64)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(50, 26)
        Me.Label128.TabIndex = 40
        Me.Label128.Text = "NACK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Crash En"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead353
        '
        Me.btnRead353.Location = New System.Drawing.Point(95, 132)
        Me.btnRead353.Name = "btnRead353"
        Me.btnRead353.Size = New System.Drawing.Size(44, 21)
        Me.btnRead353.TabIndex = 38
        Me.btnRead353.Text = "Read"
        Me.btnRead353.UseVisualStyleBackColor = True
        '
        'btnWrite353
        '
        Me.btnWrite353.Location = New System.Drawing.Point(6, 132)
        Me.btnWrite353.Name = "btnWrite353"
        Me.btnWrite353.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite353.TabIndex = 37
        Me.btnWrite353.Text = "Write"
        Me.btnWrite353.UseVisualStyleBackColor = True
        '
        'cboNACK_RetryCNT
        '
        Me.cboNACK_RetryCNT.Location = New System.Drawing.Point(68, 29)
        Me.cboNACK_RetryCNT.Name = "cboNACK_RetryCNT"
        Me.cboNACK_RetryCNT.Size = New System.Drawing.Size(71, 21)
        Me.cboNACK_RetryCNT.TabIndex = 63
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(6, 29)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 26)
        Me.Label129.TabIndex = 10
        Me.Label129.Text = "NACK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retry CNT"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.cboSR_HOLDen)
        Me.GroupBox50.Controls.Add(Me.Label126)
        Me.GroupBox50.Controls.Add(Me.btnRead352)
        Me.GroupBox50.Controls.Add(Me.btnWrite352)
        Me.GroupBox50.Controls.Add(Me.cboA_HOLDen)
        Me.GroupBox50.Controls.Add(Me.Label127)
        Me.GroupBox50.Location = New System.Drawing.Point(633, 172)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(145, 162)
        Me.GroupBox50.TabIndex = 71
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "ARB hold (Reg 0x160)"
        '
        'cboSR_HOLDen
        '
        Me.cboSR_HOLDen.Location = New System.Drawing.Point(68, 73)
        Me.cboSR_HOLDen.Name = "cboSR_HOLDen"
        Me.cboSR_HOLDen.Size = New System.Drawing.Size(71, 21)
        Me.cboSR_HOLDen.TabIndex = 64
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 73)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(63, 13)
        Me.Label126.TabIndex = 40
        Me.Label126.Text = "SR Hold En"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead352
        '
        Me.btnRead352.Location = New System.Drawing.Point(95, 131)
        Me.btnRead352.Name = "btnRead352"
        Me.btnRead352.Size = New System.Drawing.Size(44, 21)
        Me.btnRead352.TabIndex = 38
        Me.btnRead352.Text = "Read"
        Me.btnRead352.UseVisualStyleBackColor = True
        '
        'btnWrite352
        '
        Me.btnWrite352.Location = New System.Drawing.Point(9, 131)
        Me.btnWrite352.Name = "btnWrite352"
        Me.btnWrite352.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite352.TabIndex = 37
        Me.btnWrite352.Text = "Write"
        Me.btnWrite352.UseVisualStyleBackColor = True
        '
        'cboA_HOLDen
        '
        Me.cboA_HOLDen.Location = New System.Drawing.Point(68, 29)
        Me.cboA_HOLDen.Name = "cboA_HOLDen"
        Me.cboA_HOLDen.Size = New System.Drawing.Size(71, 21)
        Me.cboA_HOLDen.TabIndex = 63
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 29)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(55, 13)
        Me.Label127.TabIndex = 10
        Me.Label127.Text = "A Hold En"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label115)
        Me.GroupBox40.Controls.Add(Me.cboIRQoffset)
        Me.GroupBox40.Controls.Add(Me.btnRead261)
        Me.GroupBox40.Controls.Add(Me.btnWrite261)
        Me.GroupBox40.Location = New System.Drawing.Point(319, 248)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox40.TabIndex = 66
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "IRQ Offset (Reg 0x105)"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 19)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(57, 26)
        Me.Label115.TabIndex = 40
        Me.Label115.Text = "IRQ Offset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboIRQoffset
        '
        Me.cboIRQoffset.Location = New System.Drawing.Point(78, 19)
        Me.cboIRQoffset.Name = "cboIRQoffset"
        Me.cboIRQoffset.Size = New System.Drawing.Size(71, 21)
        Me.cboIRQoffset.TabIndex = 62
        '
        'btnRead261
        '
        Me.btnRead261.Location = New System.Drawing.Point(105, 55)
        Me.btnRead261.Name = "btnRead261"
        Me.btnRead261.Size = New System.Drawing.Size(44, 21)
        Me.btnRead261.TabIndex = 38
        Me.btnRead261.Text = "Read"
        Me.btnRead261.UseVisualStyleBackColor = True
        '
        'btnWrite261
        '
        Me.btnWrite261.Location = New System.Drawing.Point(9, 55)
        Me.btnWrite261.Name = "btnWrite261"
        Me.btnWrite261.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite261.TabIndex = 37
        Me.btnWrite261.Text = "Write"
        Me.btnWrite261.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.cboCMD_SEQ_TO)
        Me.GroupBox48.Controls.Add(Me.Label124)
        Me.GroupBox48.Controls.Add(Me.btnRead323)
        Me.GroupBox48.Controls.Add(Me.btnWrite323)
        Me.GroupBox48.Controls.Add(Me.cboCMD_TOen)
        Me.GroupBox48.Controls.Add(Me.Label125)
        Me.GroupBox48.Location = New System.Drawing.Point(633, 6)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(145, 163)
        Me.GroupBox48.TabIndex = 70
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Command (Reg 0x143)"
        '
        'cboCMD_SEQ_TO
        '
        Me.cboCMD_SEQ_TO.Location = New System.Drawing.Point(68, 74)
        Me.cboCMD_SEQ_TO.Name = "cboCMD_SEQ_TO"
        Me.cboCMD_SEQ_TO.Size = New System.Drawing.Size(71, 21)
        Me.cboCMD_SEQ_TO.TabIndex = 64
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 74)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(59, 26)
        Me.Label124.TabIndex = 40
        Me.Label124.Text = "CMD SEQ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Timeout"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead323
        '
        Me.btnRead323.Location = New System.Drawing.Point(95, 132)
        Me.btnRead323.Name = "btnRead323"
        Me.btnRead323.Size = New System.Drawing.Size(44, 21)
        Me.btnRead323.TabIndex = 38
        Me.btnRead323.Text = "Read"
        Me.btnRead323.UseVisualStyleBackColor = True
        '
        'btnWrite323
        '
        Me.btnWrite323.Location = New System.Drawing.Point(9, 132)
        Me.btnWrite323.Name = "btnWrite323"
        Me.btnWrite323.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite323.TabIndex = 37
        Me.btnWrite323.Text = "Write"
        Me.btnWrite323.UseVisualStyleBackColor = True
        '
        'cboCMD_TOen
        '
        Me.cboCMD_TOen.Location = New System.Drawing.Point(68, 29)
        Me.cboCMD_TOen.Name = "cboCMD_TOen"
        Me.cboCMD_TOen.Size = New System.Drawing.Size(71, 21)
        Me.cboCMD_TOen.TabIndex = 63
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(6, 29)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(61, 26)
        Me.Label125.TabIndex = 10
        Me.Label125.Text = "CMD " & Global.Microsoft.VisualBasic.ChrW(10) & "Timeout En"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.cboARB_MON_TO)
        Me.GroupBox47.Controls.Add(Me.Label122)
        Me.GroupBox47.Controls.Add(Me.btnRead322)
        Me.GroupBox47.Controls.Add(Me.btnWrite322)
        Me.GroupBox47.Controls.Add(Me.cboARB_TOen)
        Me.GroupBox47.Controls.Add(Me.Label123)
        Me.GroupBox47.Location = New System.Drawing.Point(482, 172)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(145, 162)
        Me.GroupBox47.TabIndex = 69
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Arbitration (Reg 0x142)"
        '
        'cboARB_MON_TO
        '
        Me.cboARB_MON_TO.Location = New System.Drawing.Point(68, 73)
        Me.cboARB_MON_TO.Name = "cboARB_MON_TO"
        Me.cboARB_MON_TO.Size = New System.Drawing.Size(71, 21)
        Me.cboARB_MON_TO.TabIndex = 64
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 73)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(57, 26)
        Me.Label122.TabIndex = 40
        Me.Label122.Text = "ARB MON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Timeout"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead322
        '
        Me.btnRead322.Location = New System.Drawing.Point(95, 131)
        Me.btnRead322.Name = "btnRead322"
        Me.btnRead322.Size = New System.Drawing.Size(44, 21)
        Me.btnRead322.TabIndex = 38
        Me.btnRead322.Text = "Read"
        Me.btnRead322.UseVisualStyleBackColor = True
        '
        'btnWrite322
        '
        Me.btnWrite322.Location = New System.Drawing.Point(9, 131)
        Me.btnWrite322.Name = "btnWrite322"
        Me.btnWrite322.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite322.TabIndex = 37
        Me.btnWrite322.Text = "Write"
        Me.btnWrite322.UseVisualStyleBackColor = True
        '
        'cboARB_TOen
        '
        Me.cboARB_TOen.Location = New System.Drawing.Point(68, 29)
        Me.cboARB_TOen.Name = "cboARB_TOen"
        Me.cboARB_TOen.Size = New System.Drawing.Size(71, 21)
        Me.cboARB_TOen.TabIndex = 63
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 29)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(61, 26)
        Me.Label123.TabIndex = 10
        Me.Label123.Text = "ARB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Timeout En"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.cboGroupSlaveID)
        Me.GroupBox44.Controls.Add(Me.Label120)
        Me.GroupBox44.Controls.Add(Me.btnRead321)
        Me.GroupBox44.Controls.Add(Me.btnWrite321)
        Me.GroupBox44.Controls.Add(Me.cboGSIDen)
        Me.GroupBox44.Controls.Add(Me.Label121)
        Me.GroupBox44.Location = New System.Drawing.Point(482, 6)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(145, 163)
        Me.GroupBox44.TabIndex = 68
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Group ID (Reg 0x141)"
        '
        'cboGroupSlaveID
        '
        Me.cboGroupSlaveID.Location = New System.Drawing.Point(68, 74)
        Me.cboGroupSlaveID.Name = "cboGroupSlaveID"
        Me.cboGroupSlaveID.Size = New System.Drawing.Size(71, 21)
        Me.cboGroupSlaveID.TabIndex = 64
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 74)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 26)
        Me.Label120.TabIndex = 40
        Me.Label120.Text = "Group" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Slave ID"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead321
        '
        Me.btnRead321.Location = New System.Drawing.Point(95, 132)
        Me.btnRead321.Name = "btnRead321"
        Me.btnRead321.Size = New System.Drawing.Size(44, 21)
        Me.btnRead321.TabIndex = 38
        Me.btnRead321.Text = "Read"
        Me.btnRead321.UseVisualStyleBackColor = True
        '
        'btnWrite321
        '
        Me.btnWrite321.Location = New System.Drawing.Point(9, 132)
        Me.btnWrite321.Name = "btnWrite321"
        Me.btnWrite321.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite321.TabIndex = 37
        Me.btnWrite321.Text = "Write"
        Me.btnWrite321.UseVisualStyleBackColor = True
        '
        'cboGSIDen
        '
        Me.cboGSIDen.Location = New System.Drawing.Point(68, 29)
        Me.cboGSIDen.Name = "cboGSIDen"
        Me.cboGSIDen.Size = New System.Drawing.Size(71, 21)
        Me.cboGSIDen.TabIndex = 63
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 29)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(40, 26)
        Me.Label121.TabIndex = 10
        Me.Label121.Text = "GSID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.numUpDnCapabilityCommand)
        Me.GroupBox41.Controls.Add(Me.numUpDnCapabilityType)
        Me.GroupBox41.Controls.Add(Me.Label119)
        Me.GroupBox41.Controls.Add(Me.btnRead263)
        Me.GroupBox41.Controls.Add(Me.Label116)
        Me.GroupBox41.Controls.Add(Me.btnRead262)
        Me.GroupBox41.Location = New System.Drawing.Point(318, 7)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(158, 162)
        Me.GroupBox41.TabIndex = 67
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Capabilty (Reg 0x106~7)"
        '
        'numUpDnCapabilityCommand
        '
        Me.numUpDnCapabilityCommand.Hexadecimal = True
        Me.numUpDnCapabilityCommand.Location = New System.Drawing.Point(78, 95)
        Me.numUpDnCapabilityCommand.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnCapabilityCommand.Name = "numUpDnCapabilityCommand"
        Me.numUpDnCapabilityCommand.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnCapabilityCommand.TabIndex = 68
        Me.numUpDnCapabilityCommand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numUpDnCapabilityType
        '
        Me.numUpDnCapabilityType.Hexadecimal = True
        Me.numUpDnCapabilityType.Location = New System.Drawing.Point(78, 19)
        Me.numUpDnCapabilityType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnCapabilityType.Name = "numUpDnCapabilityType"
        Me.numUpDnCapabilityType.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnCapabilityType.TabIndex = 67
        Me.numUpDnCapabilityType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 95)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(54, 26)
        Me.Label119.TabIndex = 65
        Me.Label119.Text = "Capability" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead263
        '
        Me.btnRead263.Location = New System.Drawing.Point(85, 131)
        Me.btnRead263.Name = "btnRead263"
        Me.btnRead263.Size = New System.Drawing.Size(44, 21)
        Me.btnRead263.TabIndex = 64
        Me.btnRead263.Text = "Read"
        Me.btnRead263.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 19)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(52, 26)
        Me.Label116.TabIndex = 40
        Me.Label116.Text = "Capability" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead262
        '
        Me.btnRead262.Location = New System.Drawing.Point(85, 55)
        Me.btnRead262.Name = "btnRead262"
        Me.btnRead262.Size = New System.Drawing.Size(44, 21)
        Me.btnRead262.TabIndex = 38
        Me.btnRead262.Text = "Read"
        Me.btnRead262.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label114)
        Me.GroupBox37.Controls.Add(Me.cboMasterWrAddr)
        Me.GroupBox37.Controls.Add(Me.btnRead260)
        Me.GroupBox37.Controls.Add(Me.btnWrite260)
        Me.GroupBox37.Location = New System.Drawing.Point(155, 248)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox37.TabIndex = 65
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Master WrAddr (Reg 0x104)"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 19)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(67, 26)
        Me.Label114.TabIndex = 40
        Me.Label114.Text = "Master Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMasterWrAddr
        '
        Me.cboMasterWrAddr.Location = New System.Drawing.Point(78, 19)
        Me.cboMasterWrAddr.Name = "cboMasterWrAddr"
        Me.cboMasterWrAddr.Size = New System.Drawing.Size(71, 21)
        Me.cboMasterWrAddr.TabIndex = 62
        '
        'btnRead260
        '
        Me.btnRead260.Location = New System.Drawing.Point(105, 55)
        Me.btnRead260.Name = "btnRead260"
        Me.btnRead260.Size = New System.Drawing.Size(44, 21)
        Me.btnRead260.TabIndex = 38
        Me.btnRead260.Text = "Read"
        Me.btnRead260.UseVisualStyleBackColor = True
        '
        'btnWrite260
        '
        Me.btnWrite260.Location = New System.Drawing.Point(10, 55)
        Me.btnWrite260.Name = "btnWrite260"
        Me.btnWrite260.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite260.TabIndex = 37
        Me.btnWrite260.Text = "Write"
        Me.btnWrite260.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label113)
        Me.GroupBox35.Controls.Add(Me.cboLatency)
        Me.GroupBox35.Controls.Add(Me.btnRead259)
        Me.GroupBox35.Controls.Add(Me.btnWrite259)
        Me.GroupBox35.Location = New System.Drawing.Point(155, 112)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(158, 86)
        Me.GroupBox35.TabIndex = 64
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Read Latency (Reg 0x103)"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 19)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(45, 26)
        Me.Label113.TabIndex = 40
        Me.Label113.Text = "Latency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(SCLKs)"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLatency
        '
        Me.cboLatency.Location = New System.Drawing.Point(78, 19)
        Me.cboLatency.Name = "cboLatency"
        Me.cboLatency.Size = New System.Drawing.Size(71, 21)
        Me.cboLatency.TabIndex = 62
        '
        'btnRead259
        '
        Me.btnRead259.Location = New System.Drawing.Point(105, 55)
        Me.btnRead259.Name = "btnRead259"
        Me.btnRead259.Size = New System.Drawing.Size(44, 21)
        Me.btnRead259.TabIndex = 38
        Me.btnRead259.Text = "Read"
        Me.btnRead259.UseVisualStyleBackColor = True
        '
        'btnWrite259
        '
        Me.btnWrite259.Location = New System.Drawing.Point(9, 55)
        Me.btnWrite259.Name = "btnWrite259"
        Me.btnWrite259.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite259.TabIndex = 37
        Me.btnWrite259.Text = "Write"
        Me.btnWrite259.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label112)
        Me.GroupBox34.Controls.Add(Me.cboMasterID)
        Me.GroupBox34.Controls.Add(Me.btnRead258)
        Me.GroupBox34.Controls.Add(Me.btnWrite258)
        Me.GroupBox34.Location = New System.Drawing.Point(4, 248)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(145, 86)
        Me.GroupBox34.TabIndex = 63
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Master ID (Reg 0x102)"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 22)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(53, 13)
        Me.Label112.TabIndex = 40
        Me.Label112.Text = "Master ID"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMasterID
        '
        Me.cboMasterID.Location = New System.Drawing.Point(70, 19)
        Me.cboMasterID.Name = "cboMasterID"
        Me.cboMasterID.Size = New System.Drawing.Size(71, 21)
        Me.cboMasterID.TabIndex = 62
        '
        'btnRead258
        '
        Me.btnRead258.Location = New System.Drawing.Point(95, 55)
        Me.btnRead258.Name = "btnRead258"
        Me.btnRead258.Size = New System.Drawing.Size(44, 21)
        Me.btnRead258.TabIndex = 38
        Me.btnRead258.Text = "Read"
        Me.btnRead258.UseVisualStyleBackColor = True
        '
        'btnWrite258
        '
        Me.btnWrite258.Location = New System.Drawing.Point(11, 55)
        Me.btnWrite258.Name = "btnWrite258"
        Me.btnWrite258.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite258.TabIndex = 37
        Me.btnWrite258.Text = "Write"
        Me.btnWrite258.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.numUpDnSPMIrev)
        Me.GroupBox33.Controls.Add(Me.Label111)
        Me.GroupBox33.Controls.Add(Me.btnRead257)
        Me.GroupBox33.Location = New System.Drawing.Point(4, 149)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(145, 94)
        Me.GroupBox33.TabIndex = 5
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "SPMI Rev (Reg 0x101)"
        '
        'numUpDnSPMIrev
        '
        Me.numUpDnSPMIrev.Hexadecimal = True
        Me.numUpDnSPMIrev.InterceptArrowKeys = False
        Me.numUpDnSPMIrev.Location = New System.Drawing.Point(68, 29)
        Me.numUpDnSPMIrev.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numUpDnSPMIrev.Name = "numUpDnSPMIrev"
        Me.numUpDnSPMIrev.ReadOnly = True
        Me.numUpDnSPMIrev.Size = New System.Drawing.Size(51, 20)
        Me.numUpDnSPMIrev.TabIndex = 63
        Me.numUpDnSPMIrev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 31)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(51, 13)
        Me.Label111.TabIndex = 40
        Me.Label111.Text = "SPMI rev"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead257
        '
        Me.btnRead257.Location = New System.Drawing.Point(75, 64)
        Me.btnRead257.Name = "btnRead257"
        Me.btnRead257.Size = New System.Drawing.Size(44, 21)
        Me.btnRead257.TabIndex = 38
        Me.btnRead257.Text = "Read"
        Me.btnRead257.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.cboUSID)
        Me.GroupBox24.Controls.Add(Me.Label117)
        Me.GroupBox24.Controls.Add(Me.btnRead256)
        Me.GroupBox24.Controls.Add(Me.btnWrite256)
        Me.GroupBox24.Controls.Add(Me.cboRCSen)
        Me.GroupBox24.Controls.Add(Me.Label118)
        Me.GroupBox24.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(145, 136)
        Me.GroupBox24.TabIndex = 4
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "SPMI Control (Reg 0x100)"
        '
        'cboUSID
        '
        Me.cboUSID.Location = New System.Drawing.Point(68, 64)
        Me.cboUSID.Name = "cboUSID"
        Me.cboUSID.Size = New System.Drawing.Size(71, 21)
        Me.cboUSID.TabIndex = 64
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(8, 64)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(33, 13)
        Me.Label117.TabIndex = 40
        Me.Label117.Text = "USID"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRead256
        '
        Me.btnRead256.Location = New System.Drawing.Point(95, 100)
        Me.btnRead256.Name = "btnRead256"
        Me.btnRead256.Size = New System.Drawing.Size(44, 21)
        Me.btnRead256.TabIndex = 38
        Me.btnRead256.Text = "Read"
        Me.btnRead256.UseVisualStyleBackColor = True
        '
        'btnWrite256
        '
        Me.btnWrite256.Location = New System.Drawing.Point(9, 100)
        Me.btnWrite256.Name = "btnWrite256"
        Me.btnWrite256.Size = New System.Drawing.Size(48, 21)
        Me.btnWrite256.TabIndex = 37
        Me.btnWrite256.Text = "Write"
        Me.btnWrite256.UseVisualStyleBackColor = True
        '
        'cboRCSen
        '
        Me.cboRCSen.Location = New System.Drawing.Point(68, 29)
        Me.cboRCSen.Name = "cboRCSen"
        Me.cboRCSen.Size = New System.Drawing.Size(71, 21)
        Me.cboRCSen.TabIndex = 63
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 29)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(50, 13)
        Me.Label118.TabIndex = 10
        Me.Label118.Text = "RCS_EN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.gboxSPMIevent)
        Me.TabPage33.Controls.Add(Me.gboxEVENT5)
        Me.TabPage33.Controls.Add(Me.gboxEVENT1)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(1288, 337)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = "EVENT1/5"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'gboxSPMIevent
        '
        Me.gboxSPMIevent.Controls.Add(Me.Label141)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_quickset)
        Me.gboxSPMIevent.Controls.Add(Me.btnRead355)
        Me.gboxSPMIevent.Controls.Add(Me.btnWrite355)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_7)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_0)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_1)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_2)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_3)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_4)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_5)
        Me.gboxSPMIevent.Controls.Add(Me.cboSPMIerror_MASK_6)
        Me.gboxSPMIevent.Controls.Add(Me.Label132)
        Me.gboxSPMIevent.Controls.Add(Me.Label131)
        Me.gboxSPMIevent.Controls.Add(Me.btnRead354)
        Me.gboxSPMIevent.Controls.Add(Me.btnWrite354)
        Me.gboxSPMIevent.Controls.Add(Me.Panel23)
        Me.gboxSPMIevent.Controls.Add(Me.Panel25)
        Me.gboxSPMIevent.Controls.Add(Me.Panel24)
        Me.gboxSPMIevent.Controls.Add(Me.Panel26)
    End Sub

End Class
