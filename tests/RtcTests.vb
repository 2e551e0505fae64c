''' <summary>
''' Tests the real-time-clock tab against the RTC at I2C address 0x6F. OnRtcTab shows the RTC tab
''' page so that its buttons respond to PerformClick, presets a valid 12-hour 01 AM clock, clears
''' messages and then runs the test body. Tests set BCD spinner pairs with Bcd, click btnWriteN or
''' btnReadN for RTC register N through Press, and check register bytes with Rtc or read the
''' spinners back with Digits. Pop-up texts gather in App.Messages, so tests can assert exactly
''' which validation or NACK messages appear.
''' </summary>
Public Class RtcTests

    Private Function Rtc(ParamArray registers() As Integer) As Integer()
        Return registers.Select(Function(r) ChipRegister(&H6F, r)).ToArray()
    End Function

    Private Sub SetRtc(ByVal register As Integer, ByVal value As Integer)
        SetChipRegister(&H6F, register, value)
    End Sub

    Private Sub Press(ByVal f As frmMain, ByVal prefix As String, ParamArray registers() As Integer)
        For Each r In registers
            ' A numeric suffix names an RTC register, so Press(f, "btnWrite", 14) clicks
            ' btnWrite14 for register 0x0E.
            CType(f.Controls.Find(prefix & r, True)(0), Button).PerformClick()
        Next
    End Sub

    ''' <summary>Sets a BCD spinner pair to the two digits of a byte: &amp;H47 gives 4 and 7.</summary>
    Private Sub Bcd(ByVal msb As NumericUpDown, ByVal lsb As NumericUpDown, ByVal value As Integer)
        msb.Value = value >> 4
        lsb.Value = value And &HF
    End Sub

    Private Function Digits(ByVal msb As NumericUpDown, ByVal lsb As NumericUpDown) As Integer
        ' The inverse of Bcd: digits 4 and 7 give 4 * 16 + 7 = 0x47.
        Return CInt(msb.Value) * 16 + CInt(lsb.Value)
    End Function

    ''' <summary>Runs test code on the shown RTC tab, clock set to a valid 12hr 01 AM.</summary>
    Private Sub OnRtcTab(ByVal action As Action(Of frmMain))
        App.Run(Sub(f)
                    ' PerformClick does nothing on a button that cannot be selected, so the RTC
                    ' tab must be the one shown.
                    f.tabBank.SelectedTab = f.TabPage9
                    f.cboRTC_HoursFormat.SelectedIndex = 0
                    f.cboRTC_HoursAmPm.SelectedIndex = 0
                    Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, 1)
                    ' Clears any messages the preset raised, so the test sees only its own.
                    App.Messages.Clear()
                    action(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub TimeRegistersWriteAndReadBack()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H47)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H59)
                     ' PM with hours 0x11 writes 0x31, since the PM flag adds 0x20. The 12-hour
                     ' format keeps bit 7 clear.
                     f.cboRTC_HoursAmPm.SelectedIndex = 1
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H11)
                     Press(f, "btnWrite", 0, 1, 2)
                     Assert.Equal({&H47, &H59, &H31}, Rtc(0, 1, 2))
                     App.Messages.Clear()
                     ' 0xA3 has bit 7 set, which selects format index 1. In that format bit 5
                     ' belongs to the hour digits, so the hours read back as 0x23.
                     SetRtc(0, &H12) : SetRtc(1, &H34) : SetRtc(2, &HA3)
                     Press(f, "btnRead", 0, 1, 2)
                     Assert.Equal({&H12, &H34, &H23, 1}, {Digits(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB), Digits(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB),
                                  Digits(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB), f.cboRTC_HoursFormat.SelectedIndex})
                     Assert.Empty(App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DateRegistersWriteAndReadBack()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_DateMSB, f.numUpDnRTC_DateLSB, &H28)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, &H12)
                     Bcd(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB, &H26)
                     f.cboRTC_DateDay.SelectedIndex = 5
                     Press(f, "btnWrite", 3, 4, 5, 6)
                     Assert.Equal({&H28, &H12, &H26, 5}, Rtc(3, 4, 5, 6))
                     App.Messages.Clear()
                     ' Date 31, month 09 and year 99 must pass validation, because no message is
                     ' expected.
                     SetRtc(3, &H31) : SetRtc(4, &H9) : SetRtc(5, &H99) : SetRtc(6, 2)
                     Press(f, "btnRead", 3, 4, 5, 6)
                     Assert.Equal({&H31, &H9, &H99, 2}, {Digits(f.numUpDnRTC_DateMSB, f.numUpDnRTC_DateLSB), Digits(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB),
                                  Digits(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB), f.cboRTC_DateDay.SelectedIndex})
                     Assert.Empty(App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SetupAndInterruptBoxesWriteAndReadBack()
        OnRtcTab(Sub(f)
                     Dim boxes() As ComboBox = {f.cboRTC_AutoRst, f.cboRTC_XTOSC, f.cboRTC_Write, f.cboRTC_Alarm, f.cboRTC_Battery, f.cboRTC_Failure,
                                                f.cboRTC_IntMode, f.cboRTC_AlarmFunction, f.cboRTC_LPMode, f.cboRTC_FoutIRQ}
                     For Each box In boxes : box.SelectedIndex = 1 : Next
                     f.cboRTC_Fout.SelectedIndex = 10                        ' 1Hz
                     Press(f, "btnWrite", 7, 8)
                     ' Every box at index 1 and Fout at index 10 pack into 0xD7 for register 7 and
                     ' 0xFA for register 8.
                     Assert.Equal({&HD7, &HFA}, Rtc(7, 8))
                     ' From 0x40 and 0x05, only the second box decodes to 1, and Fout decodes to
                     ' the 32Hz entry.
                     SetRtc(7, &H40) : SetRtc(8, &H5)
                     Press(f, "btnRead", 7, 8)
                     Assert.Equal({0, 1, 0, 0, 0, 0, 0, 0, 0, 0}, boxes.Select(Function(b) b.SelectedIndex).ToArray())
                     Assert.Equal("32Hz", f.cboRTC_Fout.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TrimRegistersWriteAndReadBack()
        OnRtcTab(Sub(f)
                     f.cboRTC_BattAnaTrim.SelectedIndex = 2
                     f.cboRTC_AnaTrim.SelectedIndex = 37
                     f.cboRTC_DigTrim.SelectedIndex = 6
                     Press(f, "btnWrite", 10, 11)
                     ' 0xA5 is battery trim 2 in bits 7-6 (0x80) plus analog trim 37 = 0x25 in
                     ' bits 5-0. Digital trim 6 fills register 11.
                     Assert.Equal({&HA5, 6}, Rtc(10, 11))
                     ' 0x7F decodes as 01 and 111111, which gives indexes 1 and 63.
                     SetRtc(10, &H7F) : SetRtc(11, 3)
                     Press(f, "btnRead", 10, 11)
                     Assert.Equal({1, 63, 3}, {f.cboRTC_BattAnaTrim.SelectedIndex, f.cboRTC_AnaTrim.SelectedIndex, f.cboRTC_DigTrim.SelectedIndex})
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlarmRegistersWriteAndReadBackWithTheirEnables()
        OnRtcTab(Sub(f)
                     Dim enables() As ComboBox = {f.cboEN_AlarmSeconds, f.cboEN_AlarmMinutes, f.cboEN_AlarmHours, f.cboEN_AlarmDate, f.cboEN_AlarmMonth, f.cboEN_AlarmDay}
                     Bcd(f.numUpDnAlarm_SecondsMSB, f.numUpDnAlarm_SecondsLSB, &H30)
                     Bcd(f.numUpDnAlarm_MinutesMSB, f.numUpDnAlarm_MinutesLSB, &H59)
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H11)
                     f.cboAlarm_HoursAmPm.SelectedIndex = 1
                     Bcd(f.numUpDnAlarm_DateMSB, f.numUpDnAlarm_DateLSB, &H15)
                     Bcd(f.numUpDnAlarm_MonthMSB, f.numUpDnAlarm_MonthLSB, &H12)
                     f.cboAlarm_DateDay.SelectedIndex = 6
                     For Each box In enables : box.SelectedIndex = 1 : Next
                     Press(f, "btnWrite", 12, 13, 14, 15, 16, 17)
                     ' Each enable sets bit 7 of its register. 0x30 becomes 0xB0, hours 0x11 + PM
                     ' 0x20 + 0x80 becomes 0xB1, and day 6 becomes 0x86.
                     Assert.Equal({&HB0, &HD9, &HB1, &H95, &H92, &H86}, Rtc(12, 13, 14, 15, 16, 17))
                     App.Messages.Clear()
                     ' With bit 7 clear everywhere, every enable reads 0. Hours 0x09 has bit 5
                     ' clear, so it reads as AM.
                     SetRtc(12, &H5) : SetRtc(13, &H10) : SetRtc(14, &H9) : SetRtc(15, &H1) : SetRtc(16, &H10) : SetRtc(17, 0)
                     Press(f, "btnRead", 12, 13, 14, 15, 16, 17)
                     Assert.All(enables, Sub(b) Assert.Equal(0, b.SelectedIndex))
                     Assert.Equal({&H5, &H10, &H9, &H1, &H10, 0, 0}, {Digits(f.numUpDnAlarm_SecondsMSB, f.numUpDnAlarm_SecondsLSB), Digits(f.numUpDnAlarm_MinutesMSB, f.numUpDnAlarm_MinutesLSB),
                                  Digits(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB), Digits(f.numUpDnAlarm_DateMSB, f.numUpDnAlarm_DateLSB),
                                  Digits(f.numUpDnAlarm_MonthMSB, f.numUpDnAlarm_MonthLSB), f.cboAlarm_DateDay.SelectedIndex, f.cboAlarm_HoursAmPm.SelectedIndex})
                     Assert.Empty(App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlarmHoursEnableAloneChangesTheByte()
        OnRtcTab(Sub(f)
                     f.cboAlarm_HoursAmPm.SelectedIndex = 0
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H8)
                     ' Going to 0 first makes 1 a real change. The enable alone must put bit 7 on
                     ' the hours: 0x08 + 0x80 = 0x88.
                     f.cboEN_AlarmHours.SelectedIndex = 0
                     f.cboEN_AlarmHours.SelectedIndex = 1
                     f.btnWrite14.PerformClick()
                     Assert.Equal({&H88}, Rtc(14))
                 End Sub)
    End Sub

    <Fact>
    Public Sub HoursFormatDrivesTheAlarm()
        OnRtcTab(Sub(f)
                     f.cboEN_AlarmHours.SelectedIndex = 0
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H1)
                     ' Format index 1 on the RTC also sets the alarm format and disables alarm
                     ' AM/PM, so alarm hours 0x23 are accepted.
                     f.cboRTC_HoursFormat.SelectedIndex = 1
                     Assert.Equal(1, f.cboAlarm_HoursFormat.SelectedIndex)
                     Assert.False(f.cboAlarm_HoursAmPm.Enabled)
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H23)
                     ' Register 2 gets bit 7 plus the preset 01 hours, which gives 0x81. Register
                     ' 14 gets 0x23 with its enable clear.
                     Press(f, "btnWrite", 2, 14)
                     Assert.Equal({&H81, &H23}, Rtc(2, 14))                 ' bit 7 of 0x0E is the alarm enable
                     f.btnRead14.PerformClick()
                     Assert.Equal({0, &H23}, {f.cboEN_AlarmHours.SelectedIndex, Digits(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB)})
                     ' Switching back to 12-hour also returns the alarm format to 0 and enables
                     ' AM/PM again.
                     f.cboRTC_HoursFormat.SelectedIndex = 0
                     Assert.True(f.cboAlarm_HoursAmPm.Enabled)
                     Assert.Equal(0, f.cboAlarm_HoursFormat.SelectedIndex)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UserBytesWriteAndReadBack()
        OnRtcTab(Sub(f)
                     f.numUpDnRTC_UserReg1.Value = &HA5
                     f.numUpDnRTC_UserReg2.Value = &H5A
                     Press(f, "btnWrite", 18, 19)
                     Assert.Equal({&HA5, &H5A}, Rtc(18, 19))
                     SetRtc(18, &HFF) : SetRtc(19, 0)
                     Press(f, "btnRead", 18, 19)
                     Assert.Equal({&HFF, 0}, {CInt(f.numUpDnRTC_UserReg1.Value), CInt(f.numUpDnRTC_UserReg2.Value)})
                 End Sub)
    End Sub

    <Fact>
    Public Sub BadEntriesAreReported()
        OnRtcTab(Sub(f)
                     ' Valid values are set first, so the first digit of each bad entry lands on a
                     ' valid value. For example, minutes 00 become 10 before the A is entered.
                     ' Each entry then raises exactly one message, in order.
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, 0) : Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, 0)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, 1) : f.cboRTC_DateDay.SelectedIndex = 0
                     App.Messages.Clear()
                     ' Entering msb 6 over lsb 0 gives 60 seconds. Minutes 0x1A and year 0x2A hold
                     ' the non-decimal digit A, so they raise the invalid-character message.
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H60)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H1A)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, &H0)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, &H13)
                     f.cboRTC_DateDay.SelectedIndex = 7
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H13)
                     Bcd(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB, &H2A)
                     Dim check As String = "Entered. Please check the format before proceeding. "
                     Assert.Equal({"Invalid RTC Seconds " & check & "60 seconds identified", "Invalid character indentified in RTC Minutes.",
                                   "Invalid RTC Month " & check & "0 month identified", "Invalid RTC Month " & check & "13 month identified",
                                   "Invalid RTC Day identified ", "Invalid RTC Hours " & check & "13 hours in 12 hour format identified",
                                   "Invalid character indentified in RTC Year."}, App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ValidEdgesPassAndReadAllKeepsQuietOnBadBytes()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H59)
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H12)
                     f.cboRTC_HoursFormat.SelectedIndex = 1
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H0)
                     Assert.Empty(App.Messages)
                     ' 0x7F gives a seconds lsb of F. Read all must stay silent about it, while
                     ' the single read of register 0 reports it.
                     SetRtc(0, &H7F) : SetRtc(6, 7)
                     f.btnReadAllRTCReg.PerformClick()
                     Assert.Empty(App.Messages)
                     f.btnRead0.PerformClick()
                     Assert.Equal({"Invalid character indentified in RTC Seconds."}, App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SyncWritesThePcTimeAndDateInBcd()
        OnRtcTab(Sub(f)
                     f.chk_SyncDate.Checked = True
                     f.chk_HourFormat.Checked = True
                     f.btnSyncRTC.PerformClick()
                     Dim now As DateTime = DateTime.Now
                     Dim t() As Integer = Rtc(0, 1, 2, 3, 4, 5, 6)
                     ' Hex of a BCD byte gives its decimal digits, so 0x47 gives "47" and then 47.
                     ' The 0x3F mask drops the format bit from the hours.
                     Dim clock As New TimeSpan(CInt(Hex(t(2) And &H3F)), CInt(Hex(t(1))), CInt(Hex(t(0))))
                     Assert.InRange((now.TimeOfDay - clock).TotalSeconds, 0, 2)
                     ' Sync with chk_HourFormat checked writes the hours with bit 7 set.
                     Assert.Equal(&H80, t(2) And &H80)
                     ' The day register holds (DayOfWeek + 6) Mod 7, so Monday (1) gives 0 and
                     ' Sunday (0) gives 6.
                     Assert.Equal({now.ToString("ddMMyy"), CStr((now.DayOfWeek + 6) Mod 7)}, {Hex(t(3)).PadLeft(2, "0"c) & Hex(t(4)).PadLeft(2, "0"c) & Hex(t(5)).PadLeft(2, "0"c), CStr(t(6))})
                     Assert.Equal({t(0), t(2) And &H3F, t(5), t(6)}, {Digits(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB), Digits(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB),
                                  Digits(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB), f.cboRTC_DateDay.SelectedIndex})
                 End Sub)
    End Sub

    <Fact>
    Public Sub SyncWithoutDateIn12hrLeavesTheDate()
        OnRtcTab(Sub(f)
                     ' Preset date bytes show whether sync touches the date while chk_SyncDate is
                     ' clear.
                     SetRtc(3, &H1) : SetRtc(6, 0)
                     f.chk_SyncDate.Checked = False
                     f.chk_HourFormat.Checked = False
                     f.btnSyncRTC.PerformClick()
                     f.chk_SyncDate.Checked = True
                     f.chk_HourFormat.Checked = True
                     Dim now As DateTime = DateTime.Now
                     Dim hours As Integer = Rtc(2)(0)
                     ' In 12-hour sync, bit 7 stays clear and bit 5 marks PM, so 0xA0 masks to
                     ' 0x20 after noon. The low five bits hold the hh hour in BCD.
                     Assert.Equal({If(now.Hour >= 12, &H20, 0), CInt(now.ToString("hh"))}, {hours And &HA0, CInt(Hex(hours And &H1F))})
                     Assert.Equal(0, f.cboRTC_HoursFormat.SelectedIndex)
                     Assert.Equal({&H1, 0}, Rtc(3, 6))
                 End Sub)
    End Sub

    <Fact>
    Public Sub WriteAllThenReadAllRoundTripsEveryRegisterButNine()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H42)
                     f.numUpDnRTC_UserReg2.Value = &H77
                     ' Register 9 is preset to 0x99 so that a write to it would show.
                     SetRtc(9, &H99)
                     f.btnWriteAllRTCReg.PerformClick()
                     ' Every register except 9 must hold the form's RegVal2D value for that
                     ' register, and register 9 must keep 0x99.
                     Assert.All(Enumerable.Range(0, 20).Where(Function(r) r <> 9), Sub(r) Assert.Equal(CInt(RegVal2D(r, 0)), Rtc(r)(0)))
                     Assert.Equal({&H42, &H77, &H99}, Rtc(1, 19, 9))
                     SetRtc(1, &H17) : SetRtc(19, &H3C)
                     f.btnReadAllRTCReg.PerformClick()
                     Assert.Equal({&H17, &H3C}, {Digits(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB), CInt(f.numUpDnRTC_UserReg2.Value)})
                     ' Read all logs 19 READ lines in a row, one for each of registers 0 to 19
                     ' except 9.
                     Assert.Equal(19, f.listBox_LOG.Items.Cast(Of String).Reverse().TakeWhile(Function(l) l.Contains("READ")).Count())
                 End Sub)
    End Sub

    <Fact>
    Public Sub ReadAllStopsAtTheFirstNack()
        OnRtcTab(Sub(f)
                     Dim before As Integer = f.listBox_LOG.Items.Count
                     ' A wrong RTC address makes the first read NACK. Finally restores 0x6F even
                     ' if the click throws.
                     I2CRTCaddress = &H55
                     Try
                         f.btnReadAllRTCReg.PerformClick()
                     Finally
                         I2CRTCaddress = &H6F
                     End Try
                     ' Only one log line is added, so reading stops at the first failure. One
                     ' combined message appears, and preventChkReadAll is cleared again on this
                     ' failure path.
                     Assert.Equal(before + 1, f.listBox_LOG.Items.Count)
                     Assert.Equal({"Please check connections." & vbCrLf & "I2C NACK occured."}, App.Messages)
                     Assert.False(preventChkReadAll)
                 End Sub)
    End Sub

End Class
