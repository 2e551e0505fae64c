' Tests the engineering-mode features of frmMain and of frmExtras, which btnTestTrimForm opens.
' StartIn sets the mode flag and closes the window when its mode differs, so the next App.Run
' shows a window in the requested mode. When the class finishes, the fixture NormalStartAfterwards
' switches back to normal mode for other test classes. WithExtras points the working directory at
' the folder that holds the load file, opens frmExtras and always closes it. Ctl finds the
' controls that frmExtras builds at run time by name. WaitForMessage waits for the message that
' background work shows when it ends.
Imports System.IO
Imports System.Reflection

''' <summary>
''' Engineering mode (started with /engineering): the Engineering tab, the script extras and the
''' Bitwise Access form (frmExtras) that "Open Engr Access" opens.
''' </summary>
Public Class EngineeringTests
    Implements IClassFixture(Of NormalStartAfterwards)

    ''' <summary>
    ''' The src folder four levels above the output directory. It holds testdef215300.csv and the
    ''' script format example.
    ''' </summary>
    Private Shared ReadOnly srcDir As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src"))

    ''' <summary>Restarts the main window when it was started in the other mode.</summary>
    Friend Shared Sub StartIn(ByVal engineering As Boolean)
        ' The flag is set before any restart, so a window started after this runs in the requested
        ' mode.
        isEngineeringMode = engineering
        Dim shown As Boolean
        ' TabPage99 is the Engineering tab; whether the current window has it tells which mode
        ' that window runs in.
        App.Run(Sub(f) shown = f.tabBank.TabPages.Contains(f.TabPage99))
        If shown = engineering Then Return
        ' Closing ends this window, and the next App.Run shows a new one.
        App.Run(Sub(f) f.Close())
        ' Mono also posts worker completions through one control made on the first UI thread.
        App.Run(Sub(f) GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, f))
    End Sub

    ''' <summary>Runs test code with the engineering-mode main window and an open frmExtras.</summary>
    Private Shared Sub WithExtras(ByVal action As Action(Of frmExtras), Optional ByVal dir As String = Nothing)
        StartIn(True)
        App.Run(Sub(f)
                    ' frmExtras reads its load file from the current directory, so dir, or src if
                    ' dir is not given, is set before the form opens.
                    Environment.CurrentDirectory = If(dir, srcDir)
                    f.tabBank.SelectedTab = f.TabPage99
                    f.btnTestTrimForm.PerformClick()
                    ' Single throws if an extras form from an earlier test was left open, which
                    ' the Finally below prevents.
                    Dim x As frmExtras = Application.OpenForms.OfType(Of frmExtras)().Single()
                    Try
                        action(x)
                    Finally
                        x.Close()
                    End Try
                End Sub)
    End Sub

    ''' <summary>
    ''' Looks up a control by its run-time name, such as txtUpDnRegLSBn1, and casts it to T. CType
    ''' throws if the control has another type.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(ByVal x As frmExtras, ByVal name As String) As T
        Return CType(getControlFromName(x, name), T)
    End Function

    ''' <summary>
    ''' Pumps the message loop until App.Messages grows past its count at entry or 30 seconds pass.
    ''' It returns quietly on a timeout, leaving the assertion that follows to report the failure.
    ''' </summary>
    Private Shared Sub WaitForMessage()
        Dim n As Integer = App.Messages.Count
        Dim until As Date = Now.AddSeconds(30)
        While App.Messages.Count = n AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    <Fact>
    Public Sub EngineeringTabOnlyInEngineeringMode()
        StartIn(True)
        App.Run(Sub(f)
                    Assert.Contains(f.TabPage99, f.tabBank.TabPages.Cast(Of TabPage))
                    Assert.EndsWith("(Engineering Mode)", f.Text)
                End Sub)
        StartIn(False)
        App.Run(Sub(f)
                    Assert.DoesNotContain(f.TabPage99, f.tabBank.TabPages.Cast(Of TabPage))
                    ' Outside engineering mode the NACK policy combo is hidden.
                    Assert.False(f.cboScript_NACK_Setup.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub I2CFrequencyRadioSetsTheBridge()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    ' Radio 0 gives 100 kHz and radio 2 gives 400 kHz.
                    f.radioI2Cfreq0.PerformClick()
                    Assert.Equal(100, Bridge("i2cKHz"))
                    f.radioI2Cfreq2.PerformClick()
                    Assert.Equal(400, Bridge("i2cKHz"))
                End Sub)
    End Sub

    <Fact>
    Public Sub SweepListsTheSlavesThatAnswerOrSaysNone()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    ' The range 0x10 to 0x70 includes both chip addresses, which are listed in one
                    ' message in rising order, 12 before 6F.
                    f.numUpDnSlaveAddrSweep0.Value = &H10
                    f.numUpDnSlaveAddrSweep1.Value = &H70
                    f.btnSearchAllSlaveAddr0.PerformClick()
                    Assert.Equal(vbCrLf & "Valid I2C Slave address: 12" & vbCrLf & "Valid I2C Slave address: 6F", App.Messages.Single())
                    App.Messages.Clear()
                    ' The range 0x20 to 0x30 holds neither address.
                    f.numUpDnSlaveAddrSweep0.Value = &H20
                    f.numUpDnSlaveAddrSweep1.Value = &H30
                    f.btnSearchAllSlaveAddr0.PerformClick()
                    Assert.Equal("No I2C slave address found in the range.", App.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub EepromBankWriteAndRecallSendTheCheckedBits()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    ' Ticking items 1 and 2 gives 0x6 in register 0xFF through btnCNTLBYTE1.
                    f.chkListBoxEEwrite.SetItemChecked(1, True)
                    f.chkListBoxEEwrite.SetItemChecked(2, True)
                    f.chkListBoxEEwrite.SelectedIndex = 2
                    f.btnCNTLBYTE1.PerformClick()
                    Assert.Equal(&H6, ChipRegister(&H12, &HFF))
                    ' btnCNTLBYTE0 is expected to give 0x7 with the same ticks, one bit more than
                    ' btnCNTLBYTE1.
                    f.btnCNTLBYTE0.PerformClick()
                    Assert.Equal(&H7, ChipRegister(&H12, &HFF))
                    f.chkListBoxEEwrite.SetItemChecked(1, False)
                    f.chkListBoxEEwrite.SetItemChecked(2, False)
                    ' With nothing ticked, the click is expected to show a message instead of
                    ' writing.
                    f.chkListBoxEEwrite.SelectedIndex = 1
                    f.btnCNTLBYTE1.PerformClick()
                    Assert.Equal("Nothing selected", App.Messages.Single())
                    ' Checking the already selected item counts too.
                    f.chkListBoxEEwrite.SetItemChecked(1, True)
                    f.btnCNTLBYTE1.PerformClick()
                    ' Item 1 alone gives 0x4, so item 1 stands for 0x4 and, from the 0x6 above,
                    ' item 2 for 0x2.
                    Assert.Equal(&H4, ChipRegister(&H12, &HFF))
                End Sub)
    End Sub

    <Fact>
    Public Sub FileFormatExampleIsFoundFromTheProgramFolder()
        StartIn(True)
        App.Run(Sub(f)
                    ' From the temp folder the example file is not found.
                    Environment.CurrentDirectory = Path.GetTempPath()
                    f.btnScriptFormatExample.PerformClick()
                    Assert.Equal("File Does Not Exist", App.Messages.Single())
                    App.Messages.Clear()
                    ' From src the file is found, so no "File Does Not Exist" appears.
                    Environment.CurrentDirectory = srcDir
                    f.btnScriptFormatExample.PerformClick()
                    Assert.DoesNotContain("File Does Not Exist", App.Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub ScriptNackPolicyStopsOrContinues()
        Dim script As String = Path.Combine(Path.GetTempPath(), "nack_script.txt")
        File.WriteAllLines(script, {"Sr No,Slave Add,R/W,Address,Data,Status,Interface", "1,0x55,WRITE,0x6C,0x11,OK,I2C", "2,0x12,WRITE,0x6C,0x22,OK,I2C"})
        StartIn(True)
        App.Run(Sub(f)
                    SetChipRegister(&H12, &H6C, 0)
                    ' Index 0 stops at the NACK, so register 0x6C stays 0.
                    f.cboScript_NACK_Setup.SelectedIndex = 0
                    App.Answer(script)
                    f.btnScriptPath.PerformClick()
                    Assert.Equal(0, ChipRegister(&H12, &H6C))
                    Assert.Contains("Got I2C NACK. Script routine terminated at line::2", App.Messages)
                    f.cboScript_NACK_Setup.SelectedIndex = 1
                    App.Messages.Clear()
                    App.Answer(script)
                    f.btnScriptPath.PerformClick()
                    Assert.Equal(&H22, ChipRegister(&H12, &H6C))
                    Assert.Equal("File Load completed", App.Messages.Last())
                End Sub)
    End Sub

    <Fact>
    Public Sub ExtrasBuildsItsTabsFromTheLoadFile()
        WithExtras(Sub(x)
                       ' The load file in src is expected to give three tabs and three registers.
                       ' RegBox0 takes its title from the first register's name and address.
                       Assert.Equal({"General", "EEPROM", "Config"}, x.tabBank.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
                       Assert.Equal("3", x.txtTotalReg.Text)
                       Assert.Equal("EEPROM Control::FF", Ctl(Of GroupBox)(x, "RegBox0").Text)
                       Assert.Equal("RAA215300 Bitwise Access (Engineering Mode)", x.Text)
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LoadFileOfAnotherPartIsRefused()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "otherpart7")
        Directory.CreateDirectory(dir)
        ' The copy of the load file differs only in its part number, so the refusal can only come
        ' from the PARTNUM check.
        File.WriteAllText(Path.Combine(dir, "testdef215300.csv"), File.ReadAllText(Path.Combine(srcDir, "testdef215300.csv")).Replace("PARTNUM,RAA215300", "PARTNUM,RAA999999"))
        WithExtras(Sub(x)
                       Assert.Equal("Invalid part number in file, not matching RAA215300. Please verify load file.", App.Messages.Single())
                       ' A refused file leaves no registers.
                       Assert.Equal("0", x.txtTotalReg.Text)
                   End Sub, dir)
    End Sub

    <Fact>
    Public Sub TestModeOpensTheTestRegistersForTheRegisterBoxes()
        WithExtras(Sub(x)
                       x.btnTestModeAccess0.PerformClick()
                       Assert.Equal("Test Mode Enabled", x.lblInTestMode.Text)
                       ' With test mode on, the register boxes reach slave 0x1D. Box n1 is
                       ' register 0xB0, as the dataset test below also shows.
                       SetChipRegister(&H1D, &HB0, &H33)
                       Ctl(Of Button)(x, "btnReadTestRegn1").PerformClick()
                       Assert.Equal(&H33, Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value)
                       Assert.Empty(App.Messages)
                       x.btnTestModeAccess1.PerformClick()
                       Assert.Equal("Test Mode Disabled", x.lblInTestMode.Text)
                       Ctl(Of Button)(x, "btnReadTestRegn1").PerformClick()
                       ' With test mode off, the same read gets a NACK.
                       Assert.Equal("Please check connections." & vbCrLf & "I2C NACK occured.", App.Messages.Single())
                   End Sub)
    End Sub

    <Fact>
    Public Sub RegisterBitBoxesSetClearAndWrite()
        WithExtras(Sub(x)
                       x.btnTestModeAccess0.PerformClick()
                       ' Set fills box n0 with 0xFF. After Clear, ticking bits 1 and 2 gives 2 + 4
                       ' = 6, which is written to register 0xFF.
                       Ctl(Of Button)(x, "btnSetRegn0").PerformClick()
                       Assert.Equal(&HFF, Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn0").Value)
                       Ctl(Of Button)(x, "btnClearRegn0").PerformClick()
                       Ctl(Of CheckBox)(x, "chkRegBit2").Checked = True
                       Ctl(Of CheckBox)(x, "chkRegBit1").Checked = True
                       Ctl(Of Button)(x, "btnWriteTestRegn0").PerformClick()
                       Assert.Equal(&H6, ChipRegister(&H1D, &HFF))
                       ' Test mode is turned off again before the form closes.
                       x.btnTestModeAccess1.PerformClick()
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub WriteAllReadAllAndProgramEeprom()
        WithExtras(Sub(x)
                       x.btnTestModeAccess0.PerformClick()
                       ' Boxes n0 to n2 get 1, 2 and 3. Write All sends them to registers 0xFF,
                       ' 0xB0 and 0x95, in box order.
                       For i As Integer = 0 To 2
                           Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn" & i).Value = i + 1
                       Next
                       x.btnAllTrim0.PerformClick()
                       Assert.Equal({1, 2, 3}, {ChipRegister(&H1D, &HFF), ChipRegister(&H1D, &HB0), ChipRegister(&H1D, &H95)})
                       SetChipRegister(&H1D, &H95, &H44)
                       ' Read All brings the chip's 0x44 back into box n2.
                       x.btnAllTrim1.PerformClick()
                       Assert.Equal(&H44, Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn2").Value)
                       ' Programming writes 0x4 to register 0xFF, or 0x6 when chkProgram_Customer
                       ' is ticked.
                       x.btnAllTrim2.PerformClick()
                       Assert.Equal(&H4, ChipRegister(&H1D, &HFF))
                       x.chkProgram_Customer.Checked = True
                       x.btnAllTrim2.PerformClick()
                       Assert.Equal(&H6, ChipRegister(&H1D, &HFF))
                       x.btnTestModeAccess1.PerformClick()
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SearchFindsRegisterAndBitNames()
        WithExtras(Sub(x)
                       ' Each pair holds the search text and the button to click: the register
                       ' search for "eeprom", and the bit search for "mpio" and for a text with no
                       ' match.
                       For Each search In {({"eeprom", "btnSearchReg"}), ({"mpio", "btnSearchBit"}), ({"nothing", "btnSearchBit"})}
                           x.txtSearchBit.Text = search(0)
                           Ctl(Of Button)(x, search(1)).PerformClick()
                       Next
                       ' The register search lists each match with its address and tab in a single
                       ' message, one line each, every line ending in CRLF.
                       Assert.Equal({"found reg::  EEPROM Control::FF ::on tab:: EEPROM" & vbCrLf & "found reg::  EEPROM ID::B0 ::on tab:: EEPROM" & vbCrLf,
                                     "found bit::  MPIO_Config_Lock ::on tab:: Config" & vbCrLf, "No Match Found."}, App.Messages.ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub ManualWordWriteAndRead()
        WithExtras(Sub(x)
                       x.btnTestModeAccess0.PerformClick()
                       x.txtUpDnManualAddr.Value = &H40
                       ' Quick-set 4 puts 0x55 in the data box, and Write Word sends it to
                       ' register 0x40.
                       x.btnManQuickSet4.PerformClick()
                       x.btnWriteWord.PerformClick()
                       Assert.Equal(&H55, ChipRegister(&H1D, &H40))
                       SetChipRegister(&H1D, &H40, &H81)
                       x.btnReadWord.PerformClick()
                       ' Reading 0x81 back ticks bit 7 and fills the LSB box.
                       Assert.True(Ctl(Of CheckBox)(x, "chkTestWord7").Checked AndAlso x.txtUpDnManualLSB.Value = &H81)
                       x.btnTestModeAccess1.PerformClick()
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub BitBangRunsToDoneOrIsCanceled()
        WithExtras(Sub(x)
                       x.tabBank.SelectedIndex = 0
                       ' A count of 3 runs to the end, and WaitForMessage returns on the "Done!"
                       ' message. Bit 2 (0x4) of gpioA is then expected to be set.
                       x.txtUpDnBBcount.Value = 3
                       x.btnBBstart.PerformClick()
                       WaitForMessage()
                       Assert.Equal(&H4, CInt(Bridge("gpioA")) And &H4)
                       ' A count of 2000 with delay 5 runs long enough for the cancel click after
                       ' 50 ms to arrive while it is still going, so "Canceled!" follows.
                       x.txtUpDnBBcount.Value = 2000
                       x.txtUpDnBBdelay.Value = 5
                       x.btnBBstart.PerformClick()
                       Threading.Thread.Sleep(50)
                       x.btnBBcancel.PerformClick()
                       WaitForMessage()
                       Assert.Equal({"Done!", "Canceled!"}, App.Messages.ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub FileSaveAndOpenKeepTheRegisters()
        Dim file As String = Path.Combine(Path.GetTempPath(), "extras_dataset.txt")
        ' The file is deleted first, so the read below can only see the file this save wrote.
        IO.File.Delete(file)
        WithExtras(Sub(x)
                       Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value = &H3C
                       App.Answer(file)
                       x.mnuSave.PerformClick()
                       Assert.Equal("3c", IO.File.ReadAllLines(file)(&HB0))
                       Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value = 0
                       App.Answer(file)
                       x.mnuOpen.PerformClick()
                       Assert.Equal(&H3C, Ctl(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value)
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ConnectHidInfoAndBusSettings()
        WithExtras(Sub(x)
                       x.tabBank.SelectedIndex = 0
                       x.btnHIDConnect.PerformClick()
                       Assert.Equal(Drawing.Color.LimeGreen, x.btnHIDConnect.BackColor)
                       ' Each button fills the text box beside it.
                       For Each shown In {({"Get HID Info", "HIDmicro stand-in FW 1.0"}), ({"Get DLL Info", "isilhid stand-in 1.0"})}
                           Dim btn As Button = x.GroupBox5.Controls.OfType(Of Button).Single(Function(b) b.Text = shown(0))
                           btn.PerformClick()
                           ' A TextBox counts as beside the button when its Top is within 5 pixels
                           ' of the button's Top.
                           Assert.Equal(shown(1), x.GroupBox5.Controls.OfType(Of TextBox).Single(Function(t) Math.Abs(t.Top - btn.Top) < 5).Text)
                       Next
                       x.radioI2Cfreq3.PerformClick()
                       x.chkRepeatStart.Checked = False
                       x.chkCPOL.Checked = True
                       ' Radio 3 gives 600 kHz. The unticked repeat-start box gives 0 in i2cConfig
                       ' element 0, and the ticked CPOL box gives 1 in spiConfig element 0.
                       Assert.Equal({600, 0, 1}, {Bridge("i2cKHz"), Bridge("i2cConfig")(0), Bridge("spiConfig")(0)})
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub GpioWriteAndRead()
        WithExtras(Sub(x)
                       x.tabBank.SelectedIndex = 0
                       x.chkGPIOport_one0.Checked = True
                       x.chkGPIOport_one3.Checked = True
                       x.btnWriteGPIO.PerformClick()
                       ' Bits 0 and 3 give 1 + 8 = 9.
                       Assert.Equal(9, Bridge("gpioA"))
                       ' 0x81 sets bits 7 and 0 and clears bit 3, so the read must tick bit 7 and
                       ' untick bit 3.
                       HID.isilhid_setGPIOvalue(&H81, 0)
                       x.btnReadGPIO.PerformClick()
                       Assert.True(x.chkGPIOport_one7.Checked AndAlso Not x.chkGPIOport_one3.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        WithExtras(Sub(x)
                       Dim shown As String = Nothing
                       ' This is queued before the menu click so that it runs once the about box
                       ' is open, reads its title and closes it.
                       x.BeginInvoke(New MethodInvoker(Sub()
                                                           Dim about As frmAbout = Application.OpenForms.OfType(Of frmAbout)().Single()
                                                           shown = about.Text
                                                           about.Close()
                                                       End Sub))
                       x.mnuAboutExtras.PerformClick()
                       Assert.StartsWith("About ", shown)
                   End Sub)
    End Sub

End Class

''' <summary>Leaves the main window in the normal start for the other test classes.</summary>
Public Class NormalStartAfterwards
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes a class fixture after every test in the class has run, so the switch back to
    ''' normal mode happens once at the end.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        EngineeringTests.StartIn(False)
    End Sub

End Class
