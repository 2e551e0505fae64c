Partial Class frmExtras
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtras))
        Me.tabBank = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.btnReadGPIO = New System.Windows.Forms.Button()
        Me.btnWriteGPIO = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.chkGPIOport_two0 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two1 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two2 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two3 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two4 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two5 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two6 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_two7 = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.chkGPIOport_one0 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one1 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one2 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one3 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one4 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one5 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one6 = New System.Windows.Forms.CheckBox()
        Me.chkGPIOport_one7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.radioI2Cfreq5 = New System.Windows.Forms.RadioButton()
        Me.radioI2Cfreq4 = New System.Windows.Forms.RadioButton()
        Me.radioI2Cfreq3 = New System.Windows.Forms.RadioButton()
        Me.radioI2Cfreq2 = New System.Windows.Forms.RadioButton()
        Me.radioI2Cfreq1 = New System.Windows.Forms.RadioButton()
        Me.radioI2Cfreq0 = New System.Windows.Forms.RadioButton()
        Me.btnUpdateTestAddr = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.pnlSPIconfig = New System.Windows.Forms.Panel()
        Me.chkCS = New System.Windows.Forms.CheckBox()
        Me.chkCPHA = New System.Windows.Forms.CheckBox()
        Me.chkCPOL = New System.Windows.Forms.CheckBox()
        Me.btnClearHIDinfo = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnGetHIDinfo = New System.Windows.Forms.Button()
        Me.btnGetDLLinfo = New System.Windows.Forms.Button()
        Me.txtGetHIDinfo = New System.Windows.Forms.TextBox()
        Me.txtGetDLLinfo = New System.Windows.Forms.TextBox()
        Me.chkRepeatStart = New System.Windows.Forms.CheckBox()
        Me.txtI2Ctestaddr = New System.Windows.Forms.TextBox()
        Me.btnSetAllBit14 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSlaveAddr = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtWPaddr = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTotalReg = New System.Windows.Forms.TextBox()
        Me.txtRegSize = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.btnBBcancel = New System.Windows.Forms.Button()
        Me.btnBBstart = New System.Windows.Forms.Button()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.txtUpDnBBcount = New System.Windows.Forms.NumericUpDown()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.txtUpDnBBdelay = New System.Windows.Forms.NumericUpDown()
        Me.lblDeviceAddr = New System.Windows.Forms.Label()
        Me.btnTestModeAccess0 = New System.Windows.Forms.Button()
        Me.lblAccessReg = New System.Windows.Forms.Label()
        Me.lblAccessCode = New System.Windows.Forms.Label()
        Me.lblInTestMode = New System.Windows.Forms.Label()
        Me.btnTestModeAccess1 = New System.Windows.Forms.Button()
        Me.manualbox = New System.Windows.Forms.GroupBox()
        Me.chkUseWPmode = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtManAddr = New System.Windows.Forms.TextBox()
        Me.btnManQuickSet2 = New System.Windows.Forms.Button()
        Me.btnManQuickSet4 = New System.Windows.Forms.Button()
        Me.btnManQuickSet3 = New System.Windows.Forms.Button()
        Me.btnManQuickSet1 = New System.Windows.Forms.Button()
        Me.btnManQuickSet0 = New System.Windows.Forms.Button()
        Me.txtUpDnManualLSB = New System.Windows.Forms.NumericUpDown()
        Me.txtUpDnManualMSB = New System.Windows.Forms.NumericUpDown()
        Me.txtUpDnManualAddr = New System.Windows.Forms.NumericUpDown()
        Me.lblManualLSB = New System.Windows.Forms.Label()
        Me.lblManualMSB = New System.Windows.Forms.Label()
        Me.lblRegAddr = New System.Windows.Forms.Label()
        Me.btnReadWord = New System.Windows.Forms.Button()
        Me.btnWriteWord = New System.Windows.Forms.Button()
        Me.btnAllTrim1 = New System.Windows.Forms.Button()
        Me.btnAllTrim0 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnHIDConnect = New System.Windows.Forms.Button()
        Me.txtSearchBit = New System.Windows.Forms.TextBox()
        Me.btnIOPAGEset = New System.Windows.Forms.Button()
        Me.btnSearchBit = New System.Windows.Forms.Button()
        Me.btnSearchReg = New System.Windows.Forms.Button()
        Me.btnAllTrim2 = New System.Windows.Forms.Button()
        Me.chkProgram_Customer = New System.Windows.Forms.CheckBox()
        Me.btnEnREAregspace = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAboutExtras = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gBoxSearch = New System.Windows.Forms.GroupBox()
        Me.cboIOPAGE = New System.Windows.Forms.ComboBox()
        Me.gboxIOPAGE = New System.Windows.Forms.GroupBox()
        Me.tabBank.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.pnlSPIconfig.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtUpDnBBcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpDnBBdelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.manualbox.SuspendLayout()
        CType(Me.txtUpDnManualLSB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpDnManualMSB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpDnManualAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gBoxSearch.SuspendLayout()
        Me.gboxIOPAGE.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabBank
        '
        Me.tabBank.Controls.Add(Me.TabPage7)
        Me.tabBank.Location = New System.Drawing.Point(11, 58)
        Me.tabBank.Name = "tabBank"
        Me.tabBank.SelectedIndex = 0
        Me.tabBank.Size = New System.Drawing.Size(924, 392)
        Me.tabBank.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.GroupBox58)
        Me.TabPage7.Controls.Add(Me.GroupBox27)
        Me.TabPage7.Controls.Add(Me.btnUpdateTestAddr)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.txtI2Ctestaddr)
        Me.TabPage7.Controls.Add(Me.btnSetAllBit14)
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.Controls.Add(Me.GroupBox4)
        Me.TabPage7.Controls.Add(Me.lblDeviceAddr)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(916, 366)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "General"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox58
        '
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
        Me.GroupBox58.Location = New System.Drawing.Point(5, 238)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(410, 121)
        Me.GroupBox58.TabIndex = 80
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "uC: GPIO Static Set"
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
        Me.btnReadGPIO.Location = New System.Drawing.Point(281, 85)
        Me.btnReadGPIO.Name = "btnReadGPIO"
        Me.btnReadGPIO.Size = New System.Drawing.Size(44, 21)
        Me.btnReadGPIO.TabIndex = 132
        Me.btnReadGPIO.Text = "Read"
        Me.btnReadGPIO.UseVisualStyleBackColor = True
        '
        'btnWriteGPIO
        '
        Me.btnWriteGPIO.Location = New System.Drawing.Point(337, 85)
        Me.btnWriteGPIO.Name = "btnWriteGPIO"
        Me.btnWriteGPIO.Size = New System.Drawing.Size(48, 21)
        Me.btnWriteGPIO.TabIndex = 131
        Me.btnWriteGPIO.Text = "Write"
        Me.btnWriteGPIO.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(232, 76)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(29, 13)
        Me.Label81.TabIndex = 126
        Me.Label81.Text = "P2.0"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(199, 76)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 13)
        Me.Label82.TabIndex = 125
        Me.Label82.Text = "P2.1"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(166, 76)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 13)
        Me.Label83.TabIndex = 124
        Me.Label83.Text = "P2.2"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(133, 76)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 13)
        Me.Label84.TabIndex = 123
        Me.Label84.Text = "P2.3"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(100, 76)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(29, 13)
        Me.Label85.TabIndex = 122
        Me.Label85.Text = "P2.4"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(67, 76)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 13)
        Me.Label86.TabIndex = 121
        Me.Label86.Text = "P2.5"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(34, 76)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 13)
        Me.Label87.TabIndex = 120
        Me.Label87.Text = "P2.6"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(1, 76)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 13)
        Me.Label88.TabIndex = 119
        Me.Label88.Text = "P2.7"
        '
        'chkGPIOport_two0
        '
        Me.chkGPIOport_two0.AutoSize = True
        Me.chkGPIOport_two0.Location = New System.Drawing.Point(241, 92)
        Me.chkGPIOport_two0.Name = "chkGPIOport_two0"
        Me.chkGPIOport_two0.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two0.TabIndex = 118
        Me.chkGPIOport_two0.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two1
        '
        Me.chkGPIOport_two1.AutoSize = True
        Me.chkGPIOport_two1.Location = New System.Drawing.Point(208, 92)
        Me.chkGPIOport_two1.Name = "chkGPIOport_two1"
        Me.chkGPIOport_two1.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two1.TabIndex = 117
        Me.chkGPIOport_two1.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two2
        '
        Me.chkGPIOport_two2.AutoSize = True
        Me.chkGPIOport_two2.Location = New System.Drawing.Point(175, 92)
        Me.chkGPIOport_two2.Name = "chkGPIOport_two2"
        Me.chkGPIOport_two2.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two2.TabIndex = 116
        Me.chkGPIOport_two2.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two3
        '
        Me.chkGPIOport_two3.AutoSize = True
        Me.chkGPIOport_two3.Location = New System.Drawing.Point(142, 92)
        Me.chkGPIOport_two3.Name = "chkGPIOport_two3"
        Me.chkGPIOport_two3.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two3.TabIndex = 115
        Me.chkGPIOport_two3.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two4
        '
        Me.chkGPIOport_two4.AutoSize = True
        Me.chkGPIOport_two4.Location = New System.Drawing.Point(109, 92)
        Me.chkGPIOport_two4.Name = "chkGPIOport_two4"
        Me.chkGPIOport_two4.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two4.TabIndex = 114
        Me.chkGPIOport_two4.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two5
        '
        Me.chkGPIOport_two5.AutoSize = True
        Me.chkGPIOport_two5.Location = New System.Drawing.Point(76, 92)
        Me.chkGPIOport_two5.Name = "chkGPIOport_two5"
        Me.chkGPIOport_two5.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two5.TabIndex = 113
        Me.chkGPIOport_two5.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two6
        '
        Me.chkGPIOport_two6.AutoSize = True
        Me.chkGPIOport_two6.Location = New System.Drawing.Point(43, 92)
        Me.chkGPIOport_two6.Name = "chkGPIOport_two6"
        Me.chkGPIOport_two6.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two6.TabIndex = 112
        Me.chkGPIOport_two6.UseVisualStyleBackColor = True
        '
        'chkGPIOport_two7
        '
        Me.chkGPIOport_two7.AutoSize = True
        Me.chkGPIOport_two7.Location = New System.Drawing.Point(10, 92)
        Me.chkGPIOport_two7.Name = "chkGPIOport_two7"
        Me.chkGPIOport_two7.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_two7.TabIndex = 111
        Me.chkGPIOport_two7.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(232, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "P1.0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(199, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 13)
        Me.Label52.TabIndex = 109
        Me.Label52.Text = "P1.1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(166, 28)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 13)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "P1.2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(133, 28)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 13)
        Me.Label54.TabIndex = 107
        Me.Label54.Text = "P1.3"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(100, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(29, 13)
        Me.Label74.TabIndex = 106
        Me.Label74.Text = "P1.4"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(67, 28)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 13)
        Me.Label75.TabIndex = 105
        Me.Label75.Text = "P1.5"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(34, 28)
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
        Me.chkGPIOport_one0.Location = New System.Drawing.Point(241, 44)
        Me.chkGPIOport_one0.Name = "chkGPIOport_one0"
        Me.chkGPIOport_one0.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one0.TabIndex = 102
        Me.chkGPIOport_one0.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one1
        '
        Me.chkGPIOport_one1.AutoSize = True
        Me.chkGPIOport_one1.Location = New System.Drawing.Point(208, 44)
        Me.chkGPIOport_one1.Name = "chkGPIOport_one1"
        Me.chkGPIOport_one1.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one1.TabIndex = 101
        Me.chkGPIOport_one1.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one2
        '
        Me.chkGPIOport_one2.AutoSize = True
        Me.chkGPIOport_one2.Location = New System.Drawing.Point(175, 44)
        Me.chkGPIOport_one2.Name = "chkGPIOport_one2"
        Me.chkGPIOport_one2.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one2.TabIndex = 100
        Me.chkGPIOport_one2.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one3
        '
        Me.chkGPIOport_one3.AutoSize = True
        Me.chkGPIOport_one3.Location = New System.Drawing.Point(142, 44)
        Me.chkGPIOport_one3.Name = "chkGPIOport_one3"
        Me.chkGPIOport_one3.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one3.TabIndex = 99
        Me.chkGPIOport_one3.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one4
        '
        Me.chkGPIOport_one4.AutoSize = True
        Me.chkGPIOport_one4.Location = New System.Drawing.Point(109, 44)
        Me.chkGPIOport_one4.Name = "chkGPIOport_one4"
        Me.chkGPIOport_one4.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one4.TabIndex = 98
        Me.chkGPIOport_one4.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one5
        '
        Me.chkGPIOport_one5.AutoSize = True
        Me.chkGPIOport_one5.Location = New System.Drawing.Point(76, 44)
        Me.chkGPIOport_one5.Name = "chkGPIOport_one5"
        Me.chkGPIOport_one5.Size = New System.Drawing.Size(15, 14)
        Me.chkGPIOport_one5.TabIndex = 97
        Me.chkGPIOport_one5.UseVisualStyleBackColor = True
        '
        'chkGPIOport_one6
        '
        Me.chkGPIOport_one6.AutoSize = True
        Me.chkGPIOport_one6.Location = New System.Drawing.Point(43, 44)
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
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq5)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq4)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq3)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq2)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq1)
        Me.GroupBox27.Controls.Add(Me.radioI2Cfreq0)
        Me.GroupBox27.Location = New System.Drawing.Point(323, 3)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(92, 231)
        Me.GroupBox27.TabIndex = 50
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "I2C Frequency"
        '
        'radioI2Cfreq5
        '
        Me.radioI2Cfreq5.AutoSize = True
        Me.radioI2Cfreq5.Location = New System.Drawing.Point(12, 191)
        Me.radioI2Cfreq5.Name = "radioI2Cfreq5"
        Me.radioI2Cfreq5.Size = New System.Drawing.Size(53, 17)
        Me.radioI2Cfreq5.TabIndex = 5
        Me.radioI2Cfreq5.Text = "1MHz"
        Me.radioI2Cfreq5.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq4
        '
        Me.radioI2Cfreq4.AutoSize = True
        Me.radioI2Cfreq4.Location = New System.Drawing.Point(12, 162)
        Me.radioI2Cfreq4.Name = "radioI2Cfreq4"
        Me.radioI2Cfreq4.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq4.TabIndex = 4
        Me.radioI2Cfreq4.Text = "800kHz"
        Me.radioI2Cfreq4.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq3
        '
        Me.radioI2Cfreq3.AutoSize = True
        Me.radioI2Cfreq3.Location = New System.Drawing.Point(12, 133)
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
        Me.radioI2Cfreq2.Location = New System.Drawing.Point(12, 91)
        Me.radioI2Cfreq2.Name = "radioI2Cfreq2"
        Me.radioI2Cfreq2.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq2.TabIndex = 2
        Me.radioI2Cfreq2.TabStop = True
        Me.radioI2Cfreq2.Text = "400kHz"
        Me.ToolTip1.SetToolTip(Me.radioI2Cfreq2, "HID USB module default")
        Me.radioI2Cfreq2.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq1
        '
        Me.radioI2Cfreq1.AutoSize = True
        Me.radioI2Cfreq1.Location = New System.Drawing.Point(12, 62)
        Me.radioI2Cfreq1.Name = "radioI2Cfreq1"
        Me.radioI2Cfreq1.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq1.TabIndex = 1
        Me.radioI2Cfreq1.Text = "200kHz"
        Me.radioI2Cfreq1.UseVisualStyleBackColor = True
        '
        'radioI2Cfreq0
        '
        Me.radioI2Cfreq0.AutoSize = True
        Me.radioI2Cfreq0.Location = New System.Drawing.Point(12, 33)
        Me.radioI2Cfreq0.Name = "radioI2Cfreq0"
        Me.radioI2Cfreq0.Size = New System.Drawing.Size(62, 17)
        Me.radioI2Cfreq0.TabIndex = 0
        Me.radioI2Cfreq0.Text = "100kHz"
        Me.radioI2Cfreq0.UseVisualStyleBackColor = True
        '
        'btnUpdateTestAddr
        '
        Me.btnUpdateTestAddr.Location = New System.Drawing.Point(814, 24)
        Me.btnUpdateTestAddr.Name = "btnUpdateTestAddr"
        Me.btnUpdateTestAddr.Size = New System.Drawing.Size(53, 24)
        Me.btnUpdateTestAddr.TabIndex = 43
        Me.btnUpdateTestAddr.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.btnUpdateTestAddr, "Directly change the Test Address using the previous Test Address")
        Me.btnUpdateTestAddr.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.pnlSPIconfig)
        Me.GroupBox19.Controls.Add(Me.btnClearHIDinfo)
        Me.GroupBox19.Controls.Add(Me.GroupBox5)
        Me.GroupBox19.Controls.Add(Me.chkRepeatStart)
        Me.GroupBox19.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(312, 231)
        Me.GroupBox19.TabIndex = 49
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "HID Dongle Stuff"
        '
        'pnlSPIconfig
        '
        Me.pnlSPIconfig.Controls.Add(Me.chkCS)
        Me.pnlSPIconfig.Controls.Add(Me.chkCPHA)
        Me.pnlSPIconfig.Controls.Add(Me.chkCPOL)
        Me.pnlSPIconfig.Location = New System.Drawing.Point(6, 127)
        Me.pnlSPIconfig.Name = "pnlSPIconfig"
        Me.pnlSPIconfig.Size = New System.Drawing.Size(297, 99)
        Me.pnlSPIconfig.TabIndex = 15
        '
        'chkCS
        '
        Me.chkCS.AutoSize = True
        Me.chkCS.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCS.Checked = True
        Me.chkCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCS.Location = New System.Drawing.Point(213, 11)
        Me.chkCS.Name = "chkCS"
        Me.chkCS.Size = New System.Drawing.Size(73, 57)
        Me.chkCS.TabIndex = 15
        Me.chkCS.Text = "Chip Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= Idle LOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= Idle HIGH"
        Me.chkCS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkCS.UseVisualStyleBackColor = True
        '
        'chkCPHA
        '
        Me.chkCPHA.AutoSize = True
        Me.chkCPHA.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPHA.Location = New System.Drawing.Point(91, 11)
        Me.chkCPHA.Name = "chkCPHA"
        Me.chkCPHA.Size = New System.Drawing.Size(108, 83)
        Me.chkCPHA.TabIndex = 14
        Me.chkCPHA.Text = "Clock Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= latch when data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "goes opposite of idle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= latch when data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "goes same as idle"
        Me.chkCPHA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkCPHA.UseVisualStyleBackColor = True
        '
        'chkCPOL
        '
        Me.chkCPOL.AutoSize = True
        Me.chkCPOL.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkCPOL.Location = New System.Drawing.Point(6, 11)
        Me.chkCPOL.Name = "chkCPOL"
        Me.chkCPOL.Size = New System.Drawing.Size(75, 57)
        Me.chkCPOL.TabIndex = 13
        Me.chkCPOL.Text = "Clock Polarity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0= Idle LOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1= Idle HIGH"
        Me.chkCPOL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkCPOL.UseVisualStyleBackColor = True
        '
        'btnClearHIDinfo
        '
        Me.btnClearHIDinfo.Location = New System.Drawing.Point(216, 21)
        Me.btnClearHIDinfo.Name = "btnClearHIDinfo"
        Me.btnClearHIDinfo.Size = New System.Drawing.Size(76, 24)
        Me.btnClearHIDinfo.TabIndex = 14
        Me.btnClearHIDinfo.Text = "Clear"
        Me.btnClearHIDinfo.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnGetHIDinfo)
        Me.GroupBox5.Controls.Add(Me.btnGetDLLinfo)
        Me.GroupBox5.Controls.Add(Me.txtGetHIDinfo)
        Me.GroupBox5.Controls.Add(Me.txtGetDLLinfo)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 50)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(297, 74)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "HID Info"
        '
        'btnGetHIDinfo
        '
        Me.btnGetHIDinfo.Location = New System.Drawing.Point(6, 44)
        Me.btnGetHIDinfo.Name = "btnGetHIDinfo"
        Me.btnGetHIDinfo.Size = New System.Drawing.Size(89, 19)
        Me.btnGetHIDinfo.TabIndex = 3
        Me.btnGetHIDinfo.Text = "Get HID Info"
        Me.btnGetHIDinfo.UseVisualStyleBackColor = True
        '
        'btnGetDLLinfo
        '
        Me.btnGetDLLinfo.Location = New System.Drawing.Point(6, 19)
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
        Me.txtGetDLLinfo.Location = New System.Drawing.Point(101, 19)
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
        Me.chkRepeatStart.Location = New System.Drawing.Point(12, 21)
        Me.chkRepeatStart.Name = "chkRepeatStart"
        Me.chkRepeatStart.Size = New System.Drawing.Size(168, 30)
        Me.chkRepeatStart.TabIndex = 12
        Me.chkRepeatStart.Text = "Set to Enable I2C repeat start " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for read-back sequence"
        Me.chkRepeatStart.UseVisualStyleBackColor = True
        '
        'txtI2Ctestaddr
        '
        Me.txtI2Ctestaddr.Location = New System.Drawing.Point(769, 26)
        Me.txtI2Ctestaddr.Name = "txtI2Ctestaddr"
        Me.txtI2Ctestaddr.Size = New System.Drawing.Size(39, 20)
        Me.txtI2Ctestaddr.TabIndex = 42
        Me.txtI2Ctestaddr.Text = "1D"
        Me.txtI2Ctestaddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtI2Ctestaddr, "Enter the Addess to be set and used in TestMode Access and R/W")
        '
        'btnSetAllBit14
        '
        Me.btnSetAllBit14.Location = New System.Drawing.Point(778, 325)
        Me.btnSetAllBit14.Name = "btnSetAllBit14"
        Me.btnSetAllBit14.Size = New System.Drawing.Size(69, 34)
        Me.btnSetAllBit14.TabIndex = 11
        Me.btnSetAllBit14.Text = "Set/Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All b14"
        Me.ToolTip1.SetToolTip(Me.btnSetAllBit14, "Set/Clear (Toggle) ALL Trim bit b<14>")
        Me.btnSetAllBit14.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSlaveAddr)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtWPaddr)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.txtTotalReg)
        Me.GroupBox3.Controls.Add(Me.txtRegSize)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Location = New System.Drawing.Point(421, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(180, 174)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Load File Summary"
        '
        'txtSlaveAddr
        '
        Me.txtSlaveAddr.Location = New System.Drawing.Point(14, 146)
        Me.txtSlaveAddr.Name = "txtSlaveAddr"
        Me.txtSlaveAddr.ReadOnly = True
        Me.txtSlaveAddr.Size = New System.Drawing.Size(48, 20)
        Me.txtSlaveAddr.TabIndex = 20
        Me.txtSlaveAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(68, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Slave Addr Options"
        '
        'txtWPaddr
        '
        Me.txtWPaddr.Location = New System.Drawing.Point(14, 106)
        Me.txtWPaddr.Name = "txtWPaddr"
        Me.txtWPaddr.ReadOnly = True
        Me.txtWPaddr.Size = New System.Drawing.Size(48, 20)
        Me.txtWPaddr.TabIndex = 18
        Me.txtWPaddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(68, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "WP Addr Options"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(47, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 26)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "# of Test/Trim " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reg Loaded"
        '
        'txtTotalReg
        '
        Me.txtTotalReg.Location = New System.Drawing.Point(14, 25)
        Me.txtTotalReg.Name = "txtTotalReg"
        Me.txtTotalReg.ReadOnly = True
        Me.txtTotalReg.Size = New System.Drawing.Size(27, 20)
        Me.txtTotalReg.TabIndex = 14
        Me.txtTotalReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRegSize
        '
        Me.txtRegSize.Location = New System.Drawing.Point(14, 66)
        Me.txtRegSize.Name = "txtRegSize"
        Me.txtRegSize.ReadOnly = True
        Me.txtRegSize.Size = New System.Drawing.Size(27, 20)
        Me.txtRegSize.TabIndex = 16
        Me.txtRegSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(47, 60)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 26)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Reg Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(# of bits)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label160)
        Me.GroupBox4.Controls.Add(Me.btnBBcancel)
        Me.GroupBox4.Controls.Add(Me.btnBBstart)
        Me.GroupBox4.Controls.Add(Me.Label159)
        Me.GroupBox4.Controls.Add(Me.txtUpDnBBcount)
        Me.GroupBox4.Controls.Add(Me.Label158)
        Me.GroupBox4.Controls.Add(Me.txtUpDnBBdelay)
        Me.GroupBox4.Location = New System.Drawing.Point(421, 194)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(351, 165)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bit Bang (HID dongle, GPIO P1.2)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 21)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(336, 39)
        Me.Label160.TabIndex = 6
        Me.Label160.Text = "Guide: Once the bitbang clock generator is started, will not be able to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "correctly toggle" &
    " other GPIOs set bu the GUI until completed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "But I2C still works ok (can send" &
    " at same time as clocking)."
        '
        'btnBBcancel
        '
        Me.btnBBcancel.Location = New System.Drawing.Point(256, 123)
        Me.btnBBcancel.Name = "btnBBcancel"
        Me.btnBBcancel.Size = New System.Drawing.Size(71, 28)
        Me.btnBBcancel.TabIndex = 5
        Me.btnBBcancel.Text = "Cancel"
        Me.btnBBcancel.UseVisualStyleBackColor = True
        '
        'btnBBstart
        '
        Me.btnBBstart.Location = New System.Drawing.Point(256, 76)
        Me.btnBBstart.Name = "btnBBstart"
        Me.btnBBstart.Size = New System.Drawing.Size(71, 28)
        Me.btnBBstart.TabIndex = 4
        Me.btnBBstart.Text = "Start"
        Me.btnBBstart.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(23, 129)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(123, 26)
        Me.Label159.TabIndex = 3
        Me.Label159.Text = "# HIGH pulses (0~2048)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Creates a H=>L Cycle"
        '
        'txtUpDnBBcount
        '
        Me.txtUpDnBBcount.Location = New System.Drawing.Point(172, 129)
        Me.txtUpDnBBcount.Maximum = New Decimal(New Integer() {2048, 0, 0, 0})
        Me.txtUpDnBBcount.Name = "txtUpDnBBcount"
        Me.txtUpDnBBcount.Size = New System.Drawing.Size(51, 20)
        Me.txtUpDnBBcount.TabIndex = 2
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(25, 82)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(121, 39)
        Me.Label158.TabIndex = 1
        Me.Label158.Text = "Extra delay (ms) (0~500)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*enter 0 for fastest " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible frequency*"
        '
        'txtUpDnBBdelay
        '
        Me.txtUpDnBBdelay.Location = New System.Drawing.Point(172, 82)
        Me.txtUpDnBBdelay.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtUpDnBBdelay.Name = "txtUpDnBBdelay"
        Me.txtUpDnBBdelay.Size = New System.Drawing.Size(51, 20)
        Me.txtUpDnBBdelay.TabIndex = 0
        '
        'lblDeviceAddr
        '
        Me.lblDeviceAddr.AutoSize = True
        Me.lblDeviceAddr.Location = New System.Drawing.Point(666, 22)
        Me.lblDeviceAddr.Name = "lblDeviceAddr"
        Me.lblDeviceAddr.Size = New System.Drawing.Size(97, 26)
        Me.lblDeviceAddr.TabIndex = 8
        Me.lblDeviceAddr.Text = "7-bit Test Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Device Addr (HEX)"
        Me.lblDeviceAddr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTestModeAccess0
        '
        Me.btnTestModeAccess0.Location = New System.Drawing.Point(464, 20)
        Me.btnTestModeAccess0.Name = "btnTestModeAccess0"
        Me.btnTestModeAccess0.Size = New System.Drawing.Size(100, 28)
        Me.btnTestModeAccess0.TabIndex = 1
        Me.btnTestModeAccess0.Text = "Enter Test Mode"
        Me.ToolTip1.SetToolTip(Me.btnTestModeAccess0, "Enter Test Mode and set the indicated Test Address")
        Me.btnTestModeAccess0.UseVisualStyleBackColor = True
        '
        'lblAccessReg
        '
        Me.lblAccessReg.AutoSize = True
        Me.lblAccessReg.Location = New System.Drawing.Point(580, 39)
        Me.lblAccessReg.Name = "lblAccessReg"
        Me.lblAccessReg.Size = New System.Drawing.Size(93, 13)
        Me.lblAccessReg.TabIndex = 2
        Me.lblAccessReg.Text = "Access Reg: TBD"
        '
        'lblAccessCode
        '
        Me.lblAccessCode.AutoSize = True
        Me.lblAccessCode.Location = New System.Drawing.Point(700, 39)
        Me.lblAccessCode.Name = "lblAccessCode"
        Me.lblAccessCode.Size = New System.Drawing.Size(98, 13)
        Me.lblAccessCode.TabIndex = 3
        Me.lblAccessCode.Text = "Access Code: TBD"
        '
        'lblInTestMode
        '
        Me.lblInTestMode.AutoSize = True
        Me.lblInTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInTestMode.Location = New System.Drawing.Point(610, 20)
        Me.lblInTestMode.Name = "lblInTestMode"
        Me.lblInTestMode.Size = New System.Drawing.Size(168, 20)
        Me.lblInTestMode.TabIndex = 4
        Me.lblInTestMode.Text = "Test Mode Disabled"
        '
        'btnTestModeAccess1
        '
        Me.btnTestModeAccess1.Location = New System.Drawing.Point(844, 21)
        Me.btnTestModeAccess1.Name = "btnTestModeAccess1"
        Me.btnTestModeAccess1.Size = New System.Drawing.Size(87, 28)
        Me.btnTestModeAccess1.TabIndex = 6
        Me.btnTestModeAccess1.Text = "Exit Test Mode"
        Me.btnTestModeAccess1.UseVisualStyleBackColor = True
        '
        'manualbox
        '
        Me.manualbox.Controls.Add(Me.chkUseWPmode)
        Me.manualbox.Controls.Add(Me.Label3)
        Me.manualbox.Controls.Add(Me.txtManAddr)
        Me.manualbox.Controls.Add(Me.btnManQuickSet2)
        Me.manualbox.Controls.Add(Me.btnManQuickSet4)
        Me.manualbox.Controls.Add(Me.btnManQuickSet3)
        Me.manualbox.Controls.Add(Me.btnManQuickSet1)
        Me.manualbox.Controls.Add(Me.btnManQuickSet0)
        Me.manualbox.Controls.Add(Me.txtUpDnManualLSB)
        Me.manualbox.Controls.Add(Me.txtUpDnManualMSB)
        Me.manualbox.Controls.Add(Me.txtUpDnManualAddr)
        Me.manualbox.Controls.Add(Me.lblManualLSB)
        Me.manualbox.Controls.Add(Me.lblManualMSB)
        Me.manualbox.Controls.Add(Me.lblRegAddr)
        Me.manualbox.Controls.Add(Me.btnReadWord)
        Me.manualbox.Controls.Add(Me.btnWriteWord)
        Me.manualbox.Location = New System.Drawing.Point(11, 455)
        Me.manualbox.Name = "manualbox"
        Me.manualbox.Size = New System.Drawing.Size(648, 93)
        Me.manualbox.TabIndex = 7
        Me.manualbox.TabStop = False
        Me.manualbox.Text = "Manual Transaction"
        '
        'chkUseWPmode
        '
        Me.chkUseWPmode.AutoSize = True
        Me.chkUseWPmode.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkUseWPmode.Location = New System.Drawing.Point(589, 30)
        Me.chkUseWPmode.Name = "chkUseWPmode"
        Me.chkUseWPmode.Size = New System.Drawing.Size(51, 44)
        Me.chkUseWPmode.TabIndex = 45
        Me.chkUseWPmode.Text = "Use WP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mode"
        Me.chkUseWPmode.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.chkUseWPmode, "Unchecked: normal I2C Write, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Checked: Use custom WP seqeunce")
        Me.chkUseWPmode.UseVisualStyleBackColor = True
        Me.chkUseWPmode.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(154, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 26)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "7-bit Dev" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Addr (HEX)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtManAddr
        '
        Me.txtManAddr.Location = New System.Drawing.Point(114, 65)
        Me.txtManAddr.Name = "txtManAddr"
        Me.txtManAddr.Size = New System.Drawing.Size(39, 20)
        Me.txtManAddr.TabIndex = 43
        Me.txtManAddr.Text = "1D"
        Me.txtManAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnManQuickSet2
        '
        Me.btnManQuickSet2.Location = New System.Drawing.Point(327, 67)
        Me.btnManQuickSet2.Name = "btnManQuickSet2"
        Me.btnManQuickSet2.Size = New System.Drawing.Size(50, 20)
        Me.btnManQuickSet2.TabIndex = 37
        Me.btnManQuickSet2.Text = "0x07FF"
        Me.btnManQuickSet2.UseVisualStyleBackColor = True
        '
        'btnManQuickSet4
        '
        Me.btnManQuickSet4.Location = New System.Drawing.Point(442, 67)
        Me.btnManQuickSet4.Name = "btnManQuickSet4"
        Me.btnManQuickSet4.Size = New System.Drawing.Size(50, 20)
        Me.btnManQuickSet4.TabIndex = 36
        Me.btnManQuickSet4.Text = "0x0555"
        Me.btnManQuickSet4.UseVisualStyleBackColor = True
        '
        'btnManQuickSet3
        '
        Me.btnManQuickSet3.Location = New System.Drawing.Point(383, 67)
        Me.btnManQuickSet3.Name = "btnManQuickSet3"
        Me.btnManQuickSet3.Size = New System.Drawing.Size(53, 20)
        Me.btnManQuickSet3.TabIndex = 35
        Me.btnManQuickSet3.Text = "0x0AAA"
        Me.btnManQuickSet3.UseVisualStyleBackColor = True
        '
        'btnManQuickSet1
        '
        Me.btnManQuickSet1.Location = New System.Drawing.Point(271, 67)
        Me.btnManQuickSet1.Name = "btnManQuickSet1"
        Me.btnManQuickSet1.Size = New System.Drawing.Size(50, 20)
        Me.btnManQuickSet1.TabIndex = 34
        Me.btnManQuickSet1.Text = "0xFFFF"
        Me.btnManQuickSet1.UseVisualStyleBackColor = True
        '
        'btnManQuickSet0
        '
        Me.btnManQuickSet0.Location = New System.Drawing.Point(215, 67)
        Me.btnManQuickSet0.Name = "btnManQuickSet0"
        Me.btnManQuickSet0.Size = New System.Drawing.Size(50, 20)
        Me.btnManQuickSet0.TabIndex = 33
        Me.btnManQuickSet0.Text = "0x0000"
        Me.btnManQuickSet0.UseVisualStyleBackColor = True
        '
        'txtUpDnManualLSB
        '
        Me.txtUpDnManualLSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpDnManualLSB.Hexadecimal = True
        Me.txtUpDnManualLSB.Location = New System.Drawing.Point(58, 68)
        Me.txtUpDnManualLSB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtUpDnManualLSB.Name = "txtUpDnManualLSB"
        Me.txtUpDnManualLSB.Size = New System.Drawing.Size(50, 20)
        Me.txtUpDnManualLSB.TabIndex = 29
        Me.txtUpDnManualLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUpDnManualMSB
        '
        Me.txtUpDnManualMSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpDnManualMSB.Hexadecimal = True
        Me.txtUpDnManualMSB.Location = New System.Drawing.Point(58, 45)
        Me.txtUpDnManualMSB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtUpDnManualMSB.Name = "txtUpDnManualMSB"
        Me.txtUpDnManualMSB.Size = New System.Drawing.Size(50, 20)
        Me.txtUpDnManualMSB.TabIndex = 28
        Me.txtUpDnManualMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUpDnManualAddr
        '
        Me.txtUpDnManualAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpDnManualAddr.Hexadecimal = True
        Me.txtUpDnManualAddr.Location = New System.Drawing.Point(58, 19)
        Me.txtUpDnManualAddr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtUpDnManualAddr.Name = "txtUpDnManualAddr"
        Me.txtUpDnManualAddr.Size = New System.Drawing.Size(50, 20)
        Me.txtUpDnManualAddr.TabIndex = 27
        Me.txtUpDnManualAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblManualLSB
        '
        Me.lblManualLSB.AutoSize = True
        Me.lblManualLSB.Location = New System.Drawing.Point(6, 70)
        Me.lblManualLSB.Name = "lblManualLSB"
        Me.lblManualLSB.Size = New System.Drawing.Size(51, 13)
        Me.lblManualLSB.TabIndex = 9
        Me.lblManualLSB.Text = "Low Byte"
        Me.lblManualLSB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblManualMSB
        '
        Me.lblManualMSB.AutoSize = True
        Me.lblManualMSB.Location = New System.Drawing.Point(5, 47)
        Me.lblManualMSB.Name = "lblManualMSB"
        Me.lblManualMSB.Size = New System.Drawing.Size(53, 13)
        Me.lblManualMSB.TabIndex = 8
        Me.lblManualMSB.Text = "High Byte"
        Me.lblManualMSB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRegAddr
        '
        Me.lblRegAddr.AutoSize = True
        Me.lblRegAddr.Location = New System.Drawing.Point(12, 21)
        Me.lblRegAddr.Name = "lblRegAddr"
        Me.lblRegAddr.Size = New System.Drawing.Size(46, 13)
        Me.lblRegAddr.TabIndex = 7
        Me.lblRegAddr.Text = "Register"
        Me.lblRegAddr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReadWord
        '
        Me.btnReadWord.Location = New System.Drawing.Point(504, 53)
        Me.btnReadWord.Name = "btnReadWord"
        Me.btnReadWord.Size = New System.Drawing.Size(78, 32)
        Me.btnReadWord.TabIndex = 1
        Me.btnReadWord.Text = "Read Reg"
        Me.btnReadWord.UseVisualStyleBackColor = True
        '
        'btnWriteWord
        '
        Me.btnWriteWord.Location = New System.Drawing.Point(504, 15)
        Me.btnWriteWord.Name = "btnWriteWord"
        Me.btnWriteWord.Size = New System.Drawing.Size(78, 32)
        Me.btnWriteWord.TabIndex = 0
        Me.btnWriteWord.Text = "Write Reg"
        Me.btnWriteWord.UseVisualStyleBackColor = True
        '
        'btnAllTrim1
        '
        Me.btnAllTrim1.Location = New System.Drawing.Point(881, 508)
        Me.btnAllTrim1.Name = "btnAllTrim1"
        Me.btnAllTrim1.Size = New System.Drawing.Size(50, 34)
        Me.btnAllTrim1.TabIndex = 10
        Me.btnAllTrim1.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Reg"
        Me.ToolTip1.SetToolTip(Me.btnAllTrim1, "Read all registers shown on this form's tabs")
        Me.btnAllTrim1.UseVisualStyleBackColor = True
        '
        'btnAllTrim0
        '
        Me.btnAllTrim0.Location = New System.Drawing.Point(881, 460)
        Me.btnAllTrim0.Name = "btnAllTrim0"
        Me.btnAllTrim0.Size = New System.Drawing.Size(50, 34)
        Me.btnAllTrim0.TabIndex = 12
        Me.btnAllTrim0.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Reg"
        Me.ToolTip1.SetToolTip(Me.btnAllTrim0, "Write all registers shown on this form's tabs")
        Me.btnAllTrim0.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 6000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'btnHIDConnect
        '
        Me.btnHIDConnect.BackColor = System.Drawing.SystemColors.Control
        Me.btnHIDConnect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHIDConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHIDConnect.Location = New System.Drawing.Point(8, 18)
        Me.btnHIDConnect.Name = "btnHIDConnect"
        Me.btnHIDConnect.Size = New System.Drawing.Size(74, 20)
        Me.btnHIDConnect.TabIndex = 0
        Me.btnHIDConnect.Text = "CONNECT"
        Me.ToolTip1.SetToolTip(Me.btnHIDConnect, "Click to (re)Connect to Mivatra HID USB Dongle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: will reset all GPIOs to default s" &
        "tate")
        Me.btnHIDConnect.UseVisualStyleBackColor = False
        '
        'txtSearchBit
        '
        Me.txtSearchBit.Location = New System.Drawing.Point(9, 65)
        Me.txtSearchBit.Name = "txtSearchBit"
        Me.txtSearchBit.Size = New System.Drawing.Size(107, 20)
        Me.txtSearchBit.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.txtSearchBit, "Enter name to search/locate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Not case sensitive.")
        '
        'btnIOPAGEset
        '
        Me.btnIOPAGEset.Location = New System.Drawing.Point(121, 17)
        Me.btnIOPAGEset.Name = "btnIOPAGEset"
        Me.btnIOPAGEset.Size = New System.Drawing.Size(53, 24)
        Me.btnIOPAGEset.TabIndex = 83
        Me.btnIOPAGEset.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btnIOPAGEset, "Directly change the Test Address using the previous Test Address")
        Me.btnIOPAGEset.UseVisualStyleBackColor = True
        '
        'btnSearchBit
        '
        Me.btnSearchBit.Location = New System.Drawing.Point(9, 20)
        Me.btnSearchBit.Name = "btnSearchBit"
        Me.btnSearchBit.Size = New System.Drawing.Size(50, 34)
        Me.btnSearchBit.TabIndex = 45
        Me.btnSearchBit.Text = "Bit Name"
        Me.ToolTip1.SetToolTip(Me.btnSearchBit, "Find all bit names containing the text string" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Case-insensitive")
        Me.btnSearchBit.UseVisualStyleBackColor = True
        '
        'btnSearchReg
        '
        Me.btnSearchReg.Location = New System.Drawing.Point(65, 20)
        Me.btnSearchReg.Name = "btnSearchReg"
        Me.btnSearchReg.Size = New System.Drawing.Size(50, 34)
        Me.btnSearchReg.TabIndex = 47
        Me.btnSearchReg.Text = "Reg Name"
        Me.ToolTip1.SetToolTip(Me.btnSearchReg, "Find all reg names containing the text string" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Case-insensitive")
        Me.btnSearchReg.UseVisualStyleBackColor = True
        '
        'btnAllTrim2
        '
        Me.btnAllTrim2.Location = New System.Drawing.Point(793, 507)
        Me.btnAllTrim2.Name = "btnAllTrim2"
        Me.btnAllTrim2.Size = New System.Drawing.Size(80, 34)
        Me.btnAllTrim2.TabIndex = 44
        Me.btnAllTrim2.Text = "Program " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EEPROM"
        Me.ToolTip1.SetToolTip(Me.btnAllTrim2, "Program EEPROM (set reg0xFF bits)")
        Me.btnAllTrim2.UseVisualStyleBackColor = True
        '
        'chkProgram_Customer
        '
        Me.chkProgram_Customer.AutoSize = True
        Me.chkProgram_Customer.Location = New System.Drawing.Point(792, 477)
        Me.chkProgram_Customer.Name = "chkProgram_Customer"
        Me.chkProgram_Customer.Size = New System.Drawing.Size(89, 30)
        Me.chkProgram_Customer.TabIndex = 83
        Me.chkProgram_Customer.Text = "Program non-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trim Banks?"
        Me.ToolTip1.SetToolTip(Me.chkProgram_Customer, "Checked = Set bit in reg0xFF to also program Cusomter and REA register banks when " &
        """Program EEPROM"" is clicked" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked = Only program Elmerex interna" &
        "l trim banks when ""Program EEPROM"" is clicked")
        Me.chkProgram_Customer.UseVisualStyleBackColor = True
        '
        'btnEnREAregspace
        '
        Me.btnEnREAregspace.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEnREAregspace.Location = New System.Drawing.Point(382, 21)
        Me.btnEnREAregspace.Name = "btnEnREAregspace"
        Me.btnEnREAregspace.Size = New System.Drawing.Size(71, 27)
        Me.btnEnREAregspace.TabIndex = 84
        Me.btnEnREAregspace.Text = "enWr REA"
        Me.ToolTip1.SetToolTip(Me.btnEnREAregspace, "Click to enable I2C Write to REA regspace, using Main I2C Address")
        Me.btnEnREAregspace.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave, Me.mnuOpen, Me.mnuExit})
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        Me.ToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem.Text = "File"
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeyDisplayString = "Ctrl+S"
        Me.mnuSave.Size = New System.Drawing.Size(146, 22)
        Me.mnuSave.Text = "&Save"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeyDisplayString = "Ctrl+O"
        Me.mnuOpen.Size = New System.Drawing.Size(146, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeyDisplayString = "Ctrl+X"
        Me.mnuExit.Size = New System.Drawing.Size(146, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAboutExtras})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'mnuAboutExtras
        '
        Me.mnuAboutExtras.Name = "mnuAboutExtras"
        Me.mnuAboutExtras.Size = New System.Drawing.Size(107, 22)
        Me.mnuAboutExtras.Text = "&About"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHIDConnect)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(93, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(91, 49)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HID Status"
        '
        'gBoxSearch
        '
        Me.gBoxSearch.Controls.Add(Me.btnSearchReg)
        Me.gBoxSearch.Controls.Add(Me.txtSearchBit)
        Me.gBoxSearch.Controls.Add(Me.btnSearchBit)
        Me.gBoxSearch.Location = New System.Drawing.Point(665, 455)
        Me.gBoxSearch.Name = "gBoxSearch"
        Me.gBoxSearch.Size = New System.Drawing.Size(121, 93)
        Me.gBoxSearch.TabIndex = 81
        Me.gBoxSearch.TabStop = False
        Me.gBoxSearch.Text = "Search Names"
        '
        'cboIOPAGE
        '
        Me.cboIOPAGE.FormattingEnabled = True
        Me.cboIOPAGE.Location = New System.Drawing.Point(6, 20)
        Me.cboIOPAGE.Name = "cboIOPAGE"
        Me.cboIOPAGE.Size = New System.Drawing.Size(92, 21)
        Me.cboIOPAGE.TabIndex = 82
        '
        'gboxIOPAGE
        '
        Me.gboxIOPAGE.Controls.Add(Me.btnIOPAGEset)
        Me.gboxIOPAGE.Controls.Add(Me.cboIOPAGE)
        Me.gboxIOPAGE.Location = New System.Drawing.Point(189, 11)
        Me.gboxIOPAGE.Name = "gboxIOPAGE"
        Me.gboxIOPAGE.Size = New System.Drawing.Size(181, 49)
        Me.gboxIOPAGE.TabIndex = 82
        Me.gboxIOPAGE.TabStop = False
        Me.gboxIOPAGE.Text = "PMIC :: IO_PAGE Setup"
        '
        'frmExtras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(947, 555)
        Me.Controls.Add(Me.btnEnREAregspace)
        Me.Controls.Add(Me.chkProgram_Customer)
        Me.Controls.Add(Me.gboxIOPAGE)
        Me.Controls.Add(Me.gBoxSearch)
        Me.Controls.Add(Me.btnAllTrim2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAllTrim0)
        Me.Controls.Add(Me.btnAllTrim1)
        Me.Controls.Add(Me.manualbox)
        Me.Controls.Add(Me.btnTestModeAccess1)
        Me.Controls.Add(Me.lblInTestMode)
        Me.Controls.Add(Me.lblAccessCode)
        Me.Controls.Add(Me.lblAccessReg)
        Me.Controls.Add(Me.btnTestModeAccess0)
        Me.Controls.Add(Me.tabBank)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmExtras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabBank.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.pnlSPIconfig.ResumeLayout(False)
        Me.pnlSPIconfig.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txtUpDnBBcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpDnBBdelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.manualbox.ResumeLayout(False)
        Me.manualbox.PerformLayout()
        CType(Me.txtUpDnManualLSB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpDnManualMSB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpDnManualAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.gBoxSearch.ResumeLayout(False)
        Me.gBoxSearch.PerformLayout()
        Me.gboxIOPAGE.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
