' Drives frmMain's bridge controls through App.Run, which passes each test the main window, and
' checks the effects through HID calls, the Bridge lookup, ChipRegister and App.Messages. Each
' test clicks buttons with PerformClick or sets control properties so the form's own handlers run.
' It then compares control text, bridge settings or chip registers with expected values. Several
' tests change shared state such as I2Caddress, I2CRTCaddress or the chip's address registers, and
' put it back in Finally blocks so later tests again find the main slave at 12 and the RTC at 6F.
Imports System.Drawing
Imports System.Reflection

Public Class BridgeTests

    ''' <summary>
    ''' Brings TabPage90 to the front; the tests that use the info boxes, frequency radios, GPIO
    ''' boxes, bit buttons or manual access controls call this first.
    ''' </summary>
    Private Shared Sub ShowGeneral(ByVal f As frmMain)
        f.tabBank.SelectedTab = f.TabPage90
    End Sub

    ''' <summary>
    ''' Closing the bridge and greying the button first means the assertions can only pass if this
    ''' click reconnects and recolours it. An earlier connection cannot satisfy them.
    ''' </summary>
    <Fact>
    Public Sub ConnectOpensTheBridgeAndTurnsGreen()
        App.Run(Sub(f)
                    HID.isilhid_close()
                    f.btnHIDConnect.BackColor = Color.Gray
                    f.btnHIDConnect.PerformClick()
                    Assert.True(HID.isilhid_isConnected(0))
                    Assert.Equal(Color.LimeGreen, f.btnHIDConnect.BackColor)
                    ' A good connect is expected to raise no message box at all.
                    Assert.Empty(App.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' Both info buttons fill their own boxes, and one Clear button is expected to empty both.
    ''' </summary>
    <Fact>
    Public Sub HidAndDllInfoFillTheirBoxesAndClearEmptiesThem()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.btnGetHIDinfo.PerformClick()
                    f.btnGetDLLinfo.PerformClick()
                    Assert.Equal("HIDmicro stand-in FW 1.0", f.txtGetHIDinfo.Text)
                    Assert.Equal("isilhid stand-in 1.0", f.txtGetDLLinfo.Text)
                    f.btnClearHIDinfo.PerformClick()
                    ' Joining the two texts checks with one assertion that both boxes are empty
                    ' after the single Clear click.
                    Assert.Equal("", f.txtGetHIDinfo.Text & f.txtGetDLLinfo.Text)
                End Sub)
    End Sub

    ''' <summary>
    ''' Setting a frequency radio is expected to reach the bridge at once, with no separate apply
    ''' click: radio 10 gives 100 kHz, 15 gives 1000 and 12 gives 400.
    ''' </summary>
    <Fact>
    Public Sub FrequencyButtonsAndRepeatStartReachTheBridge()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.radioI2Cfreq10.Checked = True
                    Assert.Equal(100, Bridge("i2cKHz"))
                    f.radioI2Cfreq15.Checked = True
                    Assert.Equal(1000, Bridge("i2cKHz"))
                    ' Ending on radio 12 leaves 400 kHz on the bridge after this test.
                    f.radioI2Cfreq12.Checked = True
                    Assert.Equal(400, Bridge("i2cKHz"))
                    ' Element 0 of the i2cConfig array follows the repeat-start box: 0 when
                    ' unticked, 1 when ticked.
                    f.chkRepeatStart.Checked = False
                    Assert.Equal(0, CType(Bridge("i2cConfig"), Integer())(0))
                    f.chkRepeatStart.Checked = True
                    Assert.Equal(1, CType(Bridge("i2cConfig"), Integer())(0))
                End Sub)
    End Sub

    ''' <summary>
    ''' Write packs the ticked boxes into one byte per port. Read sets every checked box from the
    ''' port values, including clearing boxes that were ticked before.
    ''' </summary>
    <Fact>
    Public Sub GpioWriteSendsTheTickedBitsAndReadTicksThem()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.chkGPIOport_one0.Checked = True
                    f.chkGPIOport_one7.Checked = True
                    f.chkGPIOport_two1.Checked = True
                    f.btnWriteGPIO.PerformClick()
                    ' Port one bits 0 and 7 give 0x01 + 0x80 = 0x81 on gpioA. Port two bit 1 gives
                    ' 0x02 on gpioB.
                    Assert.Equal({&H81, 2}, {Bridge("gpioA"), Bridge("gpioB")})
                    ' The port values are set directly on the bridge: 0x24 is bits 2 and 5 of port
                    ' one, and 0x80 is bit 7 of port two.
                    HID.isilhid_setGPIOvalue(&H24, &H80)
                    f.btnReadGPIO.PerformClick()
                    ' Bit 0 of port one and bit 1 of port two were ticked before the read and must
                    ' now be unticked, so the read has to clear boxes as well as tick them.
                    Assert.Equal({False, True, True, False, True}, {f.chkGPIOport_one0.Checked, f.chkGPIOport_one2.Checked, f.chkGPIOport_one5.Checked, f.chkGPIOport_two1.Checked, f.chkGPIOport_two7.Checked})
                    ' Zeroing the ports and reading again brings the boxes back in line with the
                    ' zeroed bridge for later tests.
                    HID.isilhid_setGPIOvalue(0, 0)
                    f.btnReadGPIO.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' Each bit button adds its weight to the manual value box.
    ''' </summary>
    <Fact>
    Public Sub BitButtonsSumBits0To11()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.txtUpDnManual.Value = 0
                    f.btnBit0.PerformClick()
                    f.btnBit3.PerformClick()
                    ' Starting from 0, bit 0 then bit 3 gives 1 + 8 = 9.
                    Assert.Equal(9D, f.txtUpDnManual.Value)
                    ' Bits 8 to 11 are hidden and the box stops at 0xFF; widened here to reach bit 11.
                    f.txtUpDnManual.Maximum = &HFFF
                    Try
                        ' PerformClick does nothing on a button that cannot be selected, and the
                        ' bit 11 button is hidden. So Button.OnClick is invoked through reflection
                        ' to run its handler. From 9, adding 0x800 gives 0x809.
                        GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.btnBit11, {EventArgs.Empty})
                        Assert.Equal(CDec(&H809), f.txtUpDnManual.Value)
                    Finally
                        ' The value is zeroed before the maximum goes back to 0xFF. Lowering the
                        ' maximum first would clamp 0x809 to 0xFF.
                        f.txtUpDnManual.Value = 0
                        f.txtUpDnManual.Maximum = &HFF
                    End Try
                End Sub)
    End Sub

    ''' <summary>
    ''' Choosing the I2C interface is expected to reset the manual address, enable the manual box,
    ''' relabel it and set a 1000 ms bridge timeout.
    ''' </summary>
    <Fact>
    Public Sub InterfaceI2CSetsUpTheI2CPath()
        App.Run(Sub(f)
                    ' Going to -1 and then to 0 makes sure the selection really changes, so the
                    ' handler runs even if I2C was already selected.
                    f.cboInterfaceSel.SelectedIndex = -1
                    ' A wrong address, a disabled box and a 50 ms timeout are planted here, so
                    ' each assertion below can only pass if the handler overwrote them.
                    f.txtManualI2Caddr.Text = "33"
                    f.manualbox.Enabled = False
                    HID.isilhid_setTimeout(50)
                    f.cboInterfaceSel.SelectedIndex = 0
                    Assert.Equal("12", f.txtManualI2Caddr.Text)
                    Assert.True(f.manualbox.Enabled)
                    Assert.Equal("7-bit I2C" & vbNewLine & "Address(Hex)", f.Label13.Text)
                    Assert.Equal(1000, Bridge("timeoutMs"))
                End Sub)
    End Sub

    ''' <summary>
    ''' The search is expected to report both addresses in one message and to move both combos and
    ''' both module-level addresses to them.
    ''' </summary>
    <Fact>
    Public Sub FindSlaveAddressFindsAndSelectsTheChip()
        App.Run(Sub(f)
                    ' Both combos start away from the chip's addresses. The combo index equals the
                    ' address, as the 0x12 and 0x6F index assertions below show.
                    f.cboDeviceAddr0.SelectedIndex = 5
                    f.cboDeviceAddr1.SelectedIndex = 6
                    f.btnFindI2Caddr.PerformClick()
                    Assert.Equal({"I2C Main Slave address: 12" & vbNewLine & vbNewLine & "I2C RTC Slave address: 6F"}, App.Messages)
                    Assert.Equal({&H12, &H6F}, {f.cboDeviceAddr0.SelectedIndex, f.cboDeviceAddr1.SelectedIndex})
                    ' The module-level addresses must follow too, because later reads such as
                    ' ReadI2C use them.
                    Assert.Equal({&H12, &H6F}, {CInt(I2Caddress), CInt(I2CRTCaddress)})
                End Sub)
    End Sub

    ''' <summary>
    ''' Writing an address from a combo moves the chip to it. Later reads must use the new address,
    ''' and storing 0 returns the chip to its default addresses.
    ''' </summary>
    <Fact>
    Public Sub WriteMainAndRtcMoveTheChipAndReadsFollow()
        App.Run(Sub(f)
                    f.cboDeviceAddr0.SelectedIndex = &H22
                    f.btnWrite30.PerformClick()
                    f.cboDeviceAddr1.SelectedIndex = &H51
                    f.btnWrite31.PerformClick()
                    Try
                        Assert.Equal({"Main I2C Slave address changed to 0x22", "RTC I2C Slave address changed to 0x51"}, App.Messages)
                        ' Register 0xF7 is read through I2Caddress, which must now be 0x22; the
                        ' test expects 0x15 there.
                        Assert.Equal(&H15, ReadI2C(I2Caddress, 0, &HF7, False, 1)(0))
                        ' A status of 0 after reading RTC register 0 through I2CRTCaddress shows
                        ' the RTC now answers at 0x51.
                        ReadI2C(I2CRTCaddress, 0, 1, False, 1)
                        Assert.Equal(0L, status)
                        f.cboDeviceAddr0.SelectedIndex = 0                  ' the default entries store 0
                        f.btnWrite30.PerformClick()
                        f.cboDeviceAddr1.SelectedIndex = 0
                        f.btnWrite31.PerformClick()
                        ' After storing 0, the main chip answers at 0x12 again, and its registers
                        ' 0x1E and 0x1F both hold 0.
                        Assert.Equal({0, 0}, {ChipRegister(&H12, &H1E), ChipRegister(&H12, &H1F)})
                        ' Storing 0 for the RTC puts I2CRTCaddress back to 0x6F, and the read
                        ' after it must succeed there.
                        Assert.Equal(&H6F, CInt(I2CRTCaddress))
                        ReadI2C(I2CRTCaddress, 0, 1, False, 1)
                        Assert.Equal(0L, status)
                    Finally
                        f.cboDeviceAddr1.SelectedIndex = &H6F
                        f.btnWrite31.PerformClick()
                        f.cboDeviceAddr0.SelectedIndex = &H12
                        f.btnWrite30.PerformClick()
                    End Try
                    Assert.Equal({&H12, &H6F}, {ChipRegister(&H12, &H1E), ChipRegister(&H12, &H1F)})
                End Sub)
    End Sub

    ''' <summary>
    ''' A write that gets no answer must leave I2Caddress unchanged and show both the NACK message
    ''' and the not-changed message.
    ''' </summary>
    <Fact>
    Public Sub FailedAddressWriteKeepsTheOldAddress()
        App.Run(Sub(f)
                    ' Nothing answers at 0x55, so the write NACKs. I2Caddress must stay 0x55
                    ' rather than take the combo's 0x22.
                    I2Caddress = &H55
                    f.cboDeviceAddr0.SelectedIndex = &H22
                    Try
                        f.btnWrite30.PerformClick()
                        Assert.Equal(&H55, CInt(I2Caddress))
                    Finally
                        ' It is restored in Finally so that a failed assertion does not leave
                        ' later tests talking to 0x55.
                        I2Caddress = &H12
                    End Try
                    Assert.Equal("Please check connections." & vbCrLf & "I2C NACK occured.", App.Messages.First())
                    Assert.Equal("Main I2C address was not changed", App.Messages.Last())
                    ' The chip at 0x12 must still hold 0x12 in register 0x1E, because the failed
                    ' write went to 0x55.
                    Assert.Equal(&H12, ChipRegister(&H12, &H1E))
                End Sub)
    End Sub

    ''' <summary>
    ''' The manual boxes take a typed slave and register in hex. Write sends the numeric box value,
    ''' and Read refills the box and the bit buttons.
    ''' </summary>
    <Fact>
    Public Sub ManualWriteAndReadAtTypedSlaveAndRegister()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.txtManualI2Caddr.Text = "6F"
                    ' Copy replaces the typed 6F with the current main address, 12.
                    f.btnCopyAddr.PerformClick()
                    Assert.Equal("12", f.txtManualI2Caddr.Text)
                    f.txtManualRegaddr.Text = "6C"
                    f.txtUpDnManual.Value = &HA5
                    f.btnManualWrite0.PerformClick()
                    Assert.Equal(&HA5, ChipRegister(&H12, &H6C))
                    f.txtUpDnManual.Value = 0
                    ' Reading register 0x6C back refills the box and the bit button texts. 0xA5 is
                    ' 1010 0101, so bit 7 shows 1 and bit 6 shows 0.
                    f.btnRead20496.PerformClick()
                    Assert.Equal(CDec(&HA5), f.txtUpDnManual.Value)
                    Assert.Equal({"1", "0"}, {f.btnBit7.Text, f.btnBit6.Text})
                End Sub)
    End Sub

    ' The boxes are checked after an 800 ms pause; a click in that pause meets the empty box.
    <Fact>
    Public Sub ManualEntryEmptyInvalidOrNotAnswering()
        App.Run(Sub(f)
                    ShowGeneral(f)
                    f.BeginInvoke(New MethodInvoker(Sub() f.btnRead20496.PerformClick()))
                    f.txtManualI2Caddr.Text = ""
                    ' 9A is above the 7-bit range, so the box is expected to be capped at 7F.
                    f.txtManualI2Caddr.Text = "9A"
                    Assert.Equal("7F", f.txtManualI2Caddr.Text)
                    f.BeginInvoke(New MethodInvoker(Sub() f.btnManualWrite0.PerformClick()))
                    f.txtManualRegaddr.Text = ""
                    ' Non-hex text such as ZZ is expected to be replaced by 00.
                    f.txtManualRegaddr.Text = "ZZ"
                    Assert.Equal("00", f.txtManualRegaddr.Text)
                    ' Nothing answers at slave 0x55, so this read adds the NACK message last. The
                    ' order in App.Messages follows the queued address click, then the register
                    ' click, then this one.
                    f.txtManualI2Caddr.Text = "55"
                    f.btnRead20496.PerformClick()
                    Assert.Equal({"Please enter a valid I2C address", "Please enter a valid register address", "Please check connections." & vbCrLf & "I2C NACK occured."}, App.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' Each numeric box converts into the text box beside it: 0x1A2B = 1×4096 + 10×256 + 2×16 + 11
    ''' = 6699, in both directions.
    ''' </summary>
    <Fact>
    Public Sub ConverterTurnsHexToDecimalAndBack()
        App.Run(Sub(f)
                    f.txtUpDnHexCalc.Value = &H1A2B
                    Assert.Equal("6699", f.txtDECfromHEX.Text)
                    f.txtUpDnDecCalc.Value = 6699
                    Assert.Equal("1A2B", f.txtHEXfromDEC.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheAboutBox()
        App.Run(Sub(f)
                    Dim title As String = Nothing
                    ' This is queued before the click so that, once the about box is up and the
                    ' message loop runs, it reads the title and closes the box. A modal box would
                    ' otherwise keep PerformClick from returning.
                    f.BeginInvoke(New MethodInvoker(Sub()
                                                        Dim about As Form = Application.OpenForms.OfType(Of frmAbout).First()
                                                        title = about.Text
                                                        about.Close()
                                                    End Sub))
                    f.mnuAbout.PerformClick()
                    Assert.StartsWith("About ", title)
                End Sub)
    End Sub

    ' The close is cancelled after the program's own handler has run: under Mono the harness
    ' cannot show a main window again once it has been closed.
    <Fact>
    Public Sub FileExitClosesTheBridge()
        App.Run(Sub(f)
                    ' This handler is added after the form's own FormClosing handlers, so those
                    ' run before it cancels the close.
                    Dim keepOpen As FormClosingEventHandler = Sub(s, e) e.Cancel = True
                    AddHandler f.FormClosing, keepOpen
                    Try
                        f.mnuExit.PerformClick()
                        ' The exit menu must close the bridge even though the window stays open.
                        Assert.False(HID.isilhid_isConnected(0))
                    Finally
                        ' The handler is removed so that later closes of the window, such as the
                        ' restart in EngineeringTests.StartIn, are not cancelled.
                        RemoveHandler f.FormClosing, keepOpen
                        ' Reconnecting leaves the bridge open for later tests.
                        f.btnHIDConnect.PerformClick()
                    End Try
                End Sub)
    End Sub

End Class
