' Mirrors a clock chip's registers, cached by register index in column 0 of RegVal2D, onto frmMain
' controls and exchanges them with the chip at I2CRTCaddress. RTCsetup attaches the handlers and
' fills the lists; afterwards each control change packs its group of controls into one
' BCD-and-flags byte in RegVal2D. Write buttons send a cached byte; Read buttons fetch one, cache
' it and unpack it into the controls through an UpdateDisplay routine. Checkers only warn, and
' preventChk and preventChkReadAll silence them during programmatic updates. btnSyncRTC_Click
' encodes the host clock; the bulk routines stop on a nonzero status.
Option Explicit On

Imports System.Windows.Forms

''' <summary>
''' Every handler below works on RegVal2D(index, 0), the cached byte for the register of the same
''' number. Value handlers write it from the controls, Read buttons write it from the chip, and the
''' Write buttons and WriteAllRTCReg send it.
''' </summary>
Public Module modRTC
    ''' <summary>
    ''' Call this once before the RTC controls are used: it wires every event, fills every combo box
    ''' and leaves the default bytes encoded in RegVal2D. A second call would attach each handler
    ''' again and append every list item a second time.
    ''' </summary>
    Public Sub RTCsetup()
        ' Handlers are attached before any list is filled, so each SelectedIndex assignment
        ' further down already raises them and stores a default byte in RegVal2D.
        AddHandler frmMain.btnSyncRTC.Click, AddressOf btnSyncRTC_Click

        'RTC Time/Calendar
        AddHandler frmMain.numUpDnRTC_HoursMSB.ValueChanged, AddressOf numUpDnRTC_Hours_ValueChanged
        ' All four hours controls share one handler because the format and AM/PM choices live in
        ' the same byte as the digits; a change to any of them re-encodes the whole of register 2.
        AddHandler frmMain.numUpDnRTC_HoursLSB.ValueChanged, AddressOf numUpDnRTC_Hours_ValueChanged
        AddHandler frmMain.cboRTC_HoursAmPm.SelectedIndexChanged, AddressOf numUpDnRTC_Hours_ValueChanged
        AddHandler frmMain.cboRTC_HoursFormat.SelectedIndexChanged, AddressOf numUpDnRTC_Hours_ValueChanged

        ' The digital trim list alone makes up register 11.
        AddHandler frmMain.cboRTC_DigTrim.SelectedIndexChanged, AddressOf cboRTC_DigTrim_SelectedIndexChanged

        ' Tens and units digits share a handler that rebuilds register 1 from both; seconds, date,
        ' month and year follow the same pattern for registers 0, 3, 4 and 5.
        AddHandler frmMain.numUpDnRTC_MinutesMSB.ValueChanged, AddressOf numUpDnRTC_Minutes_ValueChanged
        AddHandler frmMain.numUpDnRTC_MinutesLSB.ValueChanged, AddressOf numUpDnRTC_Minutes_ValueChanged

        AddHandler frmMain.numUpDnRTC_SecondsMSB.ValueChanged, AddressOf numUpDnRTC_Seconds_ValueChanged
        AddHandler frmMain.numUpDnRTC_SecondsLSB.ValueChanged, AddressOf numUpDnRTC_Seconds_ValueChanged

        AddHandler frmMain.numUpDnRTC_DateMSB.ValueChanged, AddressOf numUpDnRTC_Date_ValueChanged
        AddHandler frmMain.numUpDnRTC_DateLSB.ValueChanged, AddressOf numUpDnRTC_Date_ValueChanged

        AddHandler frmMain.numUpDnRTC_MonthMSB.ValueChanged, AddressOf numUpDnRTC_Month_ValueChanged
        AddHandler frmMain.numUpDnRTC_MonthLSB.ValueChanged, AddressOf numUpDnRTC_Month_ValueChanged

        AddHandler frmMain.numUpDnRTC_YearMSB.ValueChanged, AddressOf numUpDnRTC_Year_ValueChanged
        AddHandler frmMain.numUpDnRTC_YearLSB.ValueChanged, AddressOf numUpDnRTC_Year_ValueChanged

        ' The day list index itself is the value of register 6, so the list order defines the
        ' stored code.
        AddHandler frmMain.cboRTC_DateDay.SelectedIndexChanged, AddressOf cboRTC_Day_SelectedIndexChanged

        'RTC Setup
        AddHandler frmMain.cboRTC_AutoRst.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged
        ' The six setup lists feed one handler that rebuilds all of register 7 from their current
        ' selections, so no bit is updated on its own.
        AddHandler frmMain.cboRTC_XTOSC.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged
        AddHandler frmMain.cboRTC_Write.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged
        AddHandler frmMain.cboRTC_Alarm.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged
        AddHandler frmMain.cboRTC_Battery.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged
        AddHandler frmMain.cboRTC_Failure.SelectedIndexChanged, AddressOf cboRTC_Setup_SelectedIndexChanged

        'RTC Interrupt
        AddHandler frmMain.cboRTC_IntMode.SelectedIndexChanged, AddressOf cboRTC_Interrupt_SelectedIndexChanged
        ' The interrupt lists likewise rebuild all of register 8, with the Fout list filling its
        ' low four bits.
        AddHandler frmMain.cboRTC_AlarmFunction.SelectedIndexChanged, AddressOf cboRTC_Interrupt_SelectedIndexChanged
        AddHandler frmMain.cboRTC_LPMode.SelectedIndexChanged, AddressOf cboRTC_Interrupt_SelectedIndexChanged
        AddHandler frmMain.cboRTC_FoutIRQ.SelectedIndexChanged, AddressOf cboRTC_Interrupt_SelectedIndexChanged
        AddHandler frmMain.cboRTC_Fout.SelectedIndexChanged, AddressOf cboRTC_Interrupt_SelectedIndexChanged

        'RTC Analog Trim
        AddHandler frmMain.cboRTC_BattAnaTrim.SelectedIndexChanged, AddressOf cboRTC_AnaTrim_SelectedIndexChanged
        ' Both trim lists are packed into register 10: battery trim in bits 7–6, analog trim in
        ' bits 5–0.
        AddHandler frmMain.cboRTC_AnaTrim.SelectedIndexChanged, AddressOf cboRTC_AnaTrim_SelectedIndexChanged

        'RTC Alarm
        AddHandler frmMain.numUpDnAlarm_SecondsMSB.ValueChanged, AddressOf numUpDnAlarm_Seconds_ValueChanged
        AddHandler frmMain.numUpDnAlarm_SecondsLSB.ValueChanged, AddressOf numUpDnAlarm_Seconds_ValueChanged
        ' Each alarm field's enable list shares the digits' handler because its flag is bit 7 of
        ' the same alarm byte.
        AddHandler frmMain.cboEN_AlarmSeconds.SelectedIndexChanged, AddressOf numUpDnAlarm_Seconds_ValueChanged

        AddHandler frmMain.numUpDnAlarm_MinutesMSB.ValueChanged, AddressOf numUpDnAlarm_Minutes_ValueChanged
        AddHandler frmMain.numUpDnAlarm_MinutesLSB.ValueChanged, AddressOf numUpDnAlarm_Minutes_ValueChanged
        AddHandler frmMain.cboEN_AlarmMinutes.SelectedIndexChanged, AddressOf numUpDnAlarm_Minutes_ValueChanged

        AddHandler frmMain.numUpDnAlarm_HoursMSB.ValueChanged, AddressOf numUpDnAlarm_Hours_ValueChanged
        AddHandler frmMain.numUpDnAlarm_HoursLSB.ValueChanged, AddressOf numUpDnAlarm_Hours_ValueChanged
        AddHandler frmMain.cboAlarm_HoursAmPm.SelectedIndexChanged, AddressOf numUpDnAlarm_Hours_ValueChanged
        ' cboAlarm_HoursFormat is disabled after setup and is set by
        ' numUpDnRTC_Hours_ValueChanged, so this subscription is how a change of the RTC hour
        ' format re-encodes alarm hours, register 14.
        AddHandler frmMain.cboAlarm_HoursFormat.SelectedIndexChanged, AddressOf numUpDnAlarm_Hours_ValueChanged
        AddHandler frmMain.cboEN_AlarmHours.SelectedIndexChanged, AddressOf numUpDnAlarm_Hours_ValueChanged

        AddHandler frmMain.numUpDnAlarm_DateMSB.ValueChanged, AddressOf numUpDnAlarm_Date_ValueChanged
        AddHandler frmMain.numUpDnAlarm_DateLSB.ValueChanged, AddressOf numUpDnAlarm_Date_ValueChanged
        AddHandler frmMain.cboEN_AlarmDate.SelectedIndexChanged, AddressOf numUpDnAlarm_Date_ValueChanged

        AddHandler frmMain.numUpDnAlarm_MonthMSB.ValueChanged, AddressOf numUpDnAlarm_Month_ValueChanged
        AddHandler frmMain.numUpDnAlarm_MonthLSB.ValueChanged, AddressOf numUpDnAlarm_Month_ValueChanged
        AddHandler frmMain.cboEN_AlarmMonth.SelectedIndexChanged, AddressOf numUpDnAlarm_Month_ValueChanged

        AddHandler frmMain.cboAlarm_DateDay.SelectedIndexChanged, AddressOf cboAlarm_Day_SelectedIndexChanged
        ' The alarm day list and its enable list both feed register 17.
        AddHandler frmMain.cboEN_AlarmDay.SelectedIndexChanged, AddressOf cboAlarm_Day_SelectedIndexChanged

        'RTC User Register

        AddHandler frmMain.numUpDnRTC_UserReg1.ValueChanged, AddressOf numUpDnRTC_UserReg1_ValueChanged
        ' User registers 18 and 19 each take their spin box value with no checker.
        AddHandler frmMain.numUpDnRTC_UserReg2.ValueChanged, AddressOf numUpDnRTC_UserReg2_ValueChanged

        'RTC buttons
        AddHandler frmMain.btnWrite0.Click, AddressOf btnWrite0_Click
        ' Each WriteN/ReadN pair serves register N; there is no pair for register 9, and the bulk
        ' routines skip it as well.
        AddHandler frmMain.btnRead0.Click, AddressOf btnRead0_Click
        AddHandler frmMain.btnWrite1.Click, AddressOf btnWrite1_Click
        AddHandler frmMain.btnRead1.Click, AddressOf btnRead1_Click
        AddHandler frmMain.btnWrite2.Click, AddressOf btnWrite2_Click
        AddHandler frmMain.btnRead2.Click, AddressOf btnRead2_Click
        AddHandler frmMain.btnWrite3.Click, AddressOf btnWrite3_Click
        AddHandler frmMain.btnRead3.Click, AddressOf btnRead3_Click
        AddHandler frmMain.btnWrite4.Click, AddressOf btnWrite4_Click
        AddHandler frmMain.btnRead4.Click, AddressOf btnRead4_Click
        AddHandler frmMain.btnWrite5.Click, AddressOf btnWrite5_Click
        AddHandler frmMain.btnRead5.Click, AddressOf btnRead5_Click
        AddHandler frmMain.btnWrite6.Click, AddressOf btnWrite6_Click
        AddHandler frmMain.btnRead6.Click, AddressOf btnRead6_Click
        AddHandler frmMain.btnWrite7.Click, AddressOf btnWrite7_Click
        AddHandler frmMain.btnRead7.Click, AddressOf btnRead7_Click
        AddHandler frmMain.btnWrite8.Click, AddressOf btnWrite8_Click
        AddHandler frmMain.btnRead8.Click, AddressOf btnRead8_Click
        AddHandler frmMain.btnWrite10.Click, AddressOf btnWrite10_Click
        AddHandler frmMain.btnRead10.Click, AddressOf btnRead10_Click
        AddHandler frmMain.btnWrite11.Click, AddressOf btnWrite11_Click
        AddHandler frmMain.btnRead11.Click, AddressOf btnRead11_Click
        AddHandler frmMain.btnWrite12.Click, AddressOf btnWrite12_Click
        AddHandler frmMain.btnRead12.Click, AddressOf btnRead12_Click
        AddHandler frmMain.btnWrite13.Click, AddressOf btnWrite13_Click
        AddHandler frmMain.btnRead13.Click, AddressOf btnRead13_Click
        AddHandler frmMain.btnWrite14.Click, AddressOf btnWrite14_Click
        AddHandler frmMain.btnRead14.Click, AddressOf btnRead14_Click
        AddHandler frmMain.btnWrite15.Click, AddressOf btnWrite15_Click
        AddHandler frmMain.btnRead15.Click, AddressOf btnRead15_Click
        AddHandler frmMain.btnWrite16.Click, AddressOf btnWrite16_Click
        AddHandler frmMain.btnRead16.Click, AddressOf btnRead16_Click
        AddHandler frmMain.btnWrite17.Click, AddressOf btnWrite17_Click
        AddHandler frmMain.btnRead17.Click, AddressOf btnRead17_Click
        AddHandler frmMain.btnWrite18.Click, AddressOf btnWrite18_Click
        AddHandler frmMain.btnRead18.Click, AddressOf btnRead18_Click
        AddHandler frmMain.btnWrite19.Click, AddressOf btnWrite19_Click
        AddHandler frmMain.btnRead19.Click, AddressOf btnRead19_Click

        ' The bulk buttons only delegate, so ReadAllRTCReg and WriteAllRTCReg can also be called
        ' from code.
        AddHandler frmMain.btnReadAllRTCReg.Click, AddressOf btnReadAllRTCReg_Click
        AddHandler frmMain.btnWriteAllRTCReg.Click, AddressOf btnWriteAllRTCReg_Click
        'RTC Time
        preventChk = True
        'Hours
        With frmMain.cboAlarm_HoursAmPm
            ' preventChk is True while the lists are filled, so the handlers raised by each
            ' SelectedIndex assignment still store their bytes but skip their checkers and show no
            ' message boxes during startup.
            .Items.Add("AM")
            .Items.Add("PM")
            .SelectedIndex = 0
        End With

        With frmMain.cboEN_AlarmHours
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        With frmMain.cboAlarm_HoursFormat
            ' The alarm format list is filled and then disabled, so the user cannot change it;
            ' numUpDnRTC_Hours_ValueChanged copies cboRTC_HoursFormat into it, because the alarm
            ' hours encoding holds no format flag of its own.
            .Enabled = True
            .Items.Add("12hr")
            .Items.Add("24hr")
            .Enabled = False
            ' Selecting index 0 while disabled still raises numUpDnAlarm_Hours_ValueChanged, which
            ' encodes register 14 as 12-hour.
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_HoursFormat
            .Items.Add("12hr")
            .Items.Add("24hr")
            ' Index 0 (12hr) is the default; register 2 gets bit 7 only when index 1 is selected.
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_HoursAmPm
            .Items.Add("AM")
            .Items.Add("PM")
            .SelectedIndex = 0
        End With

        'Day
        With frmMain.cboRTC_DateDay
            ' Index 7, "Invalid", is the only code RTCDayChecker rejects; indices 0–6 go unchanged
            ' into register 6.
            .Items.Add("Day1")
            .Items.Add("Day2")
            .Items.Add("Day3")
            .Items.Add("Day4")
            .Items.Add("Day5")
            .Items.Add("Day6")
            .Items.Add("Day7")
            .Items.Add("Invalid")
            .SelectedIndex = 0
        End With

        'Minutes
        With frmMain.cboEN_AlarmMinutes
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        'Seconds
        With frmMain.cboEN_AlarmSeconds
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        'Day
        With frmMain.cboAlarm_DateDay
            ' Same order as the RTC day list; here the index goes into bits 2–0 of register 17.
            .Items.Add("Day1")
            .Items.Add("Day2")
            .Items.Add("Day3")
            .Items.Add("Day4")
            .Items.Add("Day5")
            .Items.Add("Day6")
            .Items.Add("Day7")
            .Items.Add("Invalid")
            .SelectedIndex = 0
        End With
        With frmMain.cboEN_AlarmDay
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        'Date
        With frmMain.cboEN_AlarmDate
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        'Month
        With frmMain.cboEN_AlarmMonth
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With


        'RTC Setup

        With frmMain.cboRTC_AutoRst
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_XTOSC
            ' "Enable" comes first in this list, so bit 6 of register 7 is set when "Disable"
            ' (index 1) is chosen, the reverse of the other setup lists.
            .Items.Add("Enable")
            .Items.Add("Disable")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_Write
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_Alarm
            ' As with the other setup lists, index 1 sets this list's bit (bit 2 here, bit 1 for
            ' Battery, bit 0 for Failure) and UpdateDisplay_RegRTCSetup selects it back from that
            ' bit.
            .Items.Add("No Alarm")
            .Items.Add("Alarm")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_Battery
            .Items.Add("No")
            .Items.Add("Yes")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_Failure
            .Items.Add("OK")
            .Items.Add("Failure")
            .SelectedIndex = 0
        End With

        'RTC Interrupt

        With frmMain.cboRTC_IntMode
            .Items.Add("Single event alarm")
            .Items.Add("Periodic interrupt alarm")
            .SelectedIndex = 0
            .DropDownWidth = 125
        End With

        With frmMain.cboRTC_AlarmFunction
            .Items.Add("Disable")
            .Items.Add("Enable")
            .SelectedIndex = 0
        End With

        With frmMain.cboRTC_LPMode
            .Items.Add("Normal osc bias")
            .Items.Add("Reduced osc bias")
            .SelectedIndex = 0
            .DropDownWidth = 125
        End With

        With frmMain.cboRTC_FoutIRQ
            .Items.Add("Disable")
            .Items.Add("Enable")
            ' This list defaults to index 1, so once setup finishes register 8 holds &H10 (bit 4
            ' set, everything else zero) rather than 0.
            .SelectedIndex = 1
        End With

        With frmMain.cboRTC_Fout
            ' The list position is the value of bits 3–0 of register 8, so these 16 entries must
            ' stay in this order for the encoding to hold.
            .Items.Add("0Hz")
            .Items.Add("32768Hz")
            .Items.Add("4096Hz")
            .Items.Add("1024Hz")
            .Items.Add("64Hz")
            .Items.Add("32Hz")
            .Items.Add("16Hz")
            .Items.Add("8Hz")
            .Items.Add("4Hz")
            .Items.Add("2Hz")
            .Items.Add("1Hz")
            .Items.Add("1/2Hz")
            .Items.Add("1/4Hz")
            .Items.Add("1/8Hz")
            .Items.Add("1/16Hz")
            .Items.Add("1/32Hz")
            .SelectedIndex = 0
        End With

        'RTC Analog trim
        With frmMain.cboRTC_BattAnaTrim
            ' The index goes straight into bits 7–6 of register 10, so the order of these four
            ' entries is the encoding; "+0.5pF" is index 2, which becomes 2 << 6 = &H80.
            .Items.Add("0pF")
            .Items.Add("-0.5pF")
            .Items.Add("+0.5pF")
            .Items.Add("1pF")
            .SelectedIndex = 0
        End With

        'RTC Analog trim
        With frmMain.cboRTC_AnaTrim
            Dim i As Integer
            Dim j As Integer
            Dim temp_BitR() As Byte
            Dim temp_Str As String
            Dim AnalogTrim_Counter As Double
            ' Builds 64 labels so that the list index equals the raw 6-bit field stored in bits
            ' 5–0 of register 10; the capacitance shown for each index is computed from that
            ' index's bits rather than listed.
            For i = 0 To 63
                ReDim temp_BitR(5)
                ' The index as six binary characters, most significant first; 5 becomes "000101".
                temp_Str = Convert.ToString(i, 2).PadLeft(6, "0"c)
                For j = 0 To 5
                    ' Characters are stored reversed, so temp_BitR(5) holds the top bit and
                    ' temp_BitR(0) the lowest.
                    temp_BitR(5 - j) = Val(temp_Str.Chars(j))
                    ' On the first pass, which handles the top bit, the bit is inverted, so
                    ' indices 0–31 get the weight of 16 from it and indices 32–63 get none.
                    If j = 0 Then temp_BitR(5) = temp_BitR(5) Xor 1
                Next j
                ' Weights 16, 8, 4, 2, 1 and 0.5 plus a constant 9: index 0 gives 16 + 9 = 25,
                ' index 32 gives 9, index 31 gives 16+8+4+2+1+0.5+9 = 40.5 and index 63 gives
                ' 24.5.
                AnalogTrim_Counter = (temp_BitR(5) * 16 + temp_BitR(4) * 8 + temp_BitR(3) * 4 + temp_BitR(2) * 2 + temp_BitR(1) * 1) + temp_BitR(0) * 0.5 + 9
                ' Halving gives the label: index 0 shows "12.5pF", index 32 the lowest "4.5pF",
                ' index 31 the highest "20.25pF", and neighbouring indices within each half differ
                ' by 0.25pF.
                .Items.Add(CStr(AnalogTrim_Counter / 2) & "pF")
                ' Assigned on every pass; the selection that matters is the one left after the
                ' last item is added, which is index 0.
                .SelectedIndex = 0
            Next
        End With

        'RTC Digital trim
        With frmMain.cboRTC_DigTrim          '0 to 7
            ' The list index becomes bits 2–0 of register 11; "0ppm" appears at index 0 and at
            ' index 4, two different codes with the same label.
            .Items.Add("0ppm")
            .Items.Add("+20ppm")
            .Items.Add("+40ppm")
            .Items.Add("+60ppm")
            .Items.Add("0ppm")
            .Items.Add("-20ppm")
            .Items.Add("-40ppm")
            .Items.Add("-60ppm")
            .SelectedIndex = 0
        End With

        ' From here on, user edits run the checkers again.
        preventChk = False

        ' Defaults for btnSyncRTC_Click: also write the date block, and encode hours in 24-hour
        ' form.
        frmMain.chk_SyncDate.Checked = True
        frmMain.chk_HourFormat.Checked = True
    End Sub
    '----------------------------------------------------------------------------------------------------

    Private Function isBitOne(ByVal value As Integer) As Boolean


        Return True

    End Function
    ''' <summary>
    ''' Sets the clock from the host's local time. Seconds, minutes and hours go out in one 3-byte
    ''' call; then, if chk_SyncDate is checked, date, month, year and weekday go out in one 4-byte
    ''' call. Each block is also copied into RegVal2D rows 0–2 and 3–6 and shown through the
    ''' UpdateDisplay routines, so the form matches what was sent without reading the chip back.
    ''' </summary>
    Public Sub btnSyncRTC_Click(sender As Object, e As EventArgs)

        Dim regval_length As Byte
        Dim regval_rbytes() As Byte
        Dim tempdata_bytes() As Byte
        Dim i2c_rbytes() As Integer
        Dim i2c_rregbytes() As Integer
        Dim i As Integer
        Dim temp_RTCTime As Decimal
        Dim temp_RTCCal As Decimal

        regval_length = 1
        ' Three zero bytes, one each for seconds, minutes and hours.
        ReDim tempdata_bytes(2)
        ReDim regval_rbytes(0)
        temp_RTCTime = CInt(DateTime.Now.ToString("ss"))                                            'Sync Seconds with host PC
        ' Packs the two decimal digits as BCD: 37 seconds gives (37 \ 10) << 4 = &H30, Or (37 Mod
        ' 10) = 7, so &H37.
        tempdata_bytes(0) = (temp_RTCTime \ 10 << 4) Or (temp_RTCTime Mod 10 And &HFL)

        temp_RTCTime = CInt(DateTime.Now.ToString("mm"))                                            'Sync Minutes with host PC
        tempdata_bytes(1) = (temp_RTCTime \ 10 << 4) Or (temp_RTCTime Mod 10 And &HFL)

        ' A checked chk_HourFormat sends 24-hour time with bit 7 set, so 18 hours becomes &H10 Or
        ' &H80 Or 8 = &H98; otherwise 12-hour time is sent with bit 5 marking PM.
        If ((frmMain.chk_HourFormat.Checked = True)) Then
            temp_RTCTime = CInt(DateTime.Now.ToString("HH"))                                        'Sync Hours with host PC (24 hr)
            tempdata_bytes(2) = (temp_RTCTime \ 10 << 4) Or &H80 Or (temp_RTCTime Mod 10 And &HFL)
        Else
            temp_RTCTime = CInt(DateTime.Now.ToString("hh"))                                        'Sync Hours with host PC (12 hr)
            ' Only the exact designators "AM" and "PM" are matched; for any other text from the
            ' current culture neither branch runs and byte 2 keeps the zero from the ReDim.
            If ((DateTime.Now.ToString("tt") = "AM")) Then
                tempdata_bytes(2) = (temp_RTCTime \ 10 << 4) Or (temp_RTCTime Mod 10 And &HFL)
            ElseIf ((DateTime.Now.ToString("tt") = "PM")) Then
                ' 6 PM reads as "06" with the "hh" format and becomes &H06 Or &H20 = &H26.
                tempdata_bytes(2) = (temp_RTCTime \ 10 << 4) Or &H20 Or (temp_RTCTime Mod 10 And &HFL)
            End If
        End If
        ReDim i2c_rbytes(0)
        ' i2c_rbytes carries 0 here and 3 for the date block, the same offsets at which each block
        ' is copied into RegVal2D below.
        i2c_rbytes(0) = 0
        ' The HID call takes its data as an Integer array, so the packed bytes are copied across
        ' one by one.
        ReDim i2c_rregbytes(tempdata_bytes.Length - 1)
        For i = 0 To tempdata_bytes.Length - 1
            i2c_rregbytes(i) = tempdata_bytes(i)
        Next
        ' The address is passed doubled, shifted left by one bit, and the three bytes are handed
        ' over in a single call with length 3.
        status = HID.isilhid_writeI2C(I2CRTCaddress * 2, tempdata_bytes.Length, regval_length, i2c_rregbytes, i2c_rbytes, False)

        ' A nonzero status goes to HandleStatus, but the sub carries on: the cache and display
        ' below are updated with the sent bytes either way, and the date block is still attempted.
        If status = 0 Then
        Else
            HandleStatus()
        End If

        ' Rows 0–2 of the cache now hold the bytes just sent, so a later Write of these registers
        ' resends them.
        For i = 0 To tempdata_bytes.Length - 1
            RegVal2D(i, 0) = tempdata_bytes(i)
        Next i

        ' Each UpdateDisplay routine sets the controls, which re-raises the value handlers and
        ' rebuilds the same RegVal2D row from the controls; the checker then runs once unless
        ' preventChkReadAll is set.
        regval_rbytes(0) = RegVal2D(0, 0)               'Update seconds
        UpdateDisplay_RegRTCTimeSeconds(regval_rbytes, 0)
        regval_rbytes(0) = RegVal2D(1, 0)               'Update minutes
        UpdateDisplay_RegRTCTimeMinutes(regval_rbytes, 0)
        regval_rbytes(0) = RegVal2D(2, 0)               'Update hours
        UpdateDisplay_RegRTCTimeHours(regval_rbytes, 0)

        If frmMain.chk_SyncDate.Checked = True Then

            ' Four bytes: date, month, two-digit year and weekday, for registers 3 to 6.
            ReDim tempdata_bytes(3)
            temp_RTCCal = CInt(DateTime.Now.ToString("dd"))
            tempdata_bytes(0) = (temp_RTCCal \ 10 << 4) Or (temp_RTCCal Mod 10 And &HFL)            'Sync Date with host PC

            temp_RTCCal = CInt(DateTime.Now.ToString("MM"))
            tempdata_bytes(1) = (temp_RTCCal \ 10 << 4) Or (temp_RTCCal Mod 10 And &HFL)            'Sync Month with host PC

            temp_RTCCal = CInt(DateTime.Now.ToString("yy"))
            ' Only the last two digits of the year are sent, packed as BCD like the other fields.
            tempdata_bytes(2) = (temp_RTCCal \ 10 << 4) Or (temp_RTCCal Mod 10 And &HFL)            'Sync Year with host PC

            ' DayOfWeek counts Sunday as 0; adding 6 and taking Mod 7 moves every other day down
            ' by one and wraps Sunday to the top, so Wednesday (3) becomes 2, shown as "Day3" by
            ' the day list.
            temp_RTCCal = (DateTime.Now.DayOfWeek + 6) Mod 7
            ' For values 0–6 the Mod 10 And &HF leaves the number unchanged.
            tempdata_bytes(3) = (temp_RTCCal Mod 10 And &HFL)                                       'Sync Day of the week with host PC
            'Syncs to the day of the week, 0 = Monday, 6 = Sunday
            ReDim i2c_rbytes(0)
            ' Offset 3 lines this block up with registers 3 to 6.
            i2c_rbytes(0) = 3
            ReDim i2c_rregbytes(tempdata_bytes.Length - 1)
            For i = 0 To tempdata_bytes.Length - 1
                i2c_rregbytes(i) = tempdata_bytes(i)
            Next
            status = HID.isilhid_writeI2C(I2CRTCaddress * 2, tempdata_bytes.Length, regval_length, i2c_rregbytes, i2c_rbytes, False)

            If status = 0 Then
            Else
                HandleStatus()
            End If

            For i = 0 To tempdata_bytes.Length - 1
                ' Offset by 3 so the date bytes land in rows 3 to 6 of the cache.
                RegVal2D(i + 3, 0) = tempdata_bytes(i)
            Next i

            regval_rbytes(0) = RegVal2D(3, 0)               'Update date
            UpdateDisplay_RegRTCDate(regval_rbytes, 0)
            regval_rbytes(0) = RegVal2D(4, 0)               'Update Month
            UpdateDisplay_RegRTCMonth(regval_rbytes, 0)
            regval_rbytes(0) = RegVal2D(5, 0)              'Update Year
            UpdateDisplay_RegRTCYear(regval_rbytes, 0)
            regval_rbytes(0) = RegVal2D(6, 0)               'Update Day
            UpdateDisplay_RegRTCDay(regval_rbytes, 0)
        End If


    End Sub

    ''' <summary>
    ''' Re-encodes register 2 from the hours digits, format and AM/PM controls, and is raised by all
    ''' four. In 12-hour mode, 11 PM is (1 &lt;&lt; 4) + 1 = &amp;H11 Or &amp;H20 = &amp;H31; in
    ''' 24-hour mode, 23 is &amp;H23 Or &amp;H80 = &amp;HA3. It also copies the format into the
    ''' alarm section, which re-encodes register 14.
    ''' </summary>
    Public Sub numUpDnRTC_Hours_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 2

        'RTC Time           'Valid time is 01-12 (12hr) or 00-23 (24hr)
        regval = CByte(((CLng(frmMain.numUpDnRTC_HoursMSB.Value) And &H3L) << 4) + frmMain.numUpDnRTC_HoursLSB.Value)

        ' Besides the 24-hour flag, both AM/PM lists are disabled, because in this mode bit 5
        ' carries part of the tens digit (20–23) rather than PM.
        If frmMain.cboRTC_HoursFormat.SelectedIndex = 1 Then        'Check for 24hr
            regval = regval Or &H80                                 'Set bit 7 to 1 for 24hr mode
            frmMain.cboRTC_HoursAmPm.Enabled = False
            frmMain.cboAlarm_HoursAmPm.Enabled = False
        Else
            ' Any index other than 1, including -1 before a selection exists, is forced to 0; that
            ' change re-raises this handler, which then encodes in 12-hour form.
            frmMain.cboRTC_HoursFormat.SelectedIndex = 0            'Prevent illegal option (not 0/1)
            frmMain.cboRTC_HoursAmPm.Enabled = True
            frmMain.cboAlarm_HoursAmPm.Enabled = True
            If frmMain.cboRTC_HoursAmPm.SelectedIndex = 1 Then      'Check for PM
                regval = regval Or &H20                             'Set bit 7 to 0 and bit 5 to 1 for PM in 12hr mode
            End If
        End If
        ' The checker only warns; the byte is stored on the next line whether or not it passes.
        If preventChk = False Then RTCHoursChecker()
        RegVal2D(index, 0) = regval                                 'Update the regval for bank 1

        ' The alarm format list is enabled around the copy and disabled again; the assignment
        ' raises numUpDnAlarm_Hours_ValueChanged, which re-encodes register 14 for the new format.
        frmMain.cboAlarm_HoursFormat.Enabled = True
        frmMain.cboAlarm_HoursFormat.SelectedIndex = frmMain.cboRTC_HoursFormat.SelectedIndex
        frmMain.cboAlarm_HoursFormat.Enabled = False

    End Sub

    ''' <summary>
    ''' Shows a message box when the hours controls hold a units digit above 9 or an hour out of
    ''' range for the selected format; it changes no state and returns nothing. It does nothing
    ''' while preventChkReadAll is set.
    ''' </summary>
    Public Function RTCHoursChecker()

        Dim RTCHours As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnRTC_HoursLSB.Value < 10 Then
                ' The packed tens and units value goes through hexpad, and the result is compared
                ' below against decimal limits; this step is skipped when the units digit is above
                ' 9.
                RTCHours = hexpad(((CLng(frmMain.numUpDnRTC_HoursMSB.Value) And &H3L) << 4) + frmMain.numUpDnRTC_HoursLSB.Value, 11)
            End If
            ' The units test comes first, so the zero that RTCHours keeps when hexpad is skipped
            ' never reaches the range tests below.
            If frmMain.numUpDnRTC_HoursLSB.Value > 9 Then
                MsgBox("Invalid character indentified in RTC Hours.")
            ElseIf (frmMain.cboRTC_HoursFormat.SelectedIndex = 0) AndAlso ((CInt(RTCHours) > 12) OrElse (RTCHours = 0)) Then
                MsgBox("Invalid RTC Hours Entered. Please check the format before proceeding. " & RTCHours & " hours in 12 hour format identified")
            ElseIf (frmMain.cboRTC_HoursFormat.SelectedIndex = 1) AndAlso (CInt(RTCHours) > 23) Then           'Check for 24hr
                MsgBox("Invalid RTC Hours Entered. Please check the format before proceeding. " & RTCHours & " hours in 24 hour format identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the cached hours byte to the chip. The row comes from the index getControlIndex
    ''' returns for the button, so WriteAllRTCReg passes frmMain.btnWrite2 as sender. Nothing is
    ''' re-validated: the byte goes out even if the checker warned.
    ''' </summary>
    Public Sub btnWrite2_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        ' The register index i and the cached byte are the only arguments that differ between
        ' registers; the rest are the same for every write in this module.
        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads one byte from register 2, caches it in RegVal2D and unpacks it into the RTC hours
    ''' controls.
    ''' </summary>
    Public Sub btnRead2_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        ' One byte is read at the register given by the button's index, cast to a Byte array; only
        ' element 0 is used.
        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        ' The raw byte is cached first, but the control changes made by the display update
        ' re-raise the value handlers, which rebuild this row from the controls.
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCTimeHours(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Unpacks an hours byte into the RTC hours controls. None of the UpdateDisplay routines use
    ''' their index argument; each reads only data_bytes(0).
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCTimeHours(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        ' preventChk keeps the handlers raised by each assignment from checking a half-updated set
        ' of controls; the checker runs once at the end instead.
        preventChk = True
        ' The format is set first because it decides how many bits of the tens digit are taken
        ' below and how the hours handler encodes.
        frmMain.cboRTC_HoursFormat.SelectedIndex = (regval_hex >> 7) And &H1             'bit 7, 12hr = 0, 24hr = 1
        frmMain.cboRTC_HoursAmPm.SelectedIndex = (regval_hex >> 5) And &H1              'bit5, For 12hr, 0 = AM, 1 = PM
        frmMain.numUpDnRTC_HoursLSB.Value = regval_hex And &HF                          'bit0 to 3
        If frmMain.cboRTC_HoursFormat.SelectedIndex = 1 Then
            ' For the byte &HA3, bit 7 selects 24hr and (&HA3 >> 4) And 3 = 2 is the tens digit,
            ' giving 23.
            frmMain.numUpDnRTC_HoursMSB.Value = (regval_hex >> 4) And &H3              'bit5 to 4, 24hrs format, bit 5 will be holding a value
        Else
            ' For the byte &H31, bit 5 selects PM and (&H31 >> 4) And 1 = 1 is the tens digit,
            ' giving 11 PM.
            frmMain.numUpDnRTC_HoursMSB.Value = (regval_hex >> 4) And &H1              'bit 5 to 4, 12hrs format, bit 5 will always be at value 0
        End If

        preventChk = False
        ' Runs after preventChk is cleared; it still stays silent when preventChkReadAll is set by
        ' a bulk read or by UpdateDisplay_RTCReg.
        RTCHoursChecker()
    End Sub

    ''' <summary>
    ''' Re-encodes register 1 from the minutes digits, tens in bits 6–4 and units in bits 3–0, so 45
    ''' minutes becomes &amp;H45.
    ''' </summary>
    Public Sub numUpDnRTC_Minutes_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 1

        'RTC Time           'Valid time is 00-59
        regval = CByte(((CLng(frmMain.numUpDnRTC_MinutesMSB.Value) And &H7L) << 4) + frmMain.numUpDnRTC_MinutesLSB.Value)

        If preventChk = False Then RTCMinutesChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Shows a message box when the minutes units digit is above 9 or the value is above 59; as in
    ''' RTCHoursChecker, the units test comes first.
    ''' </summary>
    Public Function RTCMinutesChecker()
        Dim RTCMin As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnRTC_MinutesLSB.Value < 10 Then
                RTCMin = hexpad(((CLng(frmMain.numUpDnRTC_MinutesMSB.Value) And &H7L) << 4) + frmMain.numUpDnRTC_MinutesLSB.Value, 11)
            End If
            If frmMain.numUpDnRTC_MinutesLSB.Value > 9 Then
                MsgBox("Invalid character indentified in RTC Minutes.")
            ElseIf (RTCMin > 59) Then
                MsgBox("Invalid RTC Minutes Entered. Please check the format before proceeding. " & RTCMin & " minutes identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends RegVal2D row 1, the minutes byte, then pauses with Sleep(10).
    ''' </summary>
    Public Sub btnWrite1_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 1 into the cache and the minutes controls.
    ''' </summary>
    Public Sub btnRead1_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCTimeMinutes(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Units come from bits 3–0 and tens from bits 6–4; bit 7 is not shown, so it is lost from the
    ''' cache whenever a handler rebuilds row 1 from the controls.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCTimeMinutes(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.numUpDnRTC_MinutesLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnRTC_MinutesMSB.Value = (regval_hex >> 4) And &H7      'bit6 to 4

        preventChk = False
        RTCMinutesChecker()
    End Sub

    ''' <summary>
    ''' Same scheme as minutes, for register 0: tens in bits 6–4, units in bits 3–0.
    ''' </summary>
    Public Sub numUpDnRTC_Seconds_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 0

        'RTC Time           'Valid time is 00-59
        regval = CByte(((CLng(frmMain.numUpDnRTC_SecondsMSB.Value) And &H7L) << 4) + frmMain.numUpDnRTC_SecondsLSB.Value)

        If preventChk = False Then RTCSecondsChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Shows a message box when the seconds units digit is above 9 or the value is above 59.
    ''' </summary>
    Public Function RTCSecondsChecker()
        Dim RTCSec As Byte

        If preventChkReadAll = False Then
            If frmMain.numUpDnRTC_SecondsLSB.Value < 10 Then
                RTCSec = hexpad(((CLng(frmMain.numUpDnRTC_SecondsMSB.Value) And &H7L) << 4) + frmMain.numUpDnRTC_SecondsLSB.Value, 11)
            End If
            If frmMain.numUpDnRTC_SecondsLSB.Value > 9 Then
                MsgBox("Invalid character indentified in RTC Seconds.")
            ElseIf (RTCSec > 59) Then
                MsgBox("Invalid RTC Seconds Entered. Please check the format before proceeding. " & RTCSec & " seconds identified")
            End If
        End If
    End Function


    ''' <summary>
    ''' Sends the cached seconds byte, row 0; WriteAllRTCReg starts with this register.
    ''' </summary>
    Public Sub btnWrite0_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 0 into the cache and the seconds controls; ReadAllRTCReg starts here.
    ''' </summary>
    Public Sub btnRead0_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCTimeSeconds(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Both assignments run under preventChk, so the checker sees only the finished pair of digits.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCTimeSeconds(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.numUpDnRTC_SecondsLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnRTC_SecondsMSB.Value = (regval_hex >> 4) And &H7      'bit6 to 4

        preventChk = False
        RTCSecondsChecker()
    End Sub

    ''' <summary>
    ''' Register 3 holds the date with tens in bits 5–4, so the tens digit can be at most 3; 31
    ''' becomes &amp;H31.
    ''' </summary>
    Public Sub numUpDnRTC_Date_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 3
        'RTC Date           'Valid date is 01-31
        regval = CByte(((CLng(frmMain.numUpDnRTC_DateMSB.Value) And &H3L) << 4) + frmMain.numUpDnRTC_DateLSB.Value)

        If preventChk = False Then RTCDateChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Accepts dates 1 to 31 whatever the month; a zero date or a units digit above 9 is reported.
    ''' </summary>
    Public Function RTCDateChecker()
        Dim RTCDate As Byte

        If preventChkReadAll = False Then
            If frmMain.numUpDnRTC_DateLSB.Value < 10 Then
                RTCDate = hexpad(((CLng(frmMain.numUpDnRTC_DateMSB.Value) And &H3L) << 4) + frmMain.numUpDnRTC_DateLSB.Value, 11)
            End If
            If frmMain.numUpDnRTC_DateLSB.Value > 9 Then
                MsgBox("Invalid character indentified in RTC Date.")
            ElseIf (CInt(RTCDate) > 31) OrElse (RTCDate = 0) Then
                MsgBox("Invalid RTC Date Entered. Please check the format before proceeding. " & RTCDate & " date identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends RegVal2D row 3, the date byte.
    ''' </summary>
    Public Sub btnWrite3_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 3 into the cache and the date controls.
    ''' </summary>
    Public Sub btnRead3_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCDate(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Tens come from bits 5–4 only, so bits 7–6 of the read byte are not shown.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCDate(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.numUpDnRTC_DateLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnRTC_DateMSB.Value = (regval_hex >> 4) And &H3      'bit5 to 4

        preventChk = False
        RTCDateChecker()
    End Sub

    ''' <summary>
    ''' Register 4 holds the month with a single tens bit, bit 4: 12 is &amp;H12 and 9 is &amp;H09.
    ''' </summary>
    Public Sub numUpDnRTC_Month_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 4

        'RTC Month           'Valid month is 01-12
        regval = CByte(((CLng(frmMain.numUpDnRTC_MonthMSB.Value) And &H1L) << 4) + frmMain.numUpDnRTC_MonthLSB.Value)

        If preventChk = False Then RTCMonthChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Accepts months 1 to 12; zero or a units digit above 9 is reported.
    ''' </summary>
    Public Function RTCMonthChecker()
        Dim RTCMonth As Byte

        If preventChkReadAll = False Then
            If frmMain.numUpDnRTC_MonthLSB.Value < 10 Then
                RTCMonth = hexpad(((CLng(frmMain.numUpDnRTC_MonthMSB.Value) And &H1L) << 4) + frmMain.numUpDnRTC_MonthLSB.Value, 11)
            End If
            If frmMain.numUpDnRTC_MonthLSB.Value > 9 Then
                MsgBox("Invalid character indentified in RTC Month.")
            ElseIf (CInt(RTCMonth) > 12) OrElse (RTCMonth = 0) Then
                MsgBox("Invalid RTC Month Entered. Please check the format before proceeding. " & RTCMonth & " month identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends RegVal2D row 4, the month byte.
    ''' </summary>
    Public Sub btnWrite4_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 4 into the cache and the month controls.
    ''' </summary>
    Public Sub btnRead4_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCMonth(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Bit 4 alone is the tens digit; the top three bits of the read byte are not shown.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCMonth(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.numUpDnRTC_MonthLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnRTC_MonthMSB.Value = (regval_hex >> 4) And &H1      'bit4

        preventChk = False
        RTCMonthChecker()
    End Sub


    ''' <summary>
    ''' Register 5 holds the two-digit year with the whole upper four bits as the tens digit, so 47
    ''' becomes &amp;H47.
    ''' </summary>
    Public Sub numUpDnRTC_Year_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 5

        'RTC Year           'Valid year is 00-99
        regval = CByte(((CLng(frmMain.numUpDnRTC_YearMSB.Value) And &HFL) << 4) + frmMain.numUpDnRTC_YearLSB.Value)

        If preventChk = False Then RTCYearChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Only checks that both digits are 0–9; every year from 00 to 99 passes.
    ''' </summary>
    Public Function RTCYearChecker()
        Dim RTCYear As Byte
        If preventChkReadAll = False Then
            If (frmMain.numUpDnRTC_YearLSB.Value < 10) AndAlso (frmMain.numUpDnRTC_YearMSB.Value < 10) Then
                RTCYear = hexpad(((CLng(frmMain.numUpDnRTC_YearMSB.Value) And &HFL) << 4) + frmMain.numUpDnRTC_YearLSB.Value, 11)
            End If
            If (frmMain.numUpDnRTC_YearLSB.Value > 9) OrElse (frmMain.numUpDnRTC_YearMSB.Value > 9) Then
                MsgBox("Invalid character indentified in RTC Year.")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends RegVal2D row 5, the year byte.
    ''' </summary>
    Public Sub btnWrite5_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 5 into the cache and the year controls.
    ''' </summary>
    Public Sub btnRead5_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCYear(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Uses all eight bits: the upper four bits go to tens, the lower four to units.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCYear(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.numUpDnRTC_YearLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnRTC_YearMSB.Value = (regval_hex >> 4) And &HF      'bit7 to 4

        preventChk = False
        RTCYearChecker()
    End Sub
    ''' <summary>
    ''' Stores the day list index unmasked as register 6, so "Day1" is 0 and "Invalid" is 7.
    ''' </summary>
    Public Sub cboRTC_Day_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 6
        regval = frmMain.cboRTC_DateDay.SelectedIndex

        If preventChk = False Then RTCDayChecker()
        RegVal2D(index, 0) = regval                                     'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Rejects only index 7, the "Invalid" entry.
    ''' </summary>
    Public Function RTCDayChecker()

        If preventChkReadAll = False Then
            If frmMain.cboRTC_DateDay.SelectedIndex > 6 Then
                MsgBox("Invalid RTC Day identified ")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends RegVal2D row 6, the weekday byte.
    ''' </summary>
    Public Sub btnWrite6_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 6 into the cache and the RTC day list.
    ''' </summary>
    Public Sub btnRead6_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCDay(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Keeps bits 2–0, so a read value of 7 selects "Invalid" and any higher bits are dropped.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCDay(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.cboRTC_DateDay.SelectedIndex = regval_hex And &H7

        preventChk = False
        RTCDayChecker()
    End Sub

    ''' <summary>
    ''' Rebuilds register 7 from all six setup lists, index 1 of each setting one bit; AutoRst and
    ''' Write at "Enable" with the rest at index 0 gives &amp;H80 Or &amp;H10 = &amp;H90. Bits 5 and
    ''' 3 are always 0 in the result, and unlike the clock fields there is no preventChk test and no
    ''' checker.
    ''' </summary>
    Public Sub cboRTC_Setup_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 7
        regval = &H0

        If (frmMain.cboRTC_AutoRst.SelectedIndex = 1) Then 'Enable
            regval = regval Or &H80                     'Bit 7 for AutoRst
        End If

        If (frmMain.cboRTC_XTOSC.SelectedIndex = 1) Then 'Disable
            regval = regval Or &H40                     'Bit 6 for XTOSCB
        End If

        If (frmMain.cboRTC_Write.SelectedIndex = 1) Then 'Enable
            regval = regval Or &H10                     'Bit 4 for WRTC
        End If

        If (frmMain.cboRTC_Alarm.SelectedIndex = 1) Then 'Enable
            regval = regval Or &H4                     'Bit 2 for ALMx
        End If

        If (frmMain.cboRTC_Battery.SelectedIndex = 1) Then 'Enable
            regval = regval Or &H2                     'Bit 1 for BLF
        End If

        If (frmMain.cboRTC_Failure.SelectedIndex = 1) Then 'Enable
            regval = regval Or &H1                     'Bit 0 for PFR
        End If

        RegVal2D(index, 0) = regval

    End Sub

    ''' <summary>
    ''' Sends the setup byte, row 7.
    ''' </summary>
    Public Sub btnWrite7_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 7 and selects the six setup lists from its bits.
    ''' </summary>
    Public Sub btnRead7_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCSetup(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' No preventChk is needed because no checker is involved. Each assignment re-raises
    ''' cboRTC_Setup_SelectedIndexChanged, which rebuilds row 7 from all six lists, so if any
    ''' selection changes, bits 5 and 3 of the read byte are cleared in the cache.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCSetup(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.cboRTC_AutoRst.SelectedIndex = (regval_hex >> 7) And &H1                    'bit 7
        frmMain.cboRTC_XTOSC.SelectedIndex = (regval_hex >> 6) And &H1                      'bit 6
        frmMain.cboRTC_Write.SelectedIndex = (regval_hex >> 4) And &H1                          'bit4
        frmMain.cboRTC_Alarm.SelectedIndex = (regval_hex >> 2) And &H1                          'bit2
        frmMain.cboRTC_Battery.SelectedIndex = (regval_hex >> 1) And &H1                    'bit 1
        frmMain.cboRTC_Failure.SelectedIndex = regval_hex And &H1                             'bit0

    End Sub


    ''' <summary>
    ''' Rebuilds register 8: flag bits 7–4 from four lists and the Fout index in bits 3–0. Periodic
    ''' mode, alarm function and FoutIRQ enabled with 1Hz (index 10) give &amp;H80 Or &amp;H40 Or
    ''' &amp;H10 Or &amp;HA = &amp;HDA.
    ''' </summary>
    Public Sub cboRTC_Interrupt_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 8
        regval = &H0

        If (frmMain.cboRTC_IntMode.SelectedIndex = 1) Then '1 - periodic interrupt alarm
            regval = regval Or &H80                                         'bit 7
        End If

        If (frmMain.cboRTC_AlarmFunction.SelectedIndex = 1) Then 'enable
            regval = regval Or &H40                                           'bit 6
        End If

        If (frmMain.cboRTC_LPMode.SelectedIndex = 1) Then '1 - Reduced osc bias
            regval = regval Or &H20                                  'bit 5
        End If

        If (frmMain.cboRTC_FoutIRQ.SelectedIndex = 1) Then 'enable
            regval = regval Or &H10                                  'bit 4
        End If

        ' With no Fout item selected (index -1, as happens during setup before that list is
        ' filled), And &HF yields &HF; once an item is selected the index 0–15 maps directly.
        regval = regval Or (frmMain.cboRTC_Fout.SelectedIndex And &HF)               'bit3-bit 0

        RegVal2D(index, 0) = regval

    End Sub

    ''' <summary>
    ''' Sends the interrupt byte, row 8.
    ''' </summary>
    Public Sub btnWrite8_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 8 and selects the interrupt lists from it.
    ''' </summary>
    Public Sub btnRead8_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCInterrupt(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' The low four bits select the Fout entry; their 16 possible values match the 16 list entries
    ''' one for one.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCInterrupt(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.cboRTC_IntMode.SelectedIndex = (regval_hex >> 7) And &H1                'bit7
        frmMain.cboRTC_AlarmFunction.SelectedIndex = (regval_hex >> 6) And &H1          'bit6
        frmMain.cboRTC_LPMode.SelectedIndex = (regval_hex >> 5) And &H1                 'bit5
        frmMain.cboRTC_FoutIRQ.SelectedIndex = (regval_hex >> 4) And &H1                'bit4
        frmMain.cboRTC_Fout.SelectedIndex = regval_hex And &HF                          'bit3-0

    End Sub

    ''' <summary>
    ''' Rebuilds register 10 from both trim lists; battery index 2 with analog index 32 gives (2
    ''' &lt;&lt; 6) Or 32 = &amp;HA0.
    ''' </summary>
    Public Sub cboRTC_AnaTrim_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 10
        regval = &H0

        ' The And &HC0 keeps the shifted battery index out of the analog field in bits 5–0.
        regval = regval Or ((frmMain.cboRTC_BattAnaTrim.SelectedIndex << 6) And &HC0)
        ' The analog list index is the raw 6-bit field; the labels built in RTCsetup translate it
        ' into capacitance.
        regval = regval Or (frmMain.cboRTC_AnaTrim.SelectedIndex And &H3F)

        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Sends the trim byte, row 10.
    ''' </summary>
    Public Sub btnWrite10_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 10 and selects both trim lists from it.
    ''' </summary>
    Public Sub btnRead10_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCAnaTrim(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' The 2-bit and 6-bit fields always have matching entries among the 4 battery and 64 analog
    ''' items.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCAnaTrim(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.cboRTC_BattAnaTrim.SelectedIndex = ((regval_hex >> 6) And &H3)
        frmMain.cboRTC_AnaTrim.SelectedIndex = (regval_hex And &H3F)

    End Sub

    ''' <summary>
    ''' Only bits 2–0 of register 11 carry the list index; the upper five bits are always written as
    ''' 0.
    ''' </summary>
    Public Sub cboRTC_DigTrim_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 11
        regval = &H0

        regval = regval Or (frmMain.cboRTC_DigTrim.SelectedIndex And &H7)

        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Sends the digital trim byte, row 11.
    ''' </summary>
    Public Sub btnWrite11_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 11 and selects the digital trim list from it.
    ''' </summary>
    Public Sub btnRead11_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCDigTrim(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' The upper bits of the read byte are ignored, and if the selection changes the handler
    ''' rewrites row 11 with them cleared.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCDigTrim(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.cboRTC_DigTrim.SelectedIndex = (regval_hex And &H7)

    End Sub

    ''' <summary>
    ''' Register 12 holds the alarm seconds in BCD like register 0 plus the enable list in bit 7; 45
    ''' seconds enabled is &amp;H45 Or &amp;H80 = &amp;HC5.
    ''' </summary>
    Public Sub numUpDnAlarm_Seconds_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 12
        ' Assigned from a Long expression; the enable bit is ORed in afterwards.
        regval = ((CLng(frmMain.numUpDnAlarm_SecondsMSB.Value) And &H7L) << 4) + frmMain.numUpDnAlarm_SecondsLSB.Value

        'Bit 7 enables the alarm
        regval = regval Or ((frmMain.cboEN_AlarmSeconds.SelectedIndex << 7) And &H80)

        If preventChk = False Then AlarmSecondsChecker()
        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Same rules as RTCSecondsChecker, applied to the alarm controls; the enable flag plays no
    ''' part.
    ''' </summary>
    Public Function AlarmSecondsChecker()

        Dim AlarmSec As Byte


        If preventChkReadAll = False Then
            If frmMain.numUpDnAlarm_SecondsLSB.Value < 10 Then
                AlarmSec = hexpad(((CLng(frmMain.numUpDnAlarm_SecondsMSB.Value) And &H7L) << 4) + frmMain.numUpDnAlarm_SecondsLSB.Value, 11)
            End If
            If frmMain.numUpDnAlarm_SecondsLSB.Value > 9 Then
                MsgBox("Invalid character indentified in Alarm Seconds.")
            ElseIf (AlarmSec > 59) Then
                MsgBox("Invalid Alarm Seconds Entered. Please check the format before proceeding. " & AlarmSec & " seconds identified")
            End If
        End If

    End Function

    ''' <summary>
    ''' Sends the alarm seconds byte, row 12.
    ''' </summary>
    Public Sub btnWrite12_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 12 into the cache and the alarm seconds controls.
    ''' </summary>
    Public Sub btnRead12_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_AlarmTimeSeconds(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Bit 7 selects the enable list and bits 6–4 and 3–0 the digits; all three assignments run
    ''' under preventChk.
    ''' </summary>
    Public Sub UpdateDisplay_AlarmTimeSeconds(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True
        frmMain.cboEN_AlarmSeconds.SelectedIndex = (regval_hex >> 7) And &H1             'bit7
        frmMain.numUpDnAlarm_SecondsLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnAlarm_SecondsMSB.Value = (regval_hex >> 4) And &H7      'bit6 to 4

        preventChk = False
        AlarmSecondsChecker()
    End Sub

    ''' <summary>
    ''' Register 13 holds the alarm minutes as BCD with the enable list in bit 7; 30 minutes enabled
    ''' is &amp;HB0.
    ''' </summary>
    Public Sub numUpDnAlarm_Minutes_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 13
        regval = ((CLng(frmMain.numUpDnAlarm_MinutesMSB.Value) And &H7L) << 4) + frmMain.numUpDnAlarm_MinutesLSB.Value

        'Bit 7 enables the alarm
        regval = regval Or ((frmMain.cboEN_AlarmMinutes.SelectedIndex << 7) And &H80)

        If preventChk = False Then AlarmMinutesChecker()
        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Shows a message box when the alarm minutes units digit is above 9 or the value is above 59.
    ''' </summary>
    Public Function AlarmMinutesChecker()
        Dim AlarmMin As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnAlarm_MinutesLSB.Value < 10 Then
                AlarmMin = hexpad(((CLng(frmMain.numUpDnAlarm_MinutesMSB.Value) And &H7L) << 4) + frmMain.numUpDnAlarm_MinutesLSB.Value, 11)
            End If
            If frmMain.numUpDnAlarm_MinutesLSB.Value > 9 Then
                MsgBox("Invalid character indentified in Alarm Minutes.")
            ElseIf (AlarmMin > 59) Then
                MsgBox("Invalid Alarm Minutes Entered. Please check the format before proceeding. " & AlarmMin & " Minutes identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the alarm minutes byte, row 13.
    ''' </summary>
    Public Sub btnWrite13_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 13 into the cache and the alarm minutes controls.
    ''' </summary>
    Public Sub btnRead13_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_AlarmTimeMinutes(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Enable flag from bit 7, digits from bits 6–4 and 3–0, all under preventChk so the checker
    ''' runs once at the end.
    ''' </summary>
    Public Sub UpdateDisplay_AlarmTimeMinutes(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True

        frmMain.cboEN_AlarmMinutes.SelectedIndex = (regval_hex >> 7) And &H1             'bit7
        frmMain.numUpDnAlarm_MinutesLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnAlarm_MinutesMSB.Value = (regval_hex >> 4) And &H7      'bit6 to 4

        preventChk = False
        AlarmMinutesChecker()
    End Sub
    ''' <summary>
    ''' Register 14 holds alarm hours as BCD, PM in bit 5 in 12-hour mode and the enable list in bit
    ''' 7. With no format bit, the 12/24 choice comes from cboAlarm_HoursFormat, which follows the
    ''' RTC hours format. 11 PM enabled in 12-hour mode gives &amp;H11 Or &amp;H20 Or &amp;H80 =
    ''' &amp;HB1.
    ''' </summary>
    Public Sub numUpDnAlarm_Hours_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 14
        ' The format list is disabled again on every call.
        frmMain.cboAlarm_HoursFormat.Enabled = False
        regval = ((CLng(frmMain.numUpDnAlarm_HoursMSB.Value) And &H3L) << 4) + frmMain.numUpDnAlarm_HoursLSB.Value

        ' In 24-hour mode the AM/PM list is ignored and bit 5 can carry part of the tens digit.
        If frmMain.cboAlarm_HoursFormat.SelectedIndex = 0 Then        'Check for 12hr
            If frmMain.cboAlarm_HoursAmPm.SelectedIndex = 1 Then      'Check for PM
                regval = regval Or &H20                             'Set bit 5 to 1 for PM in 12hr mode
            End If
        End If

        'Valid time is 01-12 (12hr) or 00-23 (24hr), bit 7 enables the alarm
        regval = regval Or ((frmMain.cboEN_AlarmHours.SelectedIndex << 7) And &H80)

        If preventChk = False Then AlarmHoursChecker()
        RegVal2D(index, 0) = regval                                 'Update the regval for bank 1

    End Sub

    ''' <summary>
    ''' Same checks as RTCHoursChecker on the alarm digits, with the copied alarm format choosing
    ''' between 1–12 and 0–23.
    ''' </summary>
    Public Function AlarmHoursChecker()
        Dim RTCHours As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnAlarm_HoursLSB.Value < 10 Then
                RTCHours = hexpad(((CLng(frmMain.numUpDnAlarm_HoursMSB.Value) And &H3L) << 4) + frmMain.numUpDnAlarm_HoursLSB.Value, 11)
            End If
            If frmMain.numUpDnAlarm_HoursLSB.Value > 9 Then
                MsgBox("Invalid character indentified in Alarm Hours.")
            ElseIf (frmMain.cboAlarm_HoursFormat.SelectedIndex = 0) AndAlso ((CInt(RTCHours) > 12) OrElse (RTCHours = 0)) Then
                MsgBox("Invalid Alarm Hours Entered. Please check the format before proceeding. " & RTCHours & " hours in 12 hour format identified")
            ElseIf (frmMain.cboAlarm_HoursFormat.SelectedIndex = 1) AndAlso (CInt(RTCHours) > 23) Then           'Check for 24hr
                MsgBox("Invalid Alarm Hours Entered. Please check the format before proceeding. " & RTCHours & " hours in 24 hour format identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the alarm hours byte, row 14.
    ''' </summary>
    Public Sub btnWrite14_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 14 into the cache and the alarm hours controls.
    ''' </summary>
    Public Sub btnRead14_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegAlarmTimeHours(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' The format is not in this byte, so the tens width depends on cboAlarm_HoursFormat already
    ''' matching register 2; both bulk routines handle register 2 before register 14.
    ''' </summary>
    Public Sub UpdateDisplay_RegAlarmTimeHours(ByVal data_bytes() As Byte, ByVal index As Integer)

        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True

        frmMain.cboEN_AlarmHours.SelectedIndex = (regval_hex >> 7) And &H1            'bit7
        frmMain.cboAlarm_HoursAmPm.SelectedIndex = (regval_hex >> 5) And &H1          'bit5
        frmMain.numUpDnAlarm_HoursLSB.Value = regval_hex And &HF                     'bit0 to 3
        ' 24-hour takes tens from bits 5–4; 12-hour takes tens from bit 4 only, as bit 5 is the PM
        ' flag read above.
        If frmMain.cboAlarm_HoursFormat.SelectedIndex = 1 Then
            frmMain.numUpDnAlarm_HoursMSB.Value = (regval_hex >> 4) And &H3      'bit5 to 4
        Else
            frmMain.numUpDnAlarm_HoursMSB.Value = (regval_hex >> 4) And &H1      'bit4
        End If

        preventChk = False
        AlarmHoursChecker()
    End Sub

    ''' <summary>
    ''' Register 15 holds the alarm date as BCD with tens in bits 5–4 and the enable list in bit 7.
    ''' </summary>
    Public Sub numUpDnAlarm_Date_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 15

        'Alarm Date           'Valid date is 01-31
        regval = ((CLng(frmMain.numUpDnAlarm_DateMSB.Value) And &H3L) << 4) + frmMain.numUpDnAlarm_DateLSB.Value

        'Bit 7 enables the alarm
        regval = regval Or ((frmMain.cboEN_AlarmDate.SelectedIndex << 7) And &H80)

        If preventChk = False Then AlarmDateChecker()
        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Accepts alarm dates 1 to 31; zero or a units digit above 9 is reported.
    ''' </summary>
    Public Function AlarmDateChecker()
        Dim AlarmDate As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnAlarm_DateLSB.Value < 10 Then
                AlarmDate = hexpad(((CLng(frmMain.numUpDnAlarm_DateMSB.Value) And &H3L) << 4) + frmMain.numUpDnAlarm_DateLSB.Value, 11)
            End If
            If frmMain.numUpDnAlarm_DateLSB.Value > 9 Then
                MsgBox("Invalid character indentified in Alarm Date.")
            ElseIf (CInt(AlarmDate) > 31) OrElse (AlarmDate = 0) Then
                MsgBox("Invalid Alarm Date Entered. Please check the format before proceeding. " & AlarmDate & " date identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the alarm date byte, row 15.
    ''' </summary>
    Public Sub btnWrite15_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 15 into the cache and the alarm date controls.
    ''' </summary>
    Public Sub btnRead15_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegAlarmDate(regval_bytes, index)
        Sleep(10)

    End Sub


    ''' <summary>
    ''' Enable flag from bit 7, tens from bits 5–4, units from bits 3–0.
    ''' </summary>
    Public Sub UpdateDisplay_RegAlarmDate(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True

        frmMain.cboEN_AlarmDate.SelectedIndex = (regval_hex >> 7) And &H1             'bit7
        frmMain.numUpDnAlarm_DateLSB.Value = regval_hex And &HF             'bit0 to 3
        frmMain.numUpDnAlarm_DateMSB.Value = (regval_hex >> 4) And &H3      'bit5 to 4

        preventChk = False
        AlarmDateChecker()
    End Sub

    ''' <summary>
    ''' Register 16 holds the alarm month with a single tens bit (bit 4) and the enable list in bit
    ''' 7; month 12 enabled is &amp;H12 Or &amp;H80 = &amp;H92.
    ''' </summary>
    Public Sub numUpDnAlarm_Month_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 16

        'Alarm Month           'Valid month is 01-12
        regval = ((CLng(frmMain.numUpDnAlarm_MonthMSB.Value) And &H1L) << 4) + frmMain.numUpDnAlarm_MonthLSB.Value

        'Bit 7 enables the alarm
        regval = regval Or ((frmMain.cboEN_AlarmMonth.SelectedIndex << 7) And &H80)


        If preventChk = False Then AlarmMonthChecker()

        RegVal2D(index, 0) = regval

    End Sub

    ''' <summary>
    ''' Accepts alarm months 1 to 12; zero or a units digit above 9 is reported.
    ''' </summary>
    Public Function AlarmMonthChecker()
        Dim AlarmMonth As Byte
        If preventChkReadAll = False Then
            If frmMain.numUpDnAlarm_MonthLSB.Value < 10 Then
                AlarmMonth = hexpad(((CLng(frmMain.numUpDnAlarm_MonthMSB.Value) And &H1L) << 4) + frmMain.numUpDnAlarm_MonthLSB.Value, 11)
            End If
            If frmMain.numUpDnAlarm_MonthLSB.Value > 9 Then
                MsgBox("Invalid character indentified in Alarm Month.")
            ElseIf (CInt(AlarmMonth) > 12) OrElse (AlarmMonth = 0) Then
                MsgBox("Invalid Alarm Month Entered. Please check the format before proceeding. " & AlarmMonth & " month identified")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the alarm month byte, row 16.
    ''' </summary>
    Public Sub btnWrite16_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 16 into the cache and the alarm month controls.
    ''' </summary>
    Public Sub btnRead16_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegAlarmMonth(regval_bytes, index)
        Sleep(10)

    End Sub


    ''' <summary>
    ''' Enable flag from bit 7, the single tens bit from bit 4, units from bits 3–0.
    ''' </summary>
    Public Sub UpdateDisplay_RegAlarmMonth(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True

        frmMain.cboEN_AlarmMonth.SelectedIndex = (regval_hex >> 7) And &H1             'bit7
        frmMain.numUpDnAlarm_MonthLSB.Value = regval_hex And &HF                      'bit0 to 3
        frmMain.numUpDnAlarm_MonthMSB.Value = (regval_hex >> 4) And &H1               'bit4

        preventChk = False

        AlarmMonthChecker()
    End Sub

    ''' <summary>
    ''' Register 17 holds the day list index in bits 2–0 and the enable list in bit 7, so "Day3"
    ''' (index 2) enabled is &amp;H82.
    ''' </summary>
    Public Sub cboAlarm_Day_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim regval As Byte
        Dim index As Integer

        index = 17
        regval = frmMain.cboAlarm_DateDay.SelectedIndex And &H7

        regval = regval Or ((frmMain.cboEN_AlarmDay.SelectedIndex << 7) And &H80)

        If preventChk = False Then AlarmDayChecker()
        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Rejects only the "Invalid" entry, index 7.
    ''' </summary>
    Public Function AlarmDayChecker()

        If preventChkReadAll = False Then
            If frmMain.cboAlarm_DateDay.SelectedIndex > 6 Then
                MsgBox("Invalid Alarm Day code identified ")
            End If
        End If
    End Function

    ''' <summary>
    ''' Sends the alarm day byte, row 17.
    ''' </summary>
    Public Sub btnWrite17_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Reads register 17 into the cache and the alarm day lists.
    ''' </summary>
    Public Sub btnRead17_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegAlarmDay(regval_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Bit 7 selects the enable list and bits 2–0 the day; bits 6–3 of the read byte are not shown.
    ''' </summary>
    Public Sub UpdateDisplay_RegAlarmDay(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte

        ChrByte = data_bytes
        regval_hex = ChrByte(0)
        preventChk = True

        frmMain.cboEN_AlarmDay.SelectedIndex = (regval_hex >> 7) And &H1             'bit7
        frmMain.cboAlarm_DateDay.SelectedIndex = regval_hex And &H7

        preventChk = False

        AlarmDayChecker()
    End Sub


    ''' <summary>
    ''' Register 18 takes the low eight bits of the spin box value: 300 would store 300 And &amp;HFF
    ''' = 44.
    ''' </summary>
    Public Sub numUpDnRTC_UserReg1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

        Dim regval As Byte
        Dim index As Integer

        index = 18
        regval = CLng(frmMain.numUpDnRTC_UserReg1.Value) And &HFF

        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Sends user register 1, row 18.
    ''' </summary>
    Public Sub btnWrite18_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer
        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads register 18 into the cache and its spin box.
    ''' </summary>
    Public Sub btnRead18_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCUserReg1(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' No preventChk here: the spin box change re-raises numUpDnRTC_UserReg1_ValueChanged, which
    ''' stores the same byte, and there is no checker to silence.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCUserReg1(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.numUpDnRTC_UserReg1.Value = regval_hex And &HFF

    End Sub


    ''' <summary>
    ''' Register 19 is encoded the same way as register 18.
    ''' </summary>
    Public Sub numUpDnRTC_UserReg2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

        Dim regval As Byte
        Dim index As Integer

        index = 19
        regval = CLng(frmMain.numUpDnRTC_UserReg2.Value) And &HFF

        RegVal2D(index, 0) = regval
    End Sub

    ''' <summary>
    ''' Sends user register 2, row 19, the last register WriteAllRTCReg sends.
    ''' </summary>
    Public Sub btnWrite19_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_value() As Integer

        Dim i As Integer

        ReDim regval_value(0)

        i = index

        regval_value(0) = RegVal2D(i, 0)

        WriteI2C(I2CRTCaddress, 0, 0, i, 0, regval_value(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads register 19 into the cache and its spin box; ReadAllRTCReg ends here.
    ''' </summary>
    Public Sub btnRead19_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim regval_bytes() As Byte
        Dim i As Integer

        i = index

        regval_bytes = CType(ReadI2C(I2CRTCaddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = regval_bytes(0)
        UpdateDisplay_RegRTCUserReg2(regval_bytes, index)
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Shows the full byte; no checker runs.
    ''' </summary>
    Public Sub UpdateDisplay_RegRTCUserReg2(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ChrByte As Byte()
        Dim regval_hex As Byte


        ChrByte = data_bytes
        regval_hex = ChrByte(0)

        frmMain.numUpDnRTC_UserReg2.Value = regval_hex And &HFF

    End Sub



    ''' <summary>
    ''' Thin click wrapper so the bulk read can also be started from code.
    ''' </summary>
    Public Sub btnReadAllRTCReg_Click(sender As Object, e As EventArgs)
        ReadAllRTCReg()
    End Sub
    ''' <summary>
    ''' Reads registers 0–8 and 10–19 one at a time through the individual Read handlers, passing
    ''' each button as sender so getControlIndex can derive the register index. Register 2 is read
    ''' before register 14, so the alarm format has already been copied when alarm hours are
    ''' unpacked.
    ''' </summary>
    Public Sub ReadAllRTCReg()

        ' Checkers stay silent for the whole sweep, so no message box interrupts it even when a
        ' register holds an out-of-range value.
        preventChkReadAll = True
        Try
            btnRead0_Click(frmMain.btnRead0, EventArgs.Empty)
            ' Stops at the first read after which the shared status is nonzero; registers already
            ' read stay cached and displayed.
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead1_Click(frmMain.btnRead1, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead2_Click(frmMain.btnRead2, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead3_Click(frmMain.btnRead3, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead4_Click(frmMain.btnRead4, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead5_Click(frmMain.btnRead5, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead6_Click(frmMain.btnRead6, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead7_Click(frmMain.btnRead7, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead8_Click(frmMain.btnRead8, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            ' The sweep goes from register 8 straight to 10.
            btnRead10_Click(frmMain.btnRead10, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead11_Click(frmMain.btnRead11, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead12_Click(frmMain.btnRead12, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead13_Click(frmMain.btnRead13, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead14_Click(frmMain.btnRead14, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead15_Click(frmMain.btnRead15, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead16_Click(frmMain.btnRead16, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead17_Click(frmMain.btnRead17, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead18_Click(frmMain.btnRead18, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
            btnRead19_Click(frmMain.btnRead19, EventArgs.Empty)
            If Not status = 0 Then
                Exit Sub
            End If
        Finally
            ' Runs on every exit, including the early Exit Sub paths and exceptions, so the
            ' checkers are re-enabled however the sweep ends.
            preventChkReadAll = False
        End Try

    End Sub

    ''' <summary>
    ''' Thin click wrapper so the bulk write can also be started from code.
    ''' </summary>
    Public Sub btnWriteAllRTCReg_Click(sender As Object, e As EventArgs)
        WriteAllRTCReg()
    End Sub
    ''' <summary>
    ''' Sends every cached byte, rows 0–8 and 10–19 in register order, through the individual Write
    ''' handlers; it sends RegVal2D as it stands, runs no checker and reads nothing back.
    ''' </summary>
    Public Sub WriteAllRTCReg()

        btnWrite0_Click(frmMain.btnWrite0, EventArgs.Empty)
        ' Stops at the first write after which status is nonzero; earlier registers have already
        ' been sent.
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite1_Click(frmMain.btnWrite1, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite2_Click(frmMain.btnWrite2, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite3_Click(frmMain.btnWrite3, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite4_Click(frmMain.btnWrite4, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite5_Click(frmMain.btnWrite5, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite6_Click(frmMain.btnWrite6, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite7_Click(frmMain.btnWrite7, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite8_Click(frmMain.btnWrite8, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        ' As in ReadAllRTCReg, register 9 is skipped.
        btnWrite10_Click(frmMain.btnWrite10, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite11_Click(frmMain.btnWrite11, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite12_Click(frmMain.btnWrite12, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite13_Click(frmMain.btnWrite13, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite14_Click(frmMain.btnWrite14, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite15_Click(frmMain.btnWrite15, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite16_Click(frmMain.btnWrite16, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite17_Click(frmMain.btnWrite17, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite18_Click(frmMain.btnWrite18, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If
        btnWrite19_Click(frmMain.btnWrite19, EventArgs.Empty)
        If Not status = 0 Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Repaints every RTC control from RegVal2D with no I2C call, with the checkers silenced by
    ''' preventChkReadAll. The display updates re-raise the value handlers, so a row can be rebuilt
    ''' from the controls and lose bits the controls cannot show.
    ''' </summary>
    Public Sub UpdateDisplay_RTCReg()
        Dim data_bytes(0) As Byte
        preventChkReadAll = True
        data_bytes(0) = RegVal2D(0, 0)
        UpdateDisplay_RegRTCTimeSeconds(data_bytes, 0)
        data_bytes(0) = RegVal2D(1, 0)
        UpdateDisplay_RegRTCTimeMinutes(data_bytes, 1)
        data_bytes(0) = RegVal2D(2, 0)
        ' Row 2 is painted before row 14, so the copied alarm format is already set when alarm
        ' hours are unpacked.
        UpdateDisplay_RegRTCTimeHours(data_bytes, 2)

        data_bytes(0) = RegVal2D(3, 0)
        UpdateDisplay_RegRTCDate(data_bytes, 3)
        data_bytes(0) = RegVal2D(4, 0)
        UpdateDisplay_RegRTCMonth(data_bytes, 4)
        data_bytes(0) = RegVal2D(5, 0)
        UpdateDisplay_RegRTCYear(data_bytes, 5)
        data_bytes(0) = RegVal2D(6, 0)
        UpdateDisplay_RegRTCDay(data_bytes, 6)

        data_bytes(0) = RegVal2D(7, 0)
        UpdateDisplay_RegRTCSetup(data_bytes, 7)
        data_bytes(0) = RegVal2D(8, 0)
        UpdateDisplay_RegRTCInterrupt(data_bytes, 8)

        data_bytes(0) = RegVal2D(10, 0)
        UpdateDisplay_RegRTCAnaTrim(data_bytes, 10)
        data_bytes(0) = RegVal2D(11, 0)
        UpdateDisplay_RegRTCDigTrim(data_bytes, 11)

        data_bytes(0) = RegVal2D(12, 0)
        UpdateDisplay_AlarmTimeSeconds(data_bytes, 12)
        data_bytes(0) = RegVal2D(13, 0)
        UpdateDisplay_AlarmTimeMinutes(data_bytes, 13)
        data_bytes(0) = RegVal2D(14, 0)
        UpdateDisplay_RegAlarmTimeHours(data_bytes, 14)
        data_bytes(0) = RegVal2D(15, 0)
        UpdateDisplay_RegAlarmDate(data_bytes, 15)
        data_bytes(0) = RegVal2D(16, 0)
        UpdateDisplay_RegAlarmMonth(data_bytes, 16)
        data_bytes(0) = RegVal2D(17, 0)
        UpdateDisplay_RegAlarmDay(data_bytes, 17)

        data_bytes(0) = RegVal2D(18, 0)
        UpdateDisplay_RegRTCUserReg1(data_bytes, 18)
        data_bytes(0) = RegVal2D(19, 0)
        UpdateDisplay_RegRTCUserReg2(data_bytes, 19)
        ' Re-enables the checkers once every field has been painted.
        preventChkReadAll = False
    End Sub

End Module
