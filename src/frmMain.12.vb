' Fills the main form's combo boxes with their option text, sets each control's starting selection
' or value, positions the fault bit labels and buttons, and attaches shared click and selection
' handlers to whole families of controls. Most controls are found by a string name built from a
' prefix, a row word or register number, and a bit index, and passed to getControlFromName. Every
' generated name must therefore match a control of the cast type. The flags preventInputPause,
' preventCombo, preventMsgBox and preventTxtBox are raised around some stretches of setup and
' lowered afterward. Helper routines such as ProcessControls_cbo_EnableBuck, Calc_VoBUCK,
' ProcessControls_cbo_FAULT and Calc_MinVout are called between these steps. The isEngineeringMode
' flag adds extra list choices and keeps one tab and a few controls that are otherwise removed or
' hidden.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub setupformobjectattributes()
        ' preventInputPause is raised only for the Global Tab region and is lowered before the
        ' Fault Tab setup begins, so every later region runs with it cleared.
        preventInputPause = True

        Me.Text = "RAA215300 Evaluation Software"
        ' When isEngineeringMode is False the title stays plain, TabPage99 is removed and several
        ' script, mask and REA controls are hidden; cboI2C_Write_REA and cboScript_NACK_Setup are
        ' still set up below, so code that reads them by name finds them populated.
        If isEngineeringMode Then
            Me.Text = "RAA215300 Evaluation Software (Engineering Mode)"
        Else
            ' Removing a page from TabPages takes it off the tab strip without disposing it, so
            ' its controls can still be reached by name.
            tabBank.TabPages.Remove(Me.TabPage99)
            btnScriptFormatExample.Visible = False
            cboScript_NACK_Setup.Visible = False
            chkMaskNackMsg.Visible = False
            chkMaskHIDerrMsg.Visible = False
            cboI2C_Write_REA.Visible = False
            lblI2C_Write_REA.Visible = False
            GroupBox52.Visible = False
        End If


#Region "Form Load - Global Tab"
        ' tagstr is reused as the name prefix for every handler-wiring loop in the later regions.
        Dim tagstr As String
        'Device Addressing
        With cboDeviceAddr0
            ' Index 0 is a default entry built from 18, followed by entries built from 1 through
            ' 127, so the list has 128 items. For any index k of 1 or more, the entry is built
            ' from k, and the value 18 therefore appears at both index 0 and index 18.
            .Items.Add("0x" & hexpad(18, 8))
            For i = 1 To 127
                .Items.Add("0x" & hexpad(i, 8))
            Next i
            .SelectedIndex = 0
            .Enabled = True
        End With
        'Device Addressing
        With cboDeviceAddr1
            ' This uses the same layout as cboDeviceAddr0, but the leading default entry is built
            ' from 111, which appears again at index 111.
            .Items.Add("0x" & hexpad(111, 8))
            For i = 1 To 127
                .Items.Add("0x" & hexpad(i, 8))
            Next i
            .SelectedIndex = 0
            .Enabled = True
        End With

        ' Index 0, writes disabled, is the starting state in every mode, even when the control is
        ' hidden.
        With cboI2C_Write_REA
            .Items.Add("Disable I2C write to REA space")
            .Items.Add("Enable I2C write to REA space")
            .SelectedIndex = 0
            .DropDownWidth = 175
        End With

        ' This two-state lock selector starts at Unlocked, and the 200-pixel drop-down width fits
        ' the long item text.
        With cboMPIO_Config_Lock
            .Items.Add("Unlocked:: MPIOx Config Reg0x8A~8F")
            .Items.Add("Locked:: MPIOx Config Reg0x8A~8F")
            .SelectedIndex = 0
            .DropDownWidth = 200
        End With

        ' No items are added here, so this combo must already hold entries when this runs; setting
        ' SelectedIndex 0 on an empty list throws ArgumentOutOfRangeException.
        With cboScript_NACK_Setup
            .SelectedIndex = 0
            .DropDownWidth = 350
        End With
        ' Both file menu items are made visible here regardless of isEngineeringMode.
        mnuFileSave.Visible = True
        mnuFileOpen.Visible = True

        ' preventCombo and preventMsgBox are raised only while the single I2C entry is added and
        ' are lowered right after; this code sets no selection on cboInterfaceSel.
        preventCombo = True
        preventMsgBox = True
        With cboInterfaceSel
            .Items.Add("I2C")
        End With
        preventCombo = False
        preventMsgBox = False


        'SPMI Phy
        With cboSPMIfreq
            ' Each entry is 25 divided by its list position. Positions 1 to 25 give MHz, from
            ' 25.000MHz down to 1.000MHz. Positions 26 to 250 give kHz with a three-digit integer
            ' part, from 961.5kHz down to 100.0kHz. Positions 251 to 255 use #00.0, so values
            ' below 100 drop the leading zero; for example, 25000/251 shows 99.6kHz. List index k
            ' therefore corresponds to divisor k+1.
            For i = 1 To 25
                .Items.Add(Format(25 / (i), "0.000") & "MHz")
            Next i
            For i = 26 To 250
                .Items.Add(Format(25000 / (i), "000.0") & "kHz")
            Next i
            For i = 251 To 255
                .Items.Add(Format(25000 / (i), "#00.0") & "kHz")
            Next i
            ' Index 31 is divisor 32, that is 25000/32 = 781.25kHz, shown to one decimal.
            .SelectedIndex = 31
        End With
        With cboSPMIReadLatency
            ' There are 256 entries, with the list index equal to the clock count, so the default
            ' index 0 means 0 CLK.
            For i = 0 To 255
                .Items.Add(Format(i & " CLK", ""))
            Next i
            .SelectedIndex = 0
        End With
        With cboInternalSlaveEn
            ' Format with an empty format string returns the text unchanged; index 1, Enable, is
            ' the default.
            .Items.Add(Format("Disable", ""))
            .Items.Add(Format("Enable", ""))
            .SelectedIndex = 1
        End With
        With cboInternalSlaveUSID
            ' There are 16 entries whose index equals the number shown, 0 to 15.
            For i = 0 To 15
                .Items.Add(Format(i, ""))
            Next i
            .SelectedIndex = 0
        End With


        ' All ten frequency radio buttons share radioI2Cfreq_CheckedChanged. CheckedChanged fires
        ' for the button being cleared as well as the one being checked, so a single switch
        ' between two buttons invokes the handler twice.
        AddHandler radioI2Cfreq0.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq1.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq2.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq3.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq4.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq5.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq10.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq11.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq12.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq15.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged



        ' The flag is lowered here, at the end of the Global Tab region, not at the end of the
        ' routine.
        preventInputPause = False

#End Region
#Region "Form Load - Fault Tab"
        'Set Labels and buttons
        For index = 0 To 11
            ' Twelve bit labels are spaced 40 pixels apart from right to left, all at y = 16:
            ' index 0 sits at x = 470, index 7 at 190 and index 11 at 30. Bit 0 is therefore the
            ' rightmost column.
            With CType(getControlFromName(Me, "lblBitName" & index), Label)
                .Location = New Point(470 - 40 * index, 16)
                .TextAlign = ContentAlignment.BottomCenter
            End With
            ' Only labels 0 to 7 stay visible; 8 to 11 are positioned but hidden. Adding each
            ' label to manualbox moves it from its current parent into that group box.
            If index > 7 Then CType(getControlFromName(Me, "lblBitName" & index), Label).Visible = False
            manualbox.Controls.Add(CType(getControlFromName(Me, "lblBitName" & index), Label))
        Next index
        For index = 0 To 11
            ' Buttons follow the same 40-pixel spacing but sit 5 pixels further left and at y =
            ' 37, below their labels (index 0 is at x = 465). They start gray with popup flat
            ' style.
            With CType(getControlFromName(Me, "btnBit" & index), Button)
                .Location = New Point(465 - 40 * index, 37)
                .FlatStyle = FlatStyle.Popup
                .BackColor = Color.Gray
            End With
            ' As with the labels, buttons 8 to 11 are hidden, and every button is reparented into
            ' manualbox.
            If index > 7 Then CType(getControlFromName(Me, "btnBit" & index), Button).Visible = False
            manualbox.Controls.Add(CType(getControlFromName(Me, "btnBit" & index), Button))
        Next

        ' Index 0, Normal, is the starting reset choice.
        With cboReset
            .Items.Add("Normal")
            .Items.Add("Cold Reset")
            .Items.Add("Warm Reset")
            .SelectedIndex = 0
        End With

#End Region
#Region "Form Load - Power-Up Tab"

        ' Each call receives a group box and a name prefix. The loops below set SelectedIndex 1 on
        ' the _2, _1 and _0 combos of every prefix, so those combos must hold at least two items
        ' by then, or the assignment throws.
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_1, "cboRegENbuckone_")
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_2, "cboRegENbucktwo_")
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_3, "cboRegENbuckthree_")
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_4, "cboRegENbuckfour_")
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_5, "cboRegENbuckfive_")
        ProcessControls_cbo_EnableBuck(gboxENABLE_BUCK_6, "cboRegENbucksix_")

        ' The _2, _1 and _0 combos of each of the six enable groups start at index 1.
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbuckone_" & i), ComboBox).SelectedIndex = 1
        Next
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbucktwo_" & i), ComboBox).SelectedIndex = 1
        Next
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbuckthree_" & i), ComboBox).SelectedIndex = 1
        Next
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbuckfour_" & i), ComboBox).SelectedIndex = 1
        Next
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbuckfive_" & i), ComboBox).SelectedIndex = 1
        Next
        For Each i As Integer In {2, 1, 0}
            CType(getControlFromName(Me, "cboRegENbucksix_" & i), ComboBox).SelectedIndex = 1
        Next


        'Active mode PFM/PWM
        For i = 1 To 6
            ' Items 0 and 1 exist in every mode. Deep PFM and Reserved are appended as indexes 2
            ' and 3 only when isEngineeringMode is True. The defaults here, 0 for BUCK1 to BUCK5
            ' and 1 for BUCK6, are therefore valid either way.
            With CType(getControlFromName(Me, "cboVoModeActive_BUCK" & i), ComboBox)
                .Items.Add("Auto PFM/PWM")
                .Items.Add("Forced PWM")
                If isEngineeringMode Then
                    .Items.Add("Deep PFM")
                    .Items.Add("Reserved")
                End If
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 0
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                If i = 6 Then .SelectedIndex = 1
            End With
            ' The starting NumericUpDown values for BUCK1 to BUCK6 are 6, 2, 0, 15, 0 and 0. Each
            ' must lie within that control's Minimum and Maximum, or the assignment throws.
            If i = 1 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 6
            If i = 2 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 2
            If i = 3 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 0
            If i = 4 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 15
            If i = 5 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 0
            If i = 6 Then CType(getControlFromName(Me, "numUpDnVoActive_BUCK" & i), NumericUpDown).Value = 0
            ' Calc_VoBUCK runs after both the mode and the value for regulator i are set. It is
            ' passed False here for the active settings and True in the sleep loop below.
            Call Calc_VoBUCK(i, False)
        Next

        ' Index 1, linked soft-start, is the default, and the 200-pixel drop-down width fits the
        ' longer item text.
        With CType(getControlFromName(Me, "cboVoLinkActive_BUCK6"), ComboBox)
            .Items.Add("Independant softstart for Bk6 & Bk2")
            .Items.Add("Linked softstart of Bk6 & Bk2")
            .SelectedIndex = 1
            .DropDownWidth = 200
        End With
        With CType(getControlFromName(Me, "cboVoVTTREFenActive_BUCK6"), ComboBox)
            .Items.Add("Disabled")
            .Items.Add("Enabled")
            .SelectedIndex = 1
        End With


        'Active and SLEEP mode LDOS
        For i = 1 To 3
            ' All three LDOs start as Normal LDO.
            With CType(getControlFromName(Me, "cboBypass_Active_LDO" & i), ComboBox)
                .Items.Add("Normal LDO")
                .Items.Add("Bypass")
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 0
            End With
        Next
        For i = 1 To 3
            ' The active and sleep enable combos for all three LDOs start at index 1, Enabled.
            With CType(getControlFromName(Me, "cboEN_Active_LDO" & i), ComboBox)
                .Items.Add("Disabled")
                .Items.Add("Enabled")
                If i = 1 Then .SelectedIndex = 1
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 1
            End With
        Next
        For i = 1 To 3
            With CType(getControlFromName(Me, "cboEN_Sleep_LDO" & i), ComboBox)
                .Items.Add("Disabled")
                .Items.Add("Enabled")
                If i = 1 Then .SelectedIndex = 1
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 1
            End With
        Next
        For i = 1 To 2
            ' Only LDO1 and LDO2 have a Vo1 selector. Its eight voltages run from 0.8V to 3.3V,
            ' and index 7 selects 3.3V for both. The numbers are converted to text with the
            ' current culture, so the decimal separator follows the system locale.
            With CType(getControlFromName(Me, "cboVo1_Active_LDO" & i), ComboBox)
                .Items.Add(0.8 & "V")
                .Items.Add(0.9 & "V")
                .Items.Add(1.2 & "V")
                .Items.Add(1.5 & "V")
                .Items.Add(1.8 & "V")
                .Items.Add(2.5 & "V")
                .Items.Add(3 & "V")
                .Items.Add(3.3 & "V")
                If i = 1 Then .SelectedIndex = 7
                If i = 2 Then .SelectedIndex = 7
            End With
        Next
        For i = 1 To 3
            ' The Vo0 selectors for all three LDOs use the same eight voltages. LDO1 and LDO2
            ' start at index 4 (1.8V) and LDO3 at index 5 (2.5V).
            With CType(getControlFromName(Me, "cboVo0_Active_LDO" & i), ComboBox)
                .Items.Add(0.8 & "V")
                .Items.Add(0.9 & "V")
                .Items.Add(1.2 & "V")
                .Items.Add(1.5 & "V")
                .Items.Add(1.8 & "V")
                .Items.Add(2.5 & "V")
                .Items.Add(3 & "V")
                .Items.Add(3.3 & "V")
                If i = 1 Then .SelectedIndex = 4
                If i = 2 Then .SelectedIndex = 4
                If i = 3 Then .SelectedIndex = 5
            End With
        Next

        'Sleep mode BUCK
        For i = 1 To 6
            ' The sleep-mode lists mirror the active ones, including the two extra
            ' isEngineeringMode entries, but all six regulators default to index 0, Auto PFM/PWM.
            With CType(getControlFromName(Me, "cboVoModeSleep_BUCK" & i), ComboBox)
                .Items.Add("Auto PFM/PWM")
                .Items.Add("Forced PWM")
                If isEngineeringMode Then
                    .Items.Add("Deep PFM")
                    .Items.Add("Reserved")
                End If
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 0
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                If i = 6 Then .SelectedIndex = 0
            End With
            ' The sleep values repeat the active defaults of 6, 2, 0, 15, 0 and 0. Calc_VoBUCK is
            ' then called with True.
            If i = 1 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 6
            If i = 2 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 2
            If i = 3 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 0
            If i = 4 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 15
            If i = 5 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 0
            If i = 6 Then CType(getControlFromName(Me, "numUpDnVoSleep_BUCK" & i), NumericUpDown).Value = 0
            Call Calc_VoBUCK(i, True)
        Next
        ' Index 3, Fast, is the starting choice, and the 125-pixel width fits the text.
        With CType(getControlFromName(Me, "cboVoEnPDVTTRefSleep_BUCK6"), ComboBox)
            .Items.Add("Disabled")
            .Items.Add("Slow")
            .Items.Add("Medium")
            .Items.Add("Fast")
            .SelectedIndex = 3
            .DropDownWidth = 125
        End With

        'Sleep mode LDOS
        For i = 1 To 3
            ' The sleep Vo0 defaults match the active ones: 1.8V for LDO1 and LDO2, and 2.5V for
            ' LDO3.
            With CType(getControlFromName(Me, "cboVo0_Sleep_LDO" & i), ComboBox)
                .Items.Add(0.8 & "V")
                .Items.Add(0.9 & "V")
                .Items.Add(1.2 & "V")
                .Items.Add(1.5 & "V")
                .Items.Add(1.8 & "V")
                .Items.Add(2.5 & "V")
                .Items.Add(3 & "V")
                .Items.Add(3.3 & "V")
                If i = 1 Then .SelectedIndex = 4
                If i = 2 Then .SelectedIndex = 4
                If i = 3 Then .SelectedIndex = 5
            End With
        Next

        'Enable to rail ramp timings
        For i = 1 To 6
            ' Each delay list has 128 entries from 0ms to 127ms, so the list index equals the
            ' delay in milliseconds. The power-on defaults for BUCK1 to BUCK6 are 2, 3, 2, 10, 15
            ' and 10 ms.
            With CType(getControlFromName(Me, "cboDelay_PwrOn_BUCK" & i), ComboBox)
                For j = 0 To 127
                    .Items.Add(j & "ms")
                Next j
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 3
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 10
                If i = 5 Then .SelectedIndex = 15
                If i = 6 Then .SelectedIndex = 10
            End With
        Next
        For i = 1 To 3
            ' LDO power-on delays use the same 0 to 127 ms list, with defaults of 10, 10 and 2 ms.
            With CType(getControlFromName(Me, "cboDelay_PwrOn_LDO" & i), ComboBox)
                For j = 0 To 127
                    .Items.Add(j & "ms")
                Next j
                If i = 1 Then .SelectedIndex = 10
                If i = 2 Then .SelectedIndex = 10
                If i = 3 Then .SelectedIndex = 2
            End With
        Next

        'Disable to rail ramp timings
        For i = 1 To 6
            ' The power-off defaults for BUCK1 to BUCK6 are 60, 59, 60, 0, 0 and 0 ms, read
            ' straight from the index.
            With CType(getControlFromName(Me, "cboDelay_PwrOff_BUCK" & i), ComboBox)
                For j = 0 To 127
                    .Items.Add(j & "ms")
                Next j
                If i = 1 Then .SelectedIndex = 60
                If i = 2 Then .SelectedIndex = 59
                If i = 3 Then .SelectedIndex = 60
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                If i = 6 Then .SelectedIndex = 0
            End With
        Next
        For i = 1 To 3
            ' The LDO power-off defaults are 0, 0 and 70 ms.
            With CType(getControlFromName(Me, "cboDelay_PwrOff_LDO" & i), ComboBox)
                For j = 0 To 127
                    .Items.Add(j & "ms")
                Next j
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 70
            End With
        Next

        'BuBo slew to previous state on regulator switching between mode and to discharge rate
        For i = 1 To 6
            ' Soft-start times are listed longest first (4, 2, 1, 0.5 ms), so a higher index means
            ' a shorter ramp. Index 2 selects 1ms for every regulator.
            With CType(getControlFromName(Me, "cboSS_SR_BUCK" & i), ComboBox)
                .Items.Add(4 & "ms")
                .Items.Add(2 & "ms")
                .Items.Add(1 & "ms")
                .Items.Add(0.5 & "ms")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 2
                If i = 5 Then .SelectedIndex = 2
                If i = 6 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 6
            ' Shutdown slew uses the same four-entry list and the same 1ms default.
            With CType(getControlFromName(Me, "cboSD_SR_BUCK" & i), ComboBox)
                .Items.Add(4 & "ms")
                .Items.Add(2 & "ms")
                .Items.Add(1 & "ms")
                .Items.Add(0.5 & "ms")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 2
                If i = 5 Then .SelectedIndex = 2
                If i = 6 Then .SelectedIndex = 2
            End With
        Next

        'BuBo VSEL change slew rate during DVS
        For i = 1 To 6
            ' DVS rates double at each index (2, 4, 8, 16 mV/us). Index 2 selects 8mV/us for both
            ' rising and falling steps on all six regulators.
            With CType(getControlFromName(Me, "cboDVS_SRup_BUCK" & i), ComboBox)
                .Items.Add(2 & "mV/us")
                .Items.Add(4 & "mV/us")
                .Items.Add(8 & "mV/us")
                .Items.Add(16 & "mV/us")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 2
                If i = 5 Then .SelectedIndex = 2
                If i = 6 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 6
            With CType(getControlFromName(Me, "cboDVS_SRdn_BUCK" & i), ComboBox)
                .Items.Add(2 & "mV/us")
                .Items.Add(4 & "mV/us")
                .Items.Add(8 & "mV/us")
                .Items.Add(16 & "mV/us")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 2
                If i = 5 Then .SelectedIndex = 2
                If i = 6 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 3
            ' The three LDOs use the same soft-start, shutdown and DVS lists as the bucks, with
            ' the same defaults of 1ms and 8mV/us.
            With CType(getControlFromName(Me, "cboSS_SR_LDO" & i), ComboBox)
                .Items.Add(4 & "ms")
                .Items.Add(2 & "ms")
                .Items.Add(1 & "ms")
                .Items.Add(0.5 & "ms")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 3
            With CType(getControlFromName(Me, "cboSD_SR_LDO" & i), ComboBox)
                .Items.Add(4 & "ms")
                .Items.Add(2 & "ms")
                .Items.Add(1 & "ms")
                .Items.Add(0.5 & "ms")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 3
            With CType(getControlFromName(Me, "cboDVS_SRup_LDO" & i), ComboBox)
                .Items.Add(2 & "mV/us")
                .Items.Add(4 & "mV/us")
                .Items.Add(8 & "mV/us")
                .Items.Add(16 & "mV/us")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 3
            With CType(getControlFromName(Me, "cboDVS_SRdn_LDO" & i), ComboBox)
                .Items.Add(2 & "mV/us")
                .Items.Add(4 & "mV/us")
                .Items.Add(8 & "mV/us")
                .Items.Add(16 & "mV/us")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
            End With
        Next

        'Phase sync clk select and switching freq
        For i = 1 To 6
            ' There are four phase offsets in 90-degree steps, and every regulator starts at 0deg.
            With CType(getControlFromName(Me, "cboPhaseSyncEN_BUCK" & i), ComboBox)
                .Items.Add(0 & "deg")
                .Items.Add(90 & "deg")
                .Items.Add(180 & "deg")
                .Items.Add(270 & "deg")
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 0
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                If i = 6 Then .SelectedIndex = 0
            End With
        Next
        'Phase sync clk select and switching freq
        For i = 1 To 6
            With CType(getControlFromName(Me, "cboSWfreq_BUCK" & i), ComboBox)
                ' There are eight switching frequencies from 0.667 to 1.67 MHz. BUCK1 defaults to
                ' index 4 (1.11MHz), BUCK2 and BUCK6 to index 1 (0.769MHz), and BUCK3 to BUCK5 to
                ' index 6 (1.54MHz).
                .Items.Add(0.667 & "MHz")
                .Items.Add(0.769 & "MHz")
                .Items.Add(0.833 & "MHz")
                .Items.Add(1 & "MHz")
                .Items.Add(1.11 & "MHz")
                .Items.Add(1.33 & "MHz")
                .Items.Add(1.54 & "MHz")
                .Items.Add(1.67 & "MHz")
                If i = 1 Then .SelectedIndex = 4
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 6
                If i = 4 Then .SelectedIndex = 6
                If i = 5 Then .SelectedIndex = 6
                If i = 6 Then .SelectedIndex = 1
            End With
        Next

        'Discharge mode on disable
        For i = 1 To 6
            ' Every buck and LDO discharge selector starts at index 2, Medium.
            With CType(getControlFromName(Me, "cboDchg_BUCK" & i), ComboBox)
                .Items.Add("Disabled")
                .Items.Add("Slow")
                .Items.Add("Medium")
                .Items.Add("Fast")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
                If i = 4 Then .SelectedIndex = 2
                If i = 5 Then .SelectedIndex = 2
                If i = 6 Then .SelectedIndex = 2
            End With
        Next
        For i = 1 To 3
            With CType(getControlFromName(Me, "cboDischarge_LDO" & i), ComboBox)
                .Items.Add("Disabled")
                .Items.Add("Slow")
                .Items.Add("Medium")
                .Items.Add("Fast")
                If i = 1 Then .SelectedIndex = 2
                If i = 2 Then .SelectedIndex = 2
                If i = 3 Then .SelectedIndex = 2
            End With
        Next
        RTCsetup()


        For i = 0 To 7
            ' Block 7 gets the SLEEP entry pair instead of Disabled/Enabled. Blocks 0 to 4 start
            ' at index 1, while blocks 5, 6 and 7 get no selection here and stay at SelectedIndex
            ' -1.
            With CType(getControlFromName(Me, "cboRegENblock_" & i), ComboBox)
                If i = 7 Then
                    .Items.Add("Exit SLEEP")
                    .Items.Add("Enter SLEEP")
                Else
                    .Items.Add("Disabled")
                    .Items.Add("Enabled")
                End If
                If i = 4 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 1
                If i = 2 Then .SelectedIndex = 1
                If i = 1 Then .SelectedIndex = 1
                If i = 0 Then .SelectedIndex = 1
            End With
        Next

        'MPIO definitions
        For i = 0 To 7
            ' The status combos for the eight MPIO pins and the eight input pins receive items but
            ' no selection, so their SelectedIndex stays at -1.
            With CType(getControlFromName(Me, "cboMPIOstatus_" & i), ComboBox)
                .Items.Add("Low")
                .Items.Add("High")
            End With
        Next
        For i = 0 To 7
            ' The output combos start at Set Low, and the buck mode report combos below start at
            ' PFM.
            With CType(getControlFromName(Me, "cboMPIOI2Coutput_" & i), ComboBox)
                .Items.Add("Set Low")
                .Items.Add("Set High")
                .SelectedIndex = 0
            End With
        Next
        For i = 0 To 7
            With CType(getControlFromName(Me, "cboINPUTpinstatus_" & i), ComboBox)
                .Items.Add("Low")
                .Items.Add("High")
            End With
        Next
        For i = 0 To 7
            With CType(getControlFromName(Me, "cboREPORTbuckmode_" & i), ComboBox)
                .Items.Add("PFM")
                .Items.Add("PWM")
                .SelectedIndex = 0
            End With
        Next
        With cboICharge
            .Items.Add("20uA")
            .Items.Add("60uA")
            .SelectedIndex = 1
        End With
        With cboTWarn_Thresh
            .Items.Add("105C")
            .Items.Add("110C")
            .Items.Add("115C")
            .Items.Add("120C")
            .SelectedIndex = 0
        End With
        With cboBk1_HighCurr_Thresh
            .Items.Add("4A")
            .Items.Add("5A")
            .Items.Add("5.5A")
            .Items.Add("6A")
            .SelectedIndex = 3
        End With
        With cboAVDD_UVLO
            .Items.Add("Disable")
            .Items.Add("2.7V")
            .Items.Add("3.0V")
            .Items.Add("4.25V")
            .SelectedIndex = 1
        End With
        With cboPWRON
            .Items.Add("On/Off Switch")
            .Items.Add("Long Push Button")
            .SelectedIndex = 1
            .DropDownWidth = 100
        End With
        With cboVCCBAT
            For i = 0 To 15
                ' This makes sixteen steps of 0.1V from 1.8V, where index i shows 1.8 + 0.1*i.
                ' Index 15 is therefore 3.3V.
                .Items.Add(Format(1.8 + i * 0.1, "0.0") & "V")
            Next i
            .SelectedIndex = 15
        End With
        With cboSleepToDPFM_Delay
            .Items.Add("0ms")
            .Items.Add("0.5ms")
            .Items.Add("1ms")
            .Items.Add("2ms")
            .SelectedIndex = 2
        End With
        With cboPWRON_HoldPeriod
            .Items.Add("1s")
            .Items.Add("1.5s")
            .Items.Add("2s")
            .Items.Add("3s")
            .SelectedIndex = 0
        End With
        With cboVIO_Timeout
            .Items.Add("Indefinite")
            .Items.Add("0.5ms")
            .Items.Add("1ms")
            .Items.Add("2ms")
            .SelectedIndex = 2
        End With
        ' Index 7 selects the longest delay, 255ms.
        With cboColdReset_Delay
            .Items.Add("No delay")
            .Items.Add("15ms")
            .Items.Add("31ms")
            .Items.Add("63ms")
            .Items.Add("95ms")
            .Items.Add("127ms")
            .Items.Add("191ms")
            .Items.Add("255ms")
            .SelectedIndex = 7
        End With
        With cboSS_FreqSS
            .Items.Add("17.5kHz")
            .Items.Add("20kHz")
            .Items.Add("22.5kHz")
            .Items.Add("25kHz")
            .SelectedIndex = 0
        End With
        With cboSS_PWM_MOD
            .Items.Add("Triangular Modulation")
            .Items.Add("Pseudo random modulation")
            .SelectedIndex = 0
            .DropDownWidth = 150
        End With

        ' SpreadSpectrum_PWM_AM_Setup is called with True before the per-buck PFM amplitude lists
        ' are filled.
        Call SpreadSpectrum_PWM_AM_Setup(True)
        For i = 1 To 6
            With CType(getControlFromName(Me, "cboSS_PFMAM_BUCK" & i), ComboBox)
                ' Each entry lists eight symmetric steps. All six regulators start at index 0, the
                ' narrowest pattern, and the wider drop-down fits the text.
                .Items.Add("-1, -1, 0, 0, 0, 0, +1, +1")
                .Items.Add("-2, -1, -1, 0, 0, +1, +1, +2")
                .Items.Add("-3, -2, -1, 0, 0, +1, +2, +3")
                .Items.Add("-4, -3, -1, 0, 0, +1, +3, +4")
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 0
                If i = 3 Then .SelectedIndex = 0
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                If i = 6 Then .SelectedIndex = 0
                .DropDownWidth = 150
            End With
        Next
        ' The 300-pixel width fits the long shutdown descriptions, and both the LDO and buck
        ' shutdown options start at index 0.
        With cboShtDnOption_LDO
            .Items.Add("Shut down with discharge resistors using Shut Down SR")
            .Items.Add("Shut down With discharge resistors, discharge rate set by RC")
            .SelectedIndex = 0
            .DropDownWidth = 300
        End With
        With cboShtDnOption_BUCK
            .Items.Add("Shut down in forced PWM using Shut Down SR")
            .Items.Add("Shut down in PFM/PWM using Shut Down SR")
            .Items.Add("Shut down with discharge resistors using Shut Down SR")
            .Items.Add("Shut down with discharge resistors, discharge rate set by RC")
            .SelectedIndex = 0
            .DropDownWidth = 300
        End With
        With cboPWRON_POL
            .Items.Add("Active low")
            .Items.Add("Active high")
            .SelectedIndex = 1
        End With

        ' One pass per MPIO pin, 0 to 5, fills that pin's polarity, output type and function
        ' selectors.
        For i = 0 To 5

            With CType(getControlFromName(Me, "cboInvert_MPIO" & i), ComboBox)
                .Items.Add("Active Low")
                .Items.Add("Active High")
                ' Pins 0, 1, 4 and 5 start Active Low, and pins 2 and 3 start Active High.
                If i = 0 Then .SelectedIndex = 0
                If i = 1 Then .SelectedIndex = 0
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 1
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
            End With

            With CType(getControlFromName(Me, "cboType_MPIO" & i), ComboBox)
                .Items.Add("Disabled (high impedance)")
                .Items.Add("Open drain, NMOS output")
                .Items.Add("Open drain, PMOS output")
                .Items.Add("Full CMOS output")
                ' Pins 0 to 2 start as NMOS open drain (index 1), and pins 3 to 5 start disabled
                ' at high impedance (index 0).
                If i = 0 Then .SelectedIndex = 1
                If i = 1 Then .SelectedIndex = 1
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 0
                If i = 4 Then .SelectedIndex = 0
                If i = 5 Then .SelectedIndex = 0
                .DropDownWidth = 135
            End With

            With CType(getControlFromName(Me, "cboFunction_MPIO" & i), ComboBox)
                ' Every pin's function list has eight entries in the same order, except index 1.
                ' For pins 2 to 5, index 1 holds a pin-specific function (32K_CLK, SLEEP#,
                ' WDT_RST# or CRST_IN#). For pins 0 and 1 it holds a second Disabled entry with a
                ' trailing space, so every other index names the same function on every pin.
                If i = 0 Or i = 1 Then
                    .Items.Add("Disabled")
                    .Items.Add("Disabled ")
                    .Items.Add("External VR PGood input")
                    .Items.Add("Input to I2C register")
                    .Items.Add("PGood output")
                    .Items.Add("Reset output")
                    .Items.Add("External VR EN output")
                    .Items.Add("Output from I2C output")
                    ' Within this branch i is 0 or 1, so both pins start at index 5, Reset output.
                    If i = 0 Then .SelectedIndex = 5
                    If i = 1 Then .SelectedIndex = 5
                    If i = 2 Then .SelectedIndex = 4
                    If i = 3 Then .SelectedIndex = 0
                    If i = 4 Then .SelectedIndex = 0
                    If i = 5 Then .SelectedIndex = 1
                    .DropDownWidth = 135
                End If

                If i = 2 Then
                    .Items.Add("Disabled")
                    .Items.Add("32K_CLK")
                    .Items.Add("External VR PGood input")
                    .Items.Add("Input to I2C register")
                    .Items.Add("PGood output")
                    .Items.Add("Reset output")
                    .Items.Add("External VR EN output")
                    .Items.Add("Output from I2C output")
                    ' Pin 2 starts at index 4, PGood output.
                    .SelectedIndex = 4
                    .DropDownWidth = 135
                End If

                If i = 3 Then
                    .Items.Add("Disabled")
                    .Items.Add("SLEEP#")
                    .Items.Add("External VR PGood input")
                    .Items.Add("Input to I2C register")
                    .Items.Add("PGood output")
                    .Items.Add("Reset output")
                    .Items.Add("External VR EN output")
                    .Items.Add("Output from I2C output")
                    ' Pins 3, 4 and 5 each start at index 0, Disabled.
                    .SelectedIndex = 0
                    .DropDownWidth = 135
                End If

                If i = 4 Then
                    .Items.Add("Disabled")
                    .Items.Add("WDT_RST#")
                    .Items.Add("External VR PGood input")
                    .Items.Add("Input to I2C register")
                    .Items.Add("PGood output")
                    .Items.Add("Reset output")
                    .Items.Add("External VR EN output")
                    .Items.Add("Output from I2C output")
                    .SelectedIndex = 0
                    .DropDownWidth = 135
                End If

                If i = 5 Then
                    .Items.Add("Disabled")
                    .Items.Add("CRST_IN#")
                    .Items.Add("External VR PGood input")
                    .Items.Add("Input to I2C register")
                    .Items.Add("PGood output")
                    .Items.Add("Reset output")
                    .Items.Add("External VR EN output")
                    .Items.Add("Output from I2C output")
                    .SelectedIndex = 0
                    .DropDownWidth = 135
                End If


            End With
        Next

        'On/Off/DISABLED/LP Delays and Timeouts

        Call MPIOPwrOnOff_Setup(True)

        For i = 0 To 5
            ' Every pin starts at index 1, Enabled, and the 550-pixel width fits the
            ' sentence-length item text.
            With CType(getControlFromName(Me, "cboAssertion_MPIO" & i), ComboBox)
                .Items.Add("Disabled: A reset output will NOT be asserted (or an external VR enable will NOT be de-asserted) in SLEEP state")
                .Items.Add("Enabled:  A reset output will be asserted (or an external VR enable be de-asserted) in SLEEP state")
                If i = 0 Then .SelectedIndex = 1
                If i = 1 Then .SelectedIndex = 1
                If i = 2 Then .SelectedIndex = 1
                If i = 3 Then .SelectedIndex = 1
                If i = 4 Then .SelectedIndex = 1
                If i = 5 Then .SelectedIndex = 1
                .DropDownWidth = 550
            End With
        Next
#End Region
#Region "Form Load - All Registers Tab"
        'Set the handles for clicking the interrupt bit buttons to latch values
        'Set the handles for selecting the indexes of a fault event maskings
        preventCombo = True
        ' rowNames, writeMode and maskconfigs are combined into control names such as
        ' btnFAULTone_LATCH_0 or cboFAULTthree_MASK_7. Every combination must name an existing
        ' control of the cast type, or the cast or the handler attachment fails.
        Dim rowNames() = {"one", "two", "three"}
        Dim writeMode() = {"_LATCH_", "_LIVE_"}
        Dim maskconfigs() = {"_CONFIG_", "_MASK_"}

        ' These register numbers form the btnRead and btnWrite names; for example, 89 gives
        ' btnRead89 and btnWrite89.
        Dim BuckLatchNumsEE() = {"89", "90", "91", "92", "93", "94"}
        Dim LDOLatchNumsEE() = {"95", "96", "97", "98", "99"}
        Dim AllLatchNums() = {"105", "100", "106", "101", "107", "102", "103", "104"}
        ' For each of rows one to three, btnRegLatch_Click is attached to 2 x 8 = 16 buttons and
        ' cboRegSetups_SelectedIndexChanged to 16 combos, giving 48 of each in total.
        For Each row In rowNames
            For Each mode In writeMode
                tagstr = "btnFAULT" & row & mode
                For index = 0 To 7
                    AddHandler CType(getControlFromName(Me, tagstr & index), Button).Click, AddressOf btnRegLatch_Click
                Next
            Next


            For Each conf In maskconfigs
                tagstr = "cboFAULT" & row & conf
                For ii = 0 To 7
                    AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegSetups_SelectedIndexChanged
                Next
            Next
        Next

        ' Rows four to six do not have the full LATCH/LIVE/CONFIG/MASK set, so they are wired one
        ' family at a time. Row four has LATCH, LIVE and MASK, row five only LATCH, and row six
        ' LATCH, LIVE and MASK.
        tagstr = "btnFAULTfour_LATCH_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegLatch_Click
        Next

        tagstr = "btnFAULTfour_LIVE_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegLatch_Click
        Next

        tagstr = "cboFAULTfour_MASK_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegSetups_SelectedIndexChanged
        Next

        tagstr = "btnFAULTfive_LATCH_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegLatch_Click
        Next

        tagstr = "btnFAULTsix_LATCH_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegLatch_Click
        Next

        tagstr = "btnFAULTsix_LIVE_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegLatch_Click
        Next

        tagstr = "cboFAULTsix_MASK_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegSetups_SelectedIndexChanged
        Next

        ' The buck register numbers get both read and write latch handlers. The LDO register
        ' numbers get only a read handler, btnReadLive_Click, and no write button is wired for
        ' them here.
        For Each reg In BuckLatchNumsEE
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadLatch_Click
            AddHandler CType(getControlFromName(Me, "btnWrite" & reg), Button).Click, AddressOf btnWriteLatch_Click
        Next
        For Each reg In LDOLatchNumsEE
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadLive_Click
        Next
        ' The eight mixed register numbers use the setups read and write handlers.
        For Each reg In AllLatchNums
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadSetups_Click
            AddHandler CType(getControlFromName(Me, "btnWrite" & reg), Button).Click, AddressOf btnWriteSetups_Click
        Next

        ' The selection handlers are already attached at this point. Any SelectedIndexChanged
        ' raised while ProcessControls_cbo_FAULT fills these combos therefore reaches
        ' cboRegSetups_SelectedIndexChanged while preventCombo is True.
        preventCombo = True
        Call ProcessControls_cbo_FAULT(gboxFAULT1, "cboFAULTone_CONFIG_")
        Call ProcessControls_cbo_FAULT(gboxFAULT1, "cboFAULTone_MASK_")

        Call ProcessControls_cbo_FAULT(gboxFAULT2, "cboFAULTtwo_CONFIG_")
        Call ProcessControls_cbo_FAULT(gboxFAULT2, "cboFAULTtwo_MASK_")

        Call ProcessControls_cbo_FAULT(gboxFAULT3, "cboFAULTthree_CONFIG_")
        Call ProcessControls_cbo_FAULT(gboxFAULT3, "cboFAULTthree_MASK_")

        ' Fault group four has only a MASK row, and its quickset combo and Label287 are hidden.
        ' Group five gets no combo processing, and group six has only a MASK row.
        Call ProcessControls_cbo_FAULT(gboxFAULT4, "cboFAULTfour_MASK_")
        cboFAULTfour_MASK_quickset.Visible = False
        Label287.Visible = False

        Call ProcessControls_cbo_FAULT(gboxFAULT6, "cboFAULTsix_MASK_")
        preventCombo = False

#End Region
#Region "Form Load - Phy Tab"
        ' The PD VSEL target starts at 200, with the lookup box unchecked.
        numUpDnPD_VSEL_Target.Value = 200

        chkVoutTarget_lookup.CheckState = CheckState.Unchecked

        'Setup all register options
        With cboUSID
            ' There are 16 entries shown in hex, and index 15 is the default.
            For i = 0 To 15
                .Items.Add("0x" & hexpad(i, 4))
            Next i
            .SelectedIndex = 15
        End With
        With cboRCSen
            .Items.Add("Non-RCS")
            .Items.Add("RCS")
            .SelectedIndex = 1
        End With
        ' The items here are integers rather than text, so reading SelectedItem returns a boxed
        ' number.
        With cboMasterID
            For i = 0 To 3
                .Items.Add(i)
            Next i
            .SelectedIndex = 0
        End With
        With cboLatency
            For i = 0 To 255
                .Items.Add(i & " SCLK")
            Next i
            ' The index equals the SCLK count, and the default is 8 SCLK.
            .SelectedIndex = 8
        End With
        With cboMasterWrAddr
            For i = 0 To 255
                .Items.Add("0x" & hexpad(i, 8))
            Next i
            .SelectedIndex = 0
        End With
        With cboIRQoffset
            For i = 0 To 127
                .Items.Add("0x" & hexpad(i, 8))
            Next i
            .SelectedIndex = 0
        End With
        ' Maximum is set before Value, so the value is checked against the new range of up to 63.
        ' Both values must also be at least the control's Minimum.
        With numUpDnCapabilityType
            .Maximum = 63
            .Value = 2
        End With
        With numUpDnCapabilityCommand
            .Maximum = 63
            .Value = 0
        End With
        With cboGSIDen
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        With cboGroupSlaveID
            For i = 0 To 15
                .Items.Add("0x" & hexpad(i, 4))
            Next i
            .SelectedIndex = 0
        End With
        With cboARB_TOen
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        ' There are sixteen timeouts from 1us to 100us, and index 14 selects 96us.
        With cboARB_MON_TO
            .Items.Add("1us")
            .Items.Add("2us")
            .Items.Add("4us")
            .Items.Add("6us")
            .Items.Add("8us")
            .Items.Add("10us")
            .Items.Add("16us")
            .Items.Add("20us")
            .Items.Add("32us")
            .Items.Add("40us")
            .Items.Add("50us")
            .Items.Add("64us")
            .Items.Add("80us")
            .Items.Add("90us")
            .Items.Add("96us")
            .Items.Add("100us")
            .SelectedIndex = 14
        End With
        With cboCMD_TOen
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        ' This uses the same spacing as the arbitration list but starts at 0us; index 13 selects
        ' 90us.
        With cboCMD_SEQ_TO
            .Items.Add("0us")
            .Items.Add("2us")
            .Items.Add("4us")
            .Items.Add("6us")
            .Items.Add("8us")
            .Items.Add("10us")
            .Items.Add("16us")
            .Items.Add("20us")
            .Items.Add("32us")
            .Items.Add("40us")
            .Items.Add("50us")
            .Items.Add("64us")
            .Items.Add("80us")
            .Items.Add("90us")
            .Items.Add("96us")
            .Items.Add("100us")
            .SelectedIndex = 13
        End With
        With cboA_HOLDen
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        With cboSR_HOLDen
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        ' Index 3 selects the highest retry count, 3.
        With cboNACK_RetryCNT
            .Items.Add("0")
            .Items.Add("1")
            .Items.Add("2")
            .Items.Add("3")
            .SelectedIndex = 3
        End With
        With cboNACK_CrashEn
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        With cboTO_CrashEn
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With
        With cboIRQen
            .Items.Add("IRQ Disabled")
            .Items.Add("IRQ Enabled")
            .SelectedIndex = 0
        End With

        ' preventCombo is raised only around the SPMI error mask setup.
        preventCombo = True
        ProcessControls_SPMI_Error_Mask(gboxSPMIevent, "cboSPMIerror_MASK_")
        preventCombo = False

        ' rowNames is reused with the event rows one, three and four. For each row, 2 x 8 = 16 IRQ
        ' and STATUS buttons go to btnRegIRQ_Click, and 4 x 8 = 32 SENSE, MASK, PRIO and FAULT
        ' combos go to cboRegCONFIG_SelectedIndexChanged.
        rowNames = {"one", "three", "four"}
        Dim registernumbers() = {"_IRQ_", "_STATUS_"}
        Dim maskconfigs2() = {"_SENSE_", "_MASK_", "_PRIO_", "_FAULT_"}
        ' These register numbers build the btnRead and btnWrite names for the event section. The
        ' STATUS registers get only a read handler.
        Dim IRQNums() = {"4160", "4162", "4163", "4164"}
        Dim STATUSNUMS() = {"4224", "4226", "4227"}
        Dim CONFIGSnums() = {"4320", "4288", "4289", "369", "4292", "4322", "4290", "370", "4293", "4323", "4291", "371", "4294", "395", "398"}
        For Each row In rowNames
            For Each reg In registernumbers
                tagstr = "btnEVENT" & row & reg
                For index = 0 To 7
                    AddHandler CType(getControlFromName(Me, tagstr & index), Button).Click, AddressOf btnRegIRQ_Click
                Next
            Next

            For Each conf In maskconfigs2
                tagstr = "cboEVENT" & row & conf
                For ii = 0 To 7
                    AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegCONFIG_SelectedIndexChanged
                Next
            Next
        Next
        'Addition of PD and ERROR masks (they cannot be included in the above loop)

        tagstr = "btnEVENTfive_IRQ_"
        ' Row five has IRQ buttons plus MASK and PRIO combos only, so it is wired outside the
        ' shared loop.
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), Button).Click, AddressOf btnRegIRQ_Click
        Next

        tagstr = "cboEVENTfive_MASK_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegCONFIG_SelectedIndexChanged
        Next

        tagstr = "cboEVENTfive_PRIO_"
        For ii = 0 To 7
            AddHandler CType(getControlFromName(Me, tagstr & ii), ComboBox).SelectedIndexChanged, AddressOf cboRegCONFIG_SelectedIndexChanged
        Next

        For Each reg In IRQNums
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadIRQ_Click
            AddHandler CType(getControlFromName(Me, "btnWrite" & reg), Button).Click, AddressOf btnWriteIRQ_Click
        Next
        For Each reg In STATUSNUMS
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadSTATUS_Click
        Next
        ' All fifteen config register numbers get both read and write handlers.
        For Each reg In CONFIGSnums
            AddHandler CType(getControlFromName(Me, "btnRead" & reg), Button).Click, AddressOf btnReadCONFIG_Click
            AddHandler CType(getControlFromName(Me, "btnWrite" & reg), Button).Click, AddressOf btnWriteCONFIG_Click
        Next

        With cboMOD_DPT
            .Items.Add("+/-10%")
            .Items.Add("+/-15%")
            .Items.Add("+/-20%")
            .Items.Add("+/-25%")
            .SelectedIndex = 1
        End With
        With cboFREQ_SS
            .Items.Add("17.5kHz")
            .Items.Add("20.0kHz")
            .Items.Add("22.5kHz")
            .Items.Add("25.0kHz")
            .SelectedIndex = 1
        End With
        With cboVDDIO_SET
            .Items.Add("1.2V")
            .Items.Add("1.8V")
            .SelectedIndex = 0
        End With
        ' Index 1, Lower OC Threshold, is set here before the Faults Tab region reads
        ' cboVIN_SET.SelectedIndex to choose the ISH and ISL limit lists. At load the lower list
        ' is therefore used.
        With cboVIN_SET
            .Items.Add("Higher OC Threshold")
            .Items.Add("Lower OC Threshold")
            .SelectedIndex = 1
            .DropDownWidth = 110
        End With
        With cboTSD
            .Items.Add("135C")
            .Items.Add("140C")
            .Items.Add("145C")
            .Items.Add("150C")
            .SelectedIndex = 0
        End With
        With cboVDDA_UVLO
            .Items.Add("4.1V")
            .Items.Add("4.2V")
            .Items.Add("4.3V")
            .Items.Add("4.4V")
            .SelectedIndex = 3
        End With
        With cboVGD_UVLO
            .Items.Add("4.1V")
            .Items.Add("4.2V")
            .Items.Add("4.3V")
            .Items.Add("4.4V")
            .SelectedIndex = 3
        End With
        With cboVDDIO_UVLO
            .Items.Add("85%*VDDIO_Set")
            .Items.Add("86%*VDDIO_Set")
            .Items.Add("87%*VDDIO_Set")
            .Items.Add("88%*VDDIO_Set")
            .SelectedIndex = 3
            ' The 100-pixel drop-down width fits the percentage text; index 3 selects 88%.
            .DropDownWidth = 100
        End With
        With cboCLR_MODE
            .Items.Add("Read/Clear")
            .Items.Add("Write '1'/Clear")
            .SelectedIndex = 0
            .DropDownWidth = 80
        End With
        With cboTHRTL_CNT_CLR_MODE
            .Items.Add("Read/Clear")
            .Items.Add("Write '1'/Clear")
            .SelectedIndex = 0
            .DropDownWidth = 80
        End With

        With cboEN_PD
            .Items.Add("Hi-Z")
            .Items.Add("pulldown")
            .SelectedIndex = 1
        End With
        With cboSCLK_PD
            .Items.Add("Hi-Z")
            .Items.Add("pulldown")
            .SelectedIndex = 1
        End With
        With cboSDATA_PD
            .Items.Add("Hi-Z")
            .Items.Add("pulldown")
            .SelectedIndex = 1
        End With

        With cboEarly_Done_UP
            .Items.Add("Ignore")
            .Items.Add("Allow")
            .SelectedIndex = 0
        End With
        With cboEarly_Done_DN
            .Items.Add("Ignore")
            .Items.Add("Allow")
            .SelectedIndex = 0
        End With
        With cboVIN_Droop_DET
            ' One list holds two ranges. Indexes 0 to 15 give 4.5V to 6.0V in 0.1V steps, and
            ' indexes 16 to 31 give 7.0V to 10.0V in 0.2V steps. Index 23 is 7 + 7 x 0.2 = 8.4V.
            For i = 0 To 15
                .Items.Add(Format(4.5 + i * 0.1, "0.0") & "V")
            Next i
            For i = 0 To 15
                .Items.Add(Format(7 + i * 0.2, "0.0") & "V")
            Next i
            .SelectedIndex = 23
        End With
        With cboVIN_Droop_HYS
            ' The sum 250 + i x 50 is computed before the & concatenation, giving 250mV to 600mV.
            ' Index 2 selects 350mV.
            For i = 0 To 7
                .Items.Add(250 + i * 50 & "mV")
            Next i
            .SelectedIndex = 2
        End With
        With cboVIN_Droop_ASRT
            ' After the 0.0ms entry, index i shows 2^i / 10 ms: 0.2, 0.4, 0.8, 1.6, 3.2, 6.4 and
            ' 12.8. Index 7 selects 12.8ms.
            .Items.Add("0.0ms")
            For i = 1 To 7
                .Items.Add(2 ^ i / 10 & "ms")
            Next i
            .SelectedIndex = 7
        End With
        With cboThrottle_CNT
            ' There are 256 integer entries, each index equal to the count it shows.
            For i = 0 To 255
                .Items.Add(i)
            Next
            .SelectedIndex = 0
        End With
        ' All five lock controls start at Unlock (index 0).
        With cboEVENTmask_Lock_CTRL
            .Items.Add("Unlock")
            .Items.Add("Lock")
            .SelectedIndex = 0
        End With
        With cboBUBO_Lock_CTRL
            .Items.Add("Unlock")
            .Items.Add("Lock")
            .SelectedIndex = 0
        End With
        With cboSYS_Lock_CTRL
            .Items.Add("Unlock")
            .Items.Add("Lock")
            .SelectedIndex = 0
        End With
        With cboSPMI_Lock_CTRL
            .Items.Add("Unlock")
            .Items.Add("Lock")
            .SelectedIndex = 0
        End With
        With cboLOCK_Lock_CTRL
            .Items.Add("Unlock")
            .Items.Add("Lock")
            .SelectedIndex = 0
        End With
        With cboSDATA_CAP
            For i = 0 To 7
                .Items.Add(i & "pF")
            Next
            .SelectedIndex = 0
        End With
        ' There are eight drive strengths in roughly 9% steps, and index 7 selects 100%.
        With cboSDATA_IDRV
            .Items.Add("36.36%")
            .Items.Add("45.45%")
            .Items.Add("54.54%")
            .Items.Add("63.63%")
            .Items.Add("72.72%")
            .Items.Add("81.81%")
            .Items.Add("90.90%")
            .Items.Add("100%")
            .SelectedIndex = 7
        End With

        'Set all of the UVLO and Fault Monitoring values for the regulators
        Dim Bucknames = {"_VINBK", "_VOUTBK", "_VINBB", "_VOUTBB", "_VINBST", "_VOUTBST"}
        ' Each suffix names one cboGM combo, for example cboGM_VINBK. Contains is true only for
        ' the suffix itself, since none of the six is contained in another. As a result, _VINBK
        ' and _VOUTBK start at index 6 (2.000mS) and the other four at index 5 (1.000mS).
        For Each Bucktag In Bucknames
            With CType(getControlFromName(Me, "cboGM" & Bucktag), ComboBox)
                .Items.Add("0.125mS")
                .Items.Add("0.167mS")
                .Items.Add("0.250mS")
                .Items.Add("0.330mS")
                .Items.Add("0.500mS")
                .Items.Add("1.000mS")
                .Items.Add("2.000mS")
                .Items.Add("4.000mS")
                If Bucktag.Contains(Bucknames(0)) Then .SelectedIndex = 6
                If Bucktag.Contains(Bucknames(1)) Then .SelectedIndex = 6
                If Bucktag.Contains(Bucknames(2)) Then .SelectedIndex = 5
                If Bucktag.Contains(Bucknames(3)) Then .SelectedIndex = 5
                If Bucktag.Contains(Bucknames(4)) Then .SelectedIndex = 5
                If Bucktag.Contains(Bucknames(5)) Then .SelectedIndex = 5
            End With
        Next
        'Start up SR
        With cboSTUP_SR
            ' The rates run from 1 to 8 mV/us, with index i showing i+1; index 2 selects 3mV/us.
            For i = 1 To 8
                .Items.Add(i & "mV/us")
            Next
            .SelectedIndex = 2
        End With

        'thrtl_debounce_assert
        With cboTHRTL_Deb_Assert
            ' This is the same 0.0ms plus 2^i/10 list as the droop assertion delay, and both
            ' throttle debounce combos start at 0.0ms.
            .Items.Add("0.0ms")
            For i = 1 To 7
                .Items.Add(2 ^ i / 10 & "ms")
            Next i
            .SelectedIndex = 0
        End With

        'thrtl_debounce_deassert
        With cboTHRTL_Deb_DeAssert
            .Items.Add("0.0ms")
            For i = 1 To 7
                .Items.Add(2 ^ i / 10 & "ms")
            Next i
            .SelectedIndex = 0
        End With

#End Region
#Region "Form Load - Faults Tab"

        'hard-stop current limit threshold
        preventCombo = True

        ' Items.Clear makes the list hold only these four multipliers even if it already had
        ' entries. Index 1 selects 150%.
        With cboISH_STOP
            .Items.Clear()
            .Items.Add("142% * ISH OC")
            .Items.Add("150% * ISH OC")
            .Items.Add("160% * ISH OC")
            .Items.Add("172% * ISH OC")
            .SelectedIndex = 1
            .DropDownWidth = 100
        End With
        'Forward current limit thresholds
        If cboVIN_SET.SelectedIndex = 0 Then
            ' With cboVIN_SET at index 0, the higher set is used: ISH runs from 115 to 145 mV and
            ' ISL from 95 to 125 mV. Each defaults to its second entry, 125mV and 105mV.
            With cboISH_OC
                .Items.Clear()
                .Items.Add("115mV")
                .Items.Add("125mV")
                .Items.Add("135mV")
                .Items.Add("145mV")
                .SelectedIndex = 1
            End With
            With cboISL_OC
                .Items.Clear()
                .Items.Add("95mV")
                .Items.Add("105mV")
                .Items.Add("115mV")
                .Items.Add("125mV")
                .SelectedIndex = 1
            End With
        Else
            ' Any other selection, including the load-time index 1, gives ISH 75 to 105 mV and ISL
            ' 55 to 85 mV, with defaults of 85mV and 65mV. Each list is 40mV below its counterpart
            ' in the higher set.
            With cboISH_OC
                .Items.Clear()
                .Items.Add("75mV")
                .Items.Add("85mV")
                .Items.Add("95mV")
                .Items.Add("105mV")
                .SelectedIndex = 1
            End With
            With cboISL_OC
                .Items.Clear()
                .Items.Add("55mV")
                .Items.Add("65mV")
                .Items.Add("75mV")
                .Items.Add("85mV")
                .SelectedIndex = 1
            End With
        End If
        ' preventCombo stays raised across the hard-stop list and both branches of forward limit
        ' lists, and is lowered only after them.
        preventCombo = False

        With cboOCP_hitrate
            .Items.Add("16 hits/ms")
            .Items.Add("32 hits/ms")
            .Items.Add("48 hits/ms")
            .Items.Add("64 hits/ms")
            ' Index 2 selects 48 hits/ms.
            .SelectedIndex = 2
            .DropDownWidth = 75
        End With

        'ISH blanking
        With cboISH_blanking
            .Items.Add("50ns")
            .Items.Add("75ns")
            .Items.Add("100ns")
            .Items.Add("125ns")
            .SelectedIndex = 0
        End With
        'ISL blanking
        With cboISL_blanking
            .Items.Add("50ns")
            .Items.Add("75ns")
            .Items.Add("100ns")
            .Items.Add("125ns")
            .SelectedIndex = 0
        End With

        ' Down slew defaults to index 4 (5mV/us), and up slew below defaults to index 2 (3mV/us).
        With cboDVC_SRdn
            For i = 1 To 8
                .Items.Add(i & "mV/us")
            Next
            .SelectedIndex = 4
        End With

        With cboDVC_SRup
            For i = 1 To 8
                .Items.Add(i & "mV/us")
            Next
            .SelectedIndex = 2
        End With

        With cboUV_Event_Detect
            .Items.Add(" BuBo OK")
            .Items.Add(" BuBo UV")
            ' SelectedIndex -1 leaves this status combo blank at load.
            .SelectedIndex = -1
        End With
        With cboUV_Detect_Threshold
            ' The thresholds run from 88% to 95% in 1% steps, and index 7 selects 95%.
            For i = 0 To 7
                .Items.Add(88 + i & "%")
            Next i
            .SelectedIndex = 7
        End With

        'Frequency
        With cboFsw
            .Items.Add("620kHz")
            .Items.Add("660kHz")
            .Items.Add("695kHz")
            .Items.Add("744kHz")
            .Items.Add("787kHz")
            .Items.Add("850kHz")
            .Items.Add("910kHz")
            .Items.Add("1000kHz")
            ' Index 7 selects the top frequency, 1000kHz.
            .SelectedIndex = 7
        End With
        With cboFsw_AudioFilter
            .Items.Add("25kHz")
            .Items.Add("50kHz")
            .SelectedIndex = 1
        End With
        'Vo OVP threshold by controller
        With cboVo_OVP
            .Items.Add("105/102.5%")
            .Items.Add("107.5/105%")
            .Items.Add("110/107.5%")
            .Items.Add("112.5/110%")
            ' Index 1 selects the 107.5/105% pair.
            .SelectedIndex = 1
        End With
        With cboOC_Latchoff
            .Items.Add("0.391ms")
            .Items.Add("0.782ms")
            .Items.Add("1.563ms")
            .Items.Add("3.125ms")
            .Items.Add("6.25ms")
            .Items.Add("12.5ms")
            .Items.Add("25ms")
            .Items.Add("50ms")
            ' Index 7 selects the longest latch-off time, 50ms.
            .SelectedIndex = 7
        End With
        With cboForce_BuBo
            .Items.Add("Auto Mode")
            .Items.Add("Force BuBo")
            .SelectedIndex = 0
        End With
        With cboDCHG_En
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 1
        End With
        With cboDCHG_Res
            .Items.Add("500ohm")
            .Items.Add("1kohm")
            .Items.Add("2.5kohm")
            .Items.Add("10kohm")
            .SelectedIndex = 1
        End With
        With cboI2C_Addr
            ' There are eight entries built from 40 to 47, and index 0 corresponds to 40.
            For i = 40 To 47
                .Items.Add("0x" & hexpad(i, 8))
            Next i
            .SelectedIndex = 0
        End With
        With cboTEST_BlockEn
            ' The unused placeholders keep the real choices at fixed positions in this 16-entry
            ' list: Central Bias at 1, CVDD LDO at 2, Modulator at 4 and Digital at 14.
            .Items.Add("Disable Test Features")
            .Items.Add("Enable: Cental Bias Test")
            .Items.Add("Enable: CVDD LDO Test")
            .Items.Add("unused")
            .Items.Add("Enable: Modulator Test")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("unused")
            .Items.Add("Enable: Digital Test")
            .Items.Add("unused")
            .SelectedIndex = 0
        End With
        With cboTEST_CentralBias
            ' This list has 17 entries, with placeholders keeping VBG at 1, V1000mV at 2, V600mV
            ' at 4, and VSS at both 8 and 16.
            .Items.Add("unused")
            .Items.Add("VBG")
            .Items.Add("V1000mV")
            .Items.Add("Do Not Use")
            .Items.Add("V600mV")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("VSS")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("VSS")
            .SelectedIndex = 0
        End With

        With cboTEST_CVDDLDO
            .Items.Add("unused")
            .Items.Add("LDO_ref_int")
            .Items.Add("LDO_FB")
            .Items.Add("Do Not Use")
            .Items.Add("VBG_POR")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("Do Not Use")
            .Items.Add("VR_1V")
            .SelectedIndex = 0
        End With
        With cboTEST_Modulator
            .Items.Add("VR")
            .Items.Add("DVC_output_ref")
            .Items.Add("LS_ZCD_comp")
            .Items.Add("HS_ZCD_comp")
            .Items.Add("IREF")
            .Items.Add("LS_CBC_comp")
            .Items.Add("Hard-stop_comp")
            .Items.Add("HS_CBC_comp")
            .SelectedIndex = 0
        End With
        With cboTEST_Digital
            ' The 256 entries fall into aligned blocks. Indexes 0 to 63 form four groups of 16
            ' signals, each padded with -----Unused----- fillers. w24STATUS starts at 64,
            ' i64SPMI_DEBUG fills 128 to 191, iSCLK starts at 192, and the last filler ends at
            ' 255.
            .Items.Add("wVDDA_gt_UVLO")
            .Items.Add("wVDDIO_gt_UVLO")
            .Items.Add("wVGD_gt_UVLO")
            .Items.Add("wVIN_gt_UVLO")
            .Items.Add("wBT_PGood")
            .Items.Add("wBUBO_PGoodUV")
            .Items.Add("wBUBO_OV")
            .Items.Add("wBUBO_UV")
            .Items.Add("wCbCILim")
            .Items.Add("wISH_HrdStpILim")
            .Items.Add("wVDroopDet")
            .Items.Add("wEN")
            .Items.Add("wTSD")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .Items.Add("wVDDA_gt_UVLO_degl")
            .Items.Add("wVDDIO_gt_UVLO_degl")
            .Items.Add("wVGD_gt_UVLO_degl")
            .Items.Add("wVIN_gt_UVLO_degl")
            .Items.Add("wBT_PGood_degl")
            .Items.Add("wBUBO_PGoodUV_degl")
            .Items.Add("wBUBO_OV_degl")
            .Items.Add("wBUBO_UV_degl")
            .Items.Add("-----Unused-----")
            .Items.Add("wISH_HrdStpILim_degl")
            .Items.Add("wVDroopDet_degl")
            .Items.Add("wEN_degl")
            .Items.Add("wTSD_degl")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .Items.Add("wAZt1_Active")
            .Items.Add("wAZt2_Active")
            .Items.Add("w2AZ[0]")
            .Items.Add("w2AZ[1]")
            .Items.Add("wAZCLK")
            .Items.Add("wnAZCLR")
            .Items.Add("wEn_EEPROM")
            .Items.Add("wStartup_Allowed")
            .Items.Add("wDVC_Allowed")
            .Items.Add("wDVC_Update")
            .Items.Add("wModeChangeReq")
            .Items.Add("wModeChangeAck")
            .Items.Add("wRampDnPulse")
            .Items.Add("wDVC_Done")
            .Items.Add("wStartup_Done")
            .Items.Add("wDAC_DVC_DONE")
            .Items.Add("wDVCDACStrb")
            .Items.Add("wDVCDown")
            .Items.Add("wDVCUp")
            .Items.Add("wDVCDnFinal10")
            .Items.Add("wNVM_READ_COMPLETE")
            .Items.Add("wECC_ERR")
            .Items.Add("wRestartDVC")
            .Items.Add("w4SS_WINMOD[0]")
            .Items.Add("w4SS_WINMOD[1]")
            .Items.Add("w4SS_WINMOD[2]")
            .Items.Add("w4SS_WINMOD[3]")
            .Items.Add("iBUCK")
            .Items.Add("iBOOST")
            .Items.Add("iVINSEL")
            .Items.Add("iVOUTSEL")
            .Items.Add("wDVCUpFinal10")
            ' The generated groups place the 24 status bits at indexes 64 to 87, the 8 SPMI error
            ' bits at 88 to 95, and the 24 event bits at 96 to 119.
            For i = 0 To 23
                .Items.Add("w24STATUS[" & i & "]")
            Next i
            For i = 0 To 7
                .Items.Add("w8SPMI_ERROR[" & i & "]")
            Next i
            For i = 0 To 23
                .Items.Add("w24EVENT[" & i & "]")
            Next i
            .Items.Add("wPD_DVC_ERROR")
            .Items.Add("wPD_DVC_DONE")
            For i = 0 To 5
                .Items.Add("-----Unused-----")
            Next i
            ' The two PD entries and six fillers before this loop bring the count to 128, so debug
            ' bit n sits at index 128 + n.
            For i = 0 To 63
                .Items.Add("i64SPMI_DEBUG[" & i & "]")
            Next i
            .Items.Add("iSCLK")
            .Items.Add("iSDATA")
            .Items.Add("iSCL")
            .Items.Add("iSDA")
            .Items.Add("iEN")
            .Items.Add("iVPROG_TEST")
            For i = 0 To 9
                .Items.Add("-----Unused-----")
            Next i
            .Items.Add("wBumpActive")
            .Items.Add("iISL_CBCILim")
            .Items.Add("iTSTZCD")
            .Items.Add("wVddEEOk")
            .Items.Add("wDataFromEE")
            .Items.Add("oSetupEE_nData")
            .Items.Add("oClkEE")
            .Items.Add("oDataToEE")
            .Items.Add("oEnRdWrEr")
            .Items.Add("wDVC_Done_STAT")
            For i = 0 To 5
                .Items.Add("-----Unused-----")
            Next i
            .Items.Add("iTest1MHz")
            .Items.Add("-----Unused-----")
            .Items.Add("wSTANDBY_PASSED")
            .Items.Add("wEnClkSlowDegl1")
            .Items.Add("wEnClkSlowDegl2")
            .Items.Add("wEnClkSlowDegl3")
            .Items.Add("wEnClkSlowDegl4")
            .Items.Add("wEnClkSlowDegl5")
            .Items.Add("wEnClkSlowDegl6")
            .Items.Add("wEnClkSlowDegl7")
            .Items.Add("wEnClkSlowDegl8")
            .Items.Add("wEnClkSlowDegl9")
            .Items.Add("wEnClkSlowDegl10")
            .Items.Add("wEnClkSlowDegl11")
            .Items.Add("wEnClkSlowDegl12")
            .Items.Add("wEnClkSlowDegl13")
            ' The spare outputs occupy indexes 240 to 247. The five clock entries and three
            ' fillers after them bring the total to exactly 256.
            For i = 0 To 7
                .Items.Add("i8SpareTestOut[" & i & "]")
            Next i
            .Items.Add("wEnClkFast_EEPROMCTRL")
            .Items.Add("wEnClkFast_REGISTERS")
            .Items.Add("wEnClkFast_SLEWCTRL")
            .Items.Add("wEnClkFast_FAULTCTRL")
            .Items.Add("wEnClkFast_ISENSETRIM")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .Items.Add("-----Unused-----")
            .SelectedIndex = 0
        End With

        ' preventTxtBox is raised while the three reference text boxes are filled. Calc_MinVout is
        ' called after the flag is lowered, once these texts are in place.
        preventTxtBox = True
        txtPMIC_VREF.Text = "1.234"
        txtPMIC_VFB.Text = "1"
        txtPMIC_FullScale.Text = "1023"
        preventTxtBox = False

        Call Calc_MinVout()
        ' rowNames is reset to one, two and three for the 24 btnEE_FAULT buttons, all wired to
        ' btnRegEE_FAULT_Click.
        rowNames = {"one", "two", "three"}
        For Each row In rowNames
            tagstr = "btnEE_FAULT" & row & "_"
            For indexx = 0 To 7
                AddHandler CType(getControlFromName(Me, tagstr & indexx), Button).Click, AddressOf btnRegEE_FAULT_Click
            Next
        Next

        'remove tabs for final production
        tabBank.TabPages.Remove(Me.TabPage33)
        ' These pages are removed in every mode, after all their controls have been configured
        ' above. As with TabPage99, they leave the tab strip but are not disposed.
        tabBank.TabPages.Remove(Me.TabPage34)
        tabBank.TabPages.Remove(Me.TabPage25)
        tabBank.TabPages.Remove(Me.TabPage35)
        tabBank.TabPages.Remove(Me.TabPage20)
        tabBank.TabPages.Remove(Me.TabPage21)
        tabBank.TabPages.Remove(Me.TabPage27)
        tabBank.TabPages.Remove(Me.TabPage32)
        tabBank.TabPages.Remove(Me.TabPage102)

#End Region
    End Sub

End Class
