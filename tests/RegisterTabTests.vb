' Drives the register tabs of the main form against the chip at I2C address 0x12. Each test sets
' combo boxes, spinners or toggle buttons, calls a tab button's Button_Write or Button_Read, and
' compares the chip register, the controls or the newest log line with the expected byte. A
' button's number is its register address in decimal, so btnWrite32 writes 0x20 and btnRead139
' reads 0x8B. The expected bytes also show how each register packs its fields. For example, four
' two-bit fields of 3, 1, 2 and 0 from bit 7 down give 0xD8.
Imports System.Drawing

Public Class RegisterTabTests

    Private Function Chip(ByVal register As Integer) As Integer
        Return ChipRegister(&H12, register)
    End Function

    Private Sub SetChip(ByVal register As Integer, ByVal value As Integer)
        SetChipRegister(&H12, register, value)
    End Sub

    ''' <summary>Register, data and result fields of the newest Log line.</summary>
    Private Function LastLog(ByVal f As frmMain) As String()
        ' Drops field 0 and the device address in field 1, which leaves direction, register, data
        ' and result, such as WRITE, 0x20, 0x09, OK.
        Dim line As String = CStr(f.listBox_LOG.Items(f.listBox_LOG.Items.Count - 1))
        Return System.Text.RegularExpressions.Regex.Split(line, " {2,}").Skip(2).Take(4).ToArray()
    End Function

    <Fact>
    Public Sub BuckTabsWriteAndReadTheirRegisters()
        App.Run(Sub(f)
                    For bit As Integer = 0 To 7
                        ' Index 1 on bits 0 and 3 only gives 0x01 + 0x08 = 0x09 for register 0x20.
                        CType(f.Controls.Find("cboRegENbuckone_" & bit, True)(0), ComboBox).SelectedIndex = If(bit = 0 OrElse bit = 3, 1, 0)
                    Next
                    f.btnWrite32.Button_Write()
                    Assert.Equal({"WRITE", "0x20", "0x09", "OK"}, LastLog(f))
                    Assert.Equal(&H9, Chip(&H20))

                    ' The delay index goes out unchanged as the byte value, so index 20 gives 20
                    ' in 0x31.
                    f.cboDelay_PwrOn_BUCK3.SelectedIndex = 20
                    f.btnWrite49.Button_Write()
                    Assert.Equal(20, Chip(&H31))
                    f.cboSS_SR_BUCK4.SelectedIndex = 2
                    f.cboDVS_SRup_BUCK4.SelectedIndex = 3
                    f.btnWrite58.Button_Write()
                    ' After the mask, 0x8C holds 2 (binary 10) in bits 7-6 and 3 (binary 11) in
                    ' bits 3-2, which matches the two indexes.
                    Assert.Equal(&H8C, Chip(&H3A) And &HCC)
                    f.cboSWfreq_BUCK6.SelectedIndex = 5
                    f.cboDchg_BUCK6.SelectedIndex = 2
                    f.btnWrite73.Button_Write()
                    ' 0x16 splits into 5 in bits 4-2 (0x14) and 2 in bits 1-0 (0x02).
                    Assert.Equal(&H16, Chip(&H49) And &H1F)

                    ' 0x05 has bits 0 and 2 set, so the enable combos for bits 0, 1 and 2 read 1,
                    ' 0, 1.
                    SetChip(&H2E, &H5)
                    f.btnRead46.Button_Read()
                    Assert.Equal({"READ", "0x2E", "0x05", "OK"}, LastLog(f))
                    Assert.Equal({1, 0, 1}, {f.cboRegENbuckthree_0.SelectedIndex, f.cboRegENbuckthree_1.SelectedIndex, f.cboRegENbuckthree_2.SelectedIndex})
                    SetChip(&H3F, 33)
                    f.btnRead63.Button_Read()
                    Assert.Equal(33, f.cboDelay_PwrOn_BUCK5.SelectedIndex)
                End Sub)
    End Sub

    <Fact>
    Public Sub BuckVoltageAutoWriteSendsAtOnceAndReadShowsTheCode()
        App.Run(Sub(f)
                    ' Auto-write is turned on first, so each change to mode or code is sent at
                    ' once. The last send carries mode 1 in bit 4 and code 3 in the low bits: 0x10
                    ' + 0x03 = 0x13. The track bar and text box follow the spinner.
                    f.chkAutoWrite_VoActive_BUCK2.Checked = True
                    f.cboVoModeActive_BUCK2.SelectedIndex = 1
                    f.numUpDnVoActive_BUCK2.Value = 3
                    f.chkAutoWrite_VoActive_BUCK2.Checked = False
                    Assert.Equal(&H13, Chip(&H28))
                    Assert.Equal({"WRITE", "0x28", "0x13", "OK"}, LastLog(f))
                    Assert.Equal(3, f.trkBarVoActive_BUCK2.Value)
                    Assert.Equal("1.25", f.txtVoActive_BUCK2.Text)

                    ' 0x15 is decoded as mode 1 (0x10) plus code 5, and the spinner, track bar,
                    ' combo and text box all take the result.
                    SetChip(&H30, &H15)
                    f.btnRead48.Button_Read()
                    Assert.Equal(5, f.numUpDnVoSleep_BUCK3.Value)
                    Assert.Equal(5, f.trkBarVoSleep_BUCK3.Value)
                    Assert.Equal(1, f.cboVoModeSleep_BUCK3.SelectedIndex)
                    Assert.Equal("2.30", f.txtVoSleep_BUCK3.Text)
                    ' Zeroing the register before the write proves that the write rebuilds 0x15
                    ' from the controls alone.
                    SetChip(&H30, 0)
                    f.btnWrite48.Button_Write()
                    Assert.Equal(&H15, Chip(&H30))

                    SetChip(&H3D, &HD)
                    f.btnRead61.Button_Read()
                    Assert.Equal({1, 5}, {f.cboVoModeActive_BUCK5.SelectedIndex, CInt(f.numUpDnVoActive_BUCK5.Value)})
                    ' 0x9A splits into 2 in bits 7-6, 1 in bit 4 and 10 in bits 3-0.
                    SetChip(&H45, &H9A)
                    f.btnRead69.Button_Read()
                    Assert.Equal({2, 1, 10}, {f.cboVoEnPDVTTRefSleep_BUCK6.SelectedIndex, f.cboVoModeSleep_BUCK6.SelectedIndex, CInt(f.numUpDnVoSleep_BUCK6.Value)})
                End Sub)
    End Sub

    <Fact>
    Public Sub ReservedBuckModeReadBackWarnsAndKeepsTheMode()
        App.Run(Sub(f)
                    f.cboVoModeActive_BUCK1.SelectedIndex = 0
                    ' 0x27 carries a reserved mode. The read must show one message starting
                    ' "Reg0x21::", leave the mode combo at the 0 set just before, and still load
                    ' code 7 from the low bits.
                    SetChip(&H21, &H27)
                    f.btnRead33.Button_Read()
                    Assert.StartsWith("Reg0x21::", App.Messages.Single())
                    Assert.Equal(0, f.cboVoModeActive_BUCK1.SelectedIndex)
                    Assert.Equal(7, f.numUpDnVoActive_BUCK1.Value)
                End Sub)
    End Sub

    ''' <summary>
    ''' Searches child controls at every depth and takes the first match by name. A name with no
    ''' match throws on index 0.
    ''' </summary>
    Private Function Combo(ByVal f As frmMain, ByVal name As String) As ComboBox
        Return CType(f.Controls.Find(name, True)(0), ComboBox)
    End Function

    ''' <summary>Sets combos prefix0 to prefix7 to the bits of value.</summary>
    Private Sub SetBits(ByVal f As frmMain, ByVal prefix As String, ByVal value As Integer)
        For bit As Integer = 0 To 7
            ' Bit n of value selects index 0 or 1 on combo prefix & n. For example, 0x42 sets the
            ' combos for bits 1 and 6.
            Combo(f, prefix & bit).SelectedIndex = (value >> bit) And 1
        Next
    End Sub

    Private Function Bits(ByVal f As frmMain, ByVal prefix As String) As Integer
        Dim value As Integer = 0
        For bit As Integer = 0 To 7
            ' The inverse of SetBits: it rebuilds a byte from the combos that show index 1.
            If Combo(f, prefix & bit).SelectedIndex = 1 Then value = value Or (1 << bit)
        Next
        Return value
    End Function

    <Fact>
    Public Sub LdoTabsWriteAndReadTheirRegisters()
        App.Run(Sub(f)
                    f.cboBypass_Active_LDO1.SelectedIndex = 0
                    f.cboEN_Active_LDO1.SelectedIndex = 1
                    f.cboVo1_Active_LDO1.SelectedIndex = 2
                    f.cboVo0_Active_LDO1.SelectedIndex = 5
                    f.btnWrite74.Button_Write()
                    Assert.Equal({"WRITE", "0x4A", "0x55", "OK"}, LastLog(f))
                    f.cboBypass_Active_LDO3.SelectedIndex = 1
                    f.cboDischarge_LDO3.SelectedIndex = 2
                    f.cboDischarge_LDO2.SelectedIndex = 1
                    f.cboDischarge_LDO1.SelectedIndex = 3
                    ' 0x67 is 0x40 for the LDO3 bypass plus discharge fields 2, 1 and 3 in bits
                    ' 5-4, 3-2 and 1-0 (0x20 + 0x04 + 0x03).
                    f.btnWrite88.Button_Write()
                    Assert.Equal(&H67, Chip(&H58))

                    ' 0xCA splits into 1 and 1 in bits 7 and 6, then 1 and 2 in the three-bit
                    ' fields at bits 5-3 and 2-0.
                    SetChip(&H54, &HCA)
                    f.btnRead84.Button_Read()
                    Assert.Equal({1, 1, 1, 2}, {f.cboEN_Sleep_LDO3.SelectedIndex, f.cboEN_Active_LDO3.SelectedIndex, f.cboVo0_Sleep_LDO3.SelectedIndex, f.cboVo0_Active_LDO3.SelectedIndex})
                    ' 0x9C splits into two-bit fields 10, 01, 11 and 00, which gives indexes 2, 1,
                    ' 3 and 0.
                    SetChip(&H57, &H9C)
                    f.btnRead87.Button_Read()
                    Assert.Equal({2, 1, 3, 0}, {f.cboSS_SR_LDO3.SelectedIndex, f.cboSD_SR_LDO3.SelectedIndex, f.cboDVS_SRup_LDO3.SelectedIndex, f.cboDVS_SRdn_LDO3.SelectedIndex})
                End Sub)
    End Sub

    <Fact>
    Public Sub FaultLatchReadTogglesAndWritesOnes()
        App.Run(Sub(f)
                    ' With 0x81, bits 0 and 7 read HIGH and bit 1 reads LOW. A HIGH FAULT1 latch
                    ' is shown in red.
                    SetChip(&H59, &H81)
                    f.btnRead89.Button_Read()
                    Assert.Equal({"HIGH", "LOW", "HIGH"}, {f.btnFAULTone_LATCH_0.Text, f.btnFAULTone_LATCH_1.Text, f.btnFAULTone_LATCH_7.Text})
                    Assert.Equal(Color.Red, f.btnFAULTone_LATCH_0.BackColor)
                    ' Clicking a latch button toggles it to HIGH, so the write sends 0x81 Or 0x02
                    ' = 0x83.
                    f.btnFAULTone_LATCH_1.Button_Write()
                    Assert.Equal("HIGH", f.btnFAULTone_LATCH_1.Text)
                    f.btnWrite89.Button_Write()
                    Assert.Equal({"WRITE", "0x59", "0x83", "OK"}, LastLog(f))

                    SetChip(&H5D, &H1)
                    f.btnRead93.Button_Read()
                    Assert.Equal({"HIGH", "LOW"}, {f.btnFAULTfive_LATCH_0.Text, f.btnFAULTfive_LATCH_1.Text})
                    ' Unlike FAULT1, both FAULT5 buttons stay lime whether their bit is set or
                    ' clear.
                    Assert.Equal({Color.Lime, Color.Lime}, {f.btnFAULTfive_LATCH_0.BackColor, f.btnFAULTfive_LATCH_1.BackColor})
                    ' A click rebuilds the byte from the colours; FAULT5 bit 0 shows set as lime.
                    f.btnFAULTfive_LATCH_1.Button_Write()
                    f.btnWrite93.Button_Write()
                    Assert.Equal({"WRITE", "0x5D", "0x03", "OK"}, LastLog(f))
                    ' 0x04 sets only bit 2 of the live status, so button 1 reads LOW and button 2
                    ' reads HIGH.
                    SetChip(&H62, &H4)
                    f.btnRead98.Button_Read()
                    Assert.Equal({"LOW", "HIGH"}, {f.btnFAULTfour_LIVE_1.Text, f.btnFAULTfour_LIVE_2.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub FaultConfigAndMaskCombosAndQuickSet()
        App.Run(Sub(f)
                    ' Selecting 0 first makes the step to 1 a real change, so the quick-set
                    ' handler runs and sets all eight config combos to 1.
                    f.cboFAULTtwo_CONFIG_quickset.SelectedIndex = 0
                    f.cboFAULTtwo_CONFIG_quickset.SelectedIndex = 1
                    Assert.Equal(&HFF, Bits(f, "cboFAULTtwo_CONFIG_"))
                    f.btnWrite106.Button_Write()
                    Assert.Equal(&HFF, Chip(&H6A))
                    ' 0x42 puts index 1 on the combos for bits 1 and 6 only.
                    SetBits(f, "cboFAULTsix_MASK_", &H42)
                    f.btnWrite104.Button_Write()
                    Assert.Equal({"WRITE", "0x68", "0x42", "OK"}, LastLog(f))

                    ' Reading a mask register must load every bit combo, which Bits checks by
                    ' rebuilding the byte.
                    SetChip(&H65, &HA)
                    f.btnRead101.Button_Read()
                    Assert.Equal(&HA, Bits(f, "cboFAULTtwo_MASK_"))
                    SetChip(&H67, &H30)
                    f.btnRead103.Button_Read()
                    Assert.Equal(&H30, Bits(f, "cboFAULTfour_MASK_"))
                End Sub)
    End Sub

    <Fact>
    Public Sub FaultEccReadTogglesAndWritesOnes()
        App.Run(Sub(f)
                    ' 0x11 shows bits 0 and 4 as HIGH. Clicking bit 1 turns it red, and the write
                    ' sends 0x11 Or 0x02 = 0x13.
                    SetChip(&H84, &H11)
                    f.btnRead132.Button_Read()
                    Assert.Equal({"HIGH", "LOW", "HIGH"}, {f.btnEE_FAULTtwo_0.Text, f.btnEE_FAULTtwo_1.Text, f.btnEE_FAULTtwo_4.Text})
                    f.btnEE_FAULTtwo_1.Button_Write()
                    Assert.Equal(Color.Red, f.btnEE_FAULTtwo_1.BackColor)
                    f.btnWrite132.Button_Write()
                    Assert.Equal({"WRITE", "0x84", "0x13", "OK"}, LastLog(f))
                End Sub)
    End Sub

    <Fact>
    Public Sub MpioTabWritesAndReadsItsRegisters()
        App.Run(Sub(f)
                    ' Choosing function 4 fills the power-on list, with "Buck1" at index 0 and the
                    ' AND entry at index 10. Index 6 of that list is written later as the byte 6
                    ' to 0x78.
                    f.cboFunction_MPIO3.SelectedIndex = 4
                    Assert.Equal({"Buck1", "'AND' of all regulators"}, {CStr(f.cboPwrOn_MPIO3.Items(0)), CStr(f.cboPwrOn_MPIO3.Items(10))})
                    f.cboInvert_MPIO3.SelectedIndex = 1
                    f.cboType_MPIO3.SelectedIndex = 2
                    ' 0x34 is invert 1 in bit 5, type 2 in bits 4-3 and function 4 in bits 2-0.
                    f.btnWrite141.Button_Write()
                    Assert.Equal({"WRITE", "0x8D", "0x34", "OK"}, LastLog(f))
                    f.cboPwrOn_MPIO3.SelectedIndex = 6
                    f.btnWrite120.Button_Write()
                    Assert.Equal(6, Chip(&H78))
                    ' Index 1 on MPIO1 and MPIO4 gives 0x02 + 0x10 = 0x12.
                    For i As Integer = 0 To 5
                        Combo(f, "cboAssertion_MPIO" & i).SelectedIndex = If(i = 1 OrElse i = 4, 1, 0)
                    Next
                    f.btnWrite128.Button_Write()
                    Assert.Equal(&H12, Chip(&H80))

                    ' 0x05 decodes to invert 0, type 0 and function 5 by the same layout.
                    SetChip(&H8B, &H5)
                    f.btnRead139.Button_Read()
                    Assert.Equal({0, 0, 5}, {f.cboInvert_MPIO1.SelectedIndex, f.cboType_MPIO1.SelectedIndex, f.cboFunction_MPIO1.SelectedIndex})
                    ' 0x21 sets bits 0 and 5, so the assertion combos for MPIO0 and MPIO5 read 1
                    ' and MPIO1 reads 0.
                    SetChip(&H80, &H21)
                    f.btnRead128.Button_Read()
                    Assert.Equal({1, 0, 1}, {f.cboAssertion_MPIO0.SelectedIndex, f.cboAssertion_MPIO1.SelectedIndex, f.cboAssertion_MPIO5.SelectedIndex})
                End Sub)
    End Sub

    <Fact>
    Public Sub ConfigStatusTabWritesAndReadsItsRegisters()
        App.Run(Sub(f)
                    ' The spinner value goes out unchanged as the byte.
                    f.numUpDnEE_ID_1.Value = &H3C
                    f.btnWrite176.Button_Write()
                    Assert.Equal({"WRITE", "0xB0", "0x3C", "OK"}, LastLog(f))
                    SetBits(f, "cboMPIOI2Coutput_", &H24)
                    f.btnWrite127.Button_Write()
                    Assert.Equal(&H24, Chip(&H7F))

                    SetChip(&HB1, &H7A)
                    f.btnRead177.Button_Read()
                    Assert.Equal(&H7A, f.numUpDnEE_ID_2.Value)
                    ' Neither register is preset here, so these values come from the chip state
                    ' the run starts with.
                    f.btnRead247.Button_Read()
                    f.btnRead248.Button_Read()
                    Assert.Equal({&H15, 1}, {CInt(f.numUpDnChip_ID.Value), CInt(f.numUpDnHW_rev.Value)})
                    SetChip(&H7E, &H21)
                    f.btnRead126.Button_Read()
                    Assert.Equal(&H21, Bits(f, "cboMPIOstatus_"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Config2TabWritesAndReadsItsRegisters()
        App.Run(Sub(f)
                    ' 0x96 is bits 1, 2, 4 and 7.
                    SetBits(f, "cboRegENblock_", &H96)
                    f.btnWrite108.Button_Write()
                    Assert.Equal({"WRITE", "0x6C", "0x96", "OK"}, LastLog(f))
                    f.cboICharge.SelectedIndex = 1
                    f.cboTWarn_Thresh.SelectedIndex = 2
                    f.cboBk1_HighCurr_Thresh.SelectedIndex = 1
                    f.cboAVDD_UVLO.SelectedIndex = 3
                    f.cboPWRON.SelectedIndex = 1
                    f.btnWrite111.Button_Write()
                    Assert.Equal(&HCF, Chip(&H6F))
                    ' The four selections pack as two-bit fields from bit 7 down: 11, 01, 10, 00 =
                    ' 0xD8.
                    f.cboSS_FreqSS.SelectedIndex = 3
                    f.cboSS_PWM_AM.SelectedIndex = 1
                    f.cboSS_PFMAM_BUCK6.SelectedIndex = 2
                    f.cboSS_PFMAM_BUCK5.SelectedIndex = 0
                    f.btnWrite134.Button_Write()
                    Assert.Equal(&HD8, Chip(&H86))
                    f.cboPWRON_POL.SelectedIndex = 0
                    f.btnWrite144.Button_Write()
                    Assert.Equal(0, Chip(&H90))

                    ' 0xE4 splits into 11, 10, 01, 00, read from bit 7 down as BUCK4 to BUCK1.
                    SetChip(&H87, &HE4)
                    f.btnRead135.Button_Read()
                    Assert.Equal({3, 2, 1, 0}, {f.cboSS_PFMAM_BUCK4.SelectedIndex, f.cboSS_PFMAM_BUCK3.SelectedIndex, f.cboSS_PFMAM_BUCK2.SelectedIndex, f.cboSS_PFMAM_BUCK1.SelectedIndex})
                    SetChip(&H6F, &H2A)
                    f.btnRead111.Button_Read()
                    Assert.Equal({0, 1, 1, 1, 0}, {f.cboICharge.SelectedIndex, f.cboTWarn_Thresh.SelectedIndex, f.cboBk1_HighCurr_Thresh.SelectedIndex, f.cboAVDD_UVLO.SelectedIndex, f.cboPWRON.SelectedIndex})
                End Sub)
    End Sub

    <Fact>
    Public Sub AlwaysVisibleControlsWriteAndRead()
        App.Run(Sub(f)
                    ' These buttons stay visible, so PerformClick raises Click. A button that
                    ' cannot be selected ignores PerformClick, which is why the tab tests call
                    ' Button_Write and Button_Read directly.
                    f.cboReset.SelectedIndex = 1
                    f.btnWrite109.PerformClick()
                    Assert.Equal({"WRITE", "0x6D", "0x01", "OK"}, LastLog(f))
                    f.numUpDnI2CPwrOffKey.Value = &HA5
                    f.btnWrite110.PerformClick()
                    Assert.Equal(&HA5, Chip(&H6E))
                    f.cboI2C_Write_REA.SelectedIndex = 1
                    f.cboMPIO_Config_Lock.SelectedIndex = 0
                    ' REA 1 with lock 0 gives 2, so REA is bit 1 and lock is bit 0. Reading 1 back
                    ' sets only the lock.
                    f.btnWrite149.PerformClick()
                    Assert.Equal(2, Chip(&H95))
                    SetChip(&H95, 1)
                    f.btnRead149.PerformClick()
                    Assert.Equal({0, 1}, {f.cboI2C_Write_REA.SelectedIndex, f.cboMPIO_Config_Lock.SelectedIndex})
                    SetChip(&H6E, &H3C)
                    f.btnRead110.PerformClick()
                    Assert.Equal(&H3C, f.numUpDnI2CPwrOffKey.Value)
                End Sub)
    End Sub

    <Fact>
    Public Sub EepromControlAsksFirstAndNoSendsNothing()
        App.Run(Sub(f)
                    ' Zeroing 0xFF first means the value 2 seen later can only come from the
                    ' confirmed programming write.
                    SetChip(&HFF, 0)
                    Dim lines As Integer = f.listBox_LOG.Items.Count
                    ' Answers are used in order: the first two clicks get No and the next two get
                    ' Yes.
                    App.Answer(DialogResult.No, DialogResult.No, DialogResult.Yes, DialogResult.Yes)
                    f.btnCtrlEE1.PerformClick()
                    f.btnCtrlEE0.PerformClick()
                    ' A No answer adds no log line, and only the two confirmation prompts are
                    ' shown.
                    Assert.Equal(lines, f.listBox_LOG.Items.Count)
                    Assert.Equal({"Confirm EEPROM programming?", "Confirm EEPROM recall and register reload?"}, App.Messages)
                    f.btnCtrlEE1.PerformClick()
                    Assert.Equal(2, Chip(&HFF))
                    f.btnCtrlEE0.PerformClick()
                    Assert.Equal({"WRITE", "0xFF", "0x01", "OK"}, LastLog(f))
                End Sub)
    End Sub

    <Fact>
    Public Sub ReadWhereNoChipAnswersShowsNack()
        App.Run(Sub(f)
                    ' No chip answers at 0x55. Finally puts back 0x12 even if the read throws, so
                    ' the rest of the run uses the right address.
                    I2Caddress = &H55
                    Try
                        f.btnRead39.Button_Read()
                    Finally
                        I2Caddress = &H12
                    End Try
                    Assert.Equal({"READ", "0x27", "0xFFFF", "NACK"}, LastLog(f))
                    Assert.Contains("I2C NACK occured.", App.Messages.Single())
                End Sub)
    End Sub

End Class
