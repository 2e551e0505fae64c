Public Class RtcTests

    Private Function Rtc(ByVal register As Integer) As Integer
        Dim data(0) As Integer
        HID.isilhid_readI2C(&H6F * 2, 1, 1, data, New Integer() {register}, False)
        Return data(0)
    End Function

    Private Sub SetRtc(ByVal register As Integer, ByVal value As Integer)
        HID.isilhid_writeI2C(&H6F * 2, 1, 1, New Integer() {value}, New Integer() {register}, False)
    End Sub

    ''' <summary>Sets a BCD spinner pair to the two digits of a byte, e.g. &amp;H47 gives 4 and 7.</summary>
    Private Sub Bcd(ByVal msb As NumericUpDown, ByVal lsb As NumericUpDown, ByVal value As Integer)
        msb.Value = value >> 4
        lsb.Value = value And &HF
    End Sub

    Private Function Digits(ByVal msb As NumericUpDown, ByVal lsb As NumericUpDown) As Integer
        Return CInt(msb.Value) * 16 + CInt(lsb.Value)
    End Function

    ''' <summary>Runs test code with the RTC tab shown and 12hr AM clock hours 01 (a valid start).</summary>
    Private Sub OnRtcTab(ByVal action As Action(Of frmMain))
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage9
                    f.cboRTC_HoursFormat.SelectedIndex = 0
                    f.cboRTC_HoursAmPm.SelectedIndex = 0
                    Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, 1)
                    App.Messages.Clear()
                    action(f)
                End Sub)
    End Sub

    <Fact>
    Public Sub TimeRegistersWriteAndReadBack()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H47)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H59)
                     f.cboRTC_HoursAmPm.SelectedIndex = 1
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H11)
                     f.btnWrite0.PerformClick() : f.btnWrite1.PerformClick() : f.btnWrite2.PerformClick()
                     Assert.Equal({&H47, &H59, &H31}, {Rtc(0), Rtc(1), Rtc(2)})
                     SetRtc(0, &H12) : SetRtc(1, &H34) : SetRtc(2, &HA3)
                     f.btnRead0.PerformClick() : f.btnRead1.PerformClick() : f.btnRead2.PerformClick()
                     Assert.Equal(&H12, Digits(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB))
                     Assert.Equal(&H34, Digits(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB))
                     Assert.Equal(&H23, Digits(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB))
                     Assert.Equal(1, f.cboRTC_HoursFormat.SelectedIndex)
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
                     f.btnWrite3.PerformClick() : f.btnWrite4.PerformClick() : f.btnWrite5.PerformClick() : f.btnWrite6.PerformClick()
                     Assert.Equal({&H28, &H12, &H26, 5}, {Rtc(3), Rtc(4), Rtc(5), Rtc(6)})
                     SetRtc(3, &H31) : SetRtc(4, &H9) : SetRtc(5, &H99) : SetRtc(6, 2)
                     f.btnRead3.PerformClick() : f.btnRead4.PerformClick() : f.btnRead5.PerformClick() : f.btnRead6.PerformClick()
                     Assert.Equal({&H31, &H9, &H99, 2}, {Digits(f.numUpDnRTC_DateMSB, f.numUpDnRTC_DateLSB), Digits(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB),
                                  Digits(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB), f.cboRTC_DateDay.SelectedIndex})
                     Assert.Empty(App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SetupAndInterruptBoxesWriteAndReadBack()
        OnRtcTab(Sub(f)
                     Dim setup() As ComboBox = {f.cboRTC_AutoRst, f.cboRTC_XTOSC, f.cboRTC_Write, f.cboRTC_Alarm, f.cboRTC_Battery, f.cboRTC_Failure}
                     Dim interrupt() As ComboBox = {f.cboRTC_IntMode, f.cboRTC_AlarmFunction, f.cboRTC_LPMode, f.cboRTC_FoutIRQ}
                     For Each box In setup.Concat(interrupt) : box.SelectedIndex = 1 : Next
                     f.cboRTC_Fout.SelectedIndex = 10                        ' 1Hz
                     f.btnWrite7.PerformClick() : f.btnWrite8.PerformClick()
                     Assert.Equal({&HD7, &HFA}, {Rtc(7), Rtc(8)})
                     SetRtc(7, &H40) : SetRtc(8, &H5)
                     f.btnRead7.PerformClick() : f.btnRead8.PerformClick()
                     Assert.Equal({0, 1, 0, 0, 0, 0, 0, 0, 0, 0}, setup.Concat(interrupt).Select(Function(b) b.SelectedIndex).ToArray())
                     Assert.Equal("32Hz", f.cboRTC_Fout.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TrimRegistersWriteAndReadBack()
        OnRtcTab(Sub(f)
                     f.cboRTC_BattAnaTrim.SelectedIndex = 2
                     f.cboRTC_AnaTrim.SelectedIndex = 5
                     f.cboRTC_DigTrim.SelectedIndex = 6
                     f.btnWrite10.PerformClick() : f.btnWrite11.PerformClick()
                     Assert.Equal({&H85, 6}, {Rtc(10), Rtc(11)})
                     SetRtc(10, &H7F) : SetRtc(11, 3)
                     f.btnRead10.PerformClick() : f.btnRead11.PerformClick()
                     Assert.Equal({1, 63, 3}, {f.cboRTC_BattAnaTrim.SelectedIndex, f.cboRTC_AnaTrim.SelectedIndex, f.cboRTC_DigTrim.SelectedIndex})
                     Assert.Equal("+60ppm", f.cboRTC_DigTrim.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlarmRegistersWriteAndReadBackWithTheirEnables()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnAlarm_SecondsMSB, f.numUpDnAlarm_SecondsLSB, &H30)
                     Bcd(f.numUpDnAlarm_MinutesMSB, f.numUpDnAlarm_MinutesLSB, &H59)
                     f.cboAlarm_HoursAmPm.SelectedIndex = 1
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H11)
                     Bcd(f.numUpDnAlarm_DateMSB, f.numUpDnAlarm_DateLSB, &H15)
                     Bcd(f.numUpDnAlarm_MonthMSB, f.numUpDnAlarm_MonthLSB, &H12)
                     f.cboAlarm_DateDay.SelectedIndex = 6
                     For Each box In {f.cboEN_AlarmSeconds, f.cboEN_AlarmMinutes, f.cboEN_AlarmHours, f.cboEN_AlarmDate, f.cboEN_AlarmMonth, f.cboEN_AlarmDay}
                         box.SelectedIndex = 1
                     Next
                     For Each reg In {12, 13, 14, 15, 16, 17}
                         CType(f.Controls.Find("btnWrite" & reg, True)(0), Button).PerformClick()
                     Next
                     Assert.Equal({&HB0, &HD9, &HB1, &H95, &H92, &H86}, {Rtc(12), Rtc(13), Rtc(14), Rtc(15), Rtc(16), Rtc(17)})
                     App.Messages.Clear()
                     SetRtc(12, &H5) : SetRtc(13, &H10) : SetRtc(14, &H9) : SetRtc(15, &H1) : SetRtc(16, &H10) : SetRtc(17, 0)
                     For Each reg In {12, 13, 14, 15, 16, 17}
                         CType(f.Controls.Find("btnRead" & reg, True)(0), Button).PerformClick()
                     Next
                     Assert.All({f.cboEN_AlarmSeconds, f.cboEN_AlarmMinutes, f.cboEN_AlarmHours, f.cboEN_AlarmDate, f.cboEN_AlarmMonth, f.cboEN_AlarmDay}, Sub(b) Assert.Equal(0, b.SelectedIndex))
                     Assert.Equal({&H5, &H10, &H9, &H1, &H10, 0}, {Digits(f.numUpDnAlarm_SecondsMSB, f.numUpDnAlarm_SecondsLSB), Digits(f.numUpDnAlarm_MinutesMSB, f.numUpDnAlarm_MinutesLSB),
                                  Digits(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB), Digits(f.numUpDnAlarm_DateMSB, f.numUpDnAlarm_DateLSB),
                                  Digits(f.numUpDnAlarm_MonthMSB, f.numUpDnAlarm_MonthLSB), f.cboAlarm_DateDay.SelectedIndex})
                     Assert.Equal(0, f.cboAlarm_HoursAmPm.SelectedIndex)
                     Assert.Empty(App.Messages)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlarmHoursEnableAloneChangesTheByte()
        OnRtcTab(Sub(f)
                     f.cboAlarm_HoursAmPm.SelectedIndex = 0
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H8)
                     f.cboEN_AlarmHours.SelectedIndex = 0
                     f.cboEN_AlarmHours.SelectedIndex = 1
                     f.btnWrite14.PerformClick()
                     Assert.Equal(&H88, Rtc(14))
                 End Sub)
    End Sub

    <Fact>
    Public Sub HoursFormatDrivesTheAlarm()
        OnRtcTab(Sub(f)
                     f.cboEN_AlarmHours.SelectedIndex = 0
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H1)
                     f.cboRTC_HoursFormat.SelectedIndex = 1
                     Assert.Equal(1, f.cboAlarm_HoursFormat.SelectedIndex)
                     Assert.False(f.cboAlarm_HoursAmPm.Enabled)
                     Bcd(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB, &H23)
                     f.btnWrite2.PerformClick() : f.btnWrite14.PerformClick()
                     Assert.Equal(&H81, Rtc(2))
                     Assert.Equal(&H23, Rtc(14))                            ' bit 7 is the alarm enable, left off
                     f.btnRead14.PerformClick()
                     Assert.Equal(0, f.cboEN_AlarmHours.SelectedIndex)
                     Assert.Equal(&H23, Digits(f.numUpDnAlarm_HoursMSB, f.numUpDnAlarm_HoursLSB))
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
                     f.btnWrite18.PerformClick() : f.btnWrite19.PerformClick()
                     Assert.Equal({&HA5, &H5A}, {Rtc(18), Rtc(19)})
                     SetRtc(18, &HFF) : SetRtc(19, 0)
                     f.btnRead18.PerformClick() : f.btnRead19.PerformClick()
                     Assert.Equal({&HFF, 0}, {CInt(f.numUpDnRTC_UserReg1.Value), CInt(f.numUpDnRTC_UserReg2.Value)})
                 End Sub)
    End Sub

    <Fact>
    Public Sub BadEntriesAreReported()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H60)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H1A)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, &H0)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, &H13)
                     f.cboRTC_DateDay.SelectedIndex = 7
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H13)
                     Assert.Contains("Invalid RTC Seconds Entered. Please check the format before proceeding. 60 seconds identified", App.Messages)
                     Assert.Contains("Invalid character indentified in RTC Minutes.", App.Messages)
                     Assert.Contains("Invalid RTC Month Entered. Please check the format before proceeding. 0 month identified", App.Messages)
                     Assert.Contains("Invalid RTC Month Entered. Please check the format before proceeding. 13 month identified", App.Messages)
                     Assert.Contains("Invalid RTC Day identified ", App.Messages)
                     Assert.Contains("Invalid RTC Hours Entered. Please check the format before proceeding. 13 hours in 12 hour format identified", App.Messages)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, 0) : Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, 0)
                     Bcd(f.numUpDnRTC_MonthMSB, f.numUpDnRTC_MonthLSB, 1) : f.cboRTC_DateDay.SelectedIndex = 0
                 End Sub)
    End Sub

    <Fact>
    Public Sub ValidEdgesAndReadsOfBadBytesInReadAllStayQuiet()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB, &H59)
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H12)
                     f.cboRTC_HoursFormat.SelectedIndex = 1
                     Bcd(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB, &H0)
                     Assert.Empty(App.Messages)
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
                     Dim clock As New TimeSpan(CInt(Hex(Rtc(2) And &H3F)), CInt(Hex(Rtc(1))), CInt(Hex(Rtc(0))))
                     Assert.InRange((now.TimeOfDay - clock).TotalSeconds, 0, 2)
                     Assert.Equal(&H80, Rtc(2) And &H80)
                     Assert.Equal({Convert.ToInt32(now.ToString("dd"), 16), Convert.ToInt32(now.ToString("MM"), 16), Convert.ToInt32(now.ToString("yy"), 16), (now.DayOfWeek + 6) Mod 7},
                                  {Rtc(3), Rtc(4), Rtc(5), Rtc(6)})
                     Assert.Equal(Rtc(0), Digits(f.numUpDnRTC_SecondsMSB, f.numUpDnRTC_SecondsLSB))
                     Assert.Equal(Rtc(2) And &H3F, Digits(f.numUpDnRTC_HoursMSB, f.numUpDnRTC_HoursLSB))
                     Assert.Equal(Rtc(5), Digits(f.numUpDnRTC_YearMSB, f.numUpDnRTC_YearLSB))
                     Assert.Equal(Rtc(6), f.cboRTC_DateDay.SelectedIndex)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SyncWithoutDateIn12hrLeavesTheDate()
        OnRtcTab(Sub(f)
                     SetRtc(3, &H1) : SetRtc(6, 0)
                     f.chk_SyncDate.Checked = False
                     f.chk_HourFormat.Checked = False
                     f.btnSyncRTC.PerformClick()
                     f.chk_SyncDate.Checked = True
                     f.chk_HourFormat.Checked = True
                     Dim now As DateTime = DateTime.Now
                     Assert.Equal(If(now.Hour >= 12, &H20, 0), Rtc(2) And &HA0)
                     Assert.Equal(CInt(now.ToString("hh")), CInt(Hex(Rtc(2) And &H1F)))
                     Assert.Equal(0, f.cboRTC_HoursFormat.SelectedIndex)
                     Assert.Equal({&H1, 0}, {Rtc(3), Rtc(6)})
                 End Sub)
    End Sub

    <Fact>
    Public Sub WriteAllThenReadAllRoundTripsEveryRegisterButNine()
        OnRtcTab(Sub(f)
                     Bcd(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB, &H42)
                     f.numUpDnRTC_UserReg2.Value = &H77
                     SetRtc(9, &H99)
                     f.btnWriteAllRTCReg.PerformClick()
                     Dim regs = Enumerable.Range(0, 20).Where(Function(r) r <> 9)
                     Assert.All(regs, Sub(r) Assert.Equal(RegVal2D(r, 0), CByte(Rtc(r))))
                     Assert.Equal({&H42, &H77, &H99}, {Rtc(1), Rtc(19), Rtc(9)})
                     SetRtc(1, &H17) : SetRtc(19, &H3C)
                     f.btnReadAllRTCReg.PerformClick()
                     Assert.Equal(&H17, Digits(f.numUpDnRTC_MinutesMSB, f.numUpDnRTC_MinutesLSB))
                     Assert.Equal(&H3C, CInt(f.numUpDnRTC_UserReg2.Value))
                     Assert.Equal(19, f.listBox_LOG.Items.Cast(Of String).Reverse().TakeWhile(Function(l) l.Contains("READ")).Count())
                 End Sub)
    End Sub

    <Fact>
    Public Sub ReadAllStopsAtTheFirstNack()
        OnRtcTab(Sub(f)
                     Dim before As Integer = f.listBox_LOG.Items.Count
                     I2CRTCaddress = &H55
                     Try
                         f.btnReadAllRTCReg.PerformClick()
                     Finally
                         I2CRTCaddress = &H6F
                     End Try
                     Assert.Equal(before + 1, f.listBox_LOG.Items.Count)
                     Assert.Equal({"Please check connections." & vbCrLf & "I2C NACK occured."}, App.Messages)
                     Assert.False(preventChkReadAll)
                 End Sub)
    End Sub

End Class
