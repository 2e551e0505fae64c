' Declares the controls of a clock-and-alarm page on the main form, which is split across partial
' class files. Values are edited through pairs of RAA215300.NumericUpDownExt controls suffixed MSB
' and LSB, alongside combo boxes, labels and numbered Read and Write buttons, grouped by field
' inside group boxes. Every field is Friend WithEvents, so any Handles clause in the class can
' bind to these controls' events. Assigning a different control to one of these fields moves those
' bindings to the new instance.
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The alarm seconds, minutes and hours groups each hold an MSB/LSB up-down pair, an EN_ combo
    ''' box and a Read/Write button pair. The RTC seconds, minutes and hours groups have the same
    ''' layout but no EN_ combo.
    ''' </summary>
    Friend WithEvents gboxAlarm_Minutes As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnAlarm_MinutesLSB As RAA215300.NumericUpDownExt
    Friend WithEvents cboEN_AlarmMinutes As System.Windows.Forms.ComboBox
    Friend WithEvents btnRead13 As System.Windows.Forms.Button
    Friend WithEvents btnWrite13 As System.Windows.Forms.Button
    Friend WithEvents numUpDnAlarm_MinutesMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxAlarm_Hours As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The hours groups, both alarm and RTC, are the only ones with a format combo and an AmPm
    ''' combo beside the up-down pair, each with its own label.
    ''' </summary>
    Friend WithEvents cboAlarm_HoursFormat As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents numUpDnAlarm_HoursLSB As RAA215300.NumericUpDownExt
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents cboEN_AlarmHours As System.Windows.Forms.ComboBox
    Friend WithEvents cboAlarm_HoursAmPm As System.Windows.Forms.ComboBox
    Friend WithEvents btnRead14 As System.Windows.Forms.Button
    Friend WithEvents btnWrite14 As System.Windows.Forms.Button
    Friend WithEvents numUpDnAlarm_HoursMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxAlarm_Seconds As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnAlarm_SecondsLSB As RAA215300.NumericUpDownExt
    Friend WithEvents cboEN_AlarmSeconds As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Alarm buttons are numbered 12 to 14 in the same order as the RTC time buttons 0 to 2.
    ''' Seconds use 0 and 12, minutes use 1 and 13, and hours use 2 and 14, so each alarm number is
    ''' the RTC number plus 12.
    ''' </summary>
    Friend WithEvents btnRead12 As System.Windows.Forms.Button
    Friend WithEvents btnWrite12 As System.Windows.Forms.Button
    Friend WithEvents numUpDnAlarm_SecondsMSB As RAA215300.NumericUpDownExt
    ''' <summary>
    ''' The setup group has no up-down controls. It pairs each of its six combo boxes (Failure,
    ''' Battery, Alarm, Write, XTOSC and AutoRst) with a label and shares a single Read7/Write7
    ''' button pair.
    ''' </summary>
    Friend WithEvents gboxRTC_Setup As System.Windows.Forms.GroupBox
    Friend WithEvents cboRTC_Failure As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cboRTC_Battery As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents cboRTC_Alarm As System.Windows.Forms.ComboBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents cboRTC_Write As System.Windows.Forms.ComboBox
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents cboRTC_XTOSC As System.Windows.Forms.ComboBox
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents btnRead7 As System.Windows.Forms.Button
    Friend WithEvents btnWrite7 As System.Windows.Forms.Button
    Friend WithEvents cboRTC_AutoRst As System.Windows.Forms.ComboBox
    Friend WithEvents Label432 As System.Windows.Forms.Label
    ''' <summary>
    ''' The DDMMYY group contains the Day, Year, Month and Date groups, numbered 6, 5, 4 and 3. Day
    ''' is chosen from a combo box, while the other three use MSB/LSB up-down pairs.
    ''' </summary>
    Friend WithEvents gboxRTC_DDMMYY As System.Windows.Forms.GroupBox
    Friend WithEvents gboxRTC_Day As System.Windows.Forms.GroupBox
    Friend WithEvents cboRTC_DateDay As System.Windows.Forms.ComboBox
    Friend WithEvents btnRead6 As System.Windows.Forms.Button
    Friend WithEvents btnWrite6 As System.Windows.Forms.Button
    Friend WithEvents gboxRTC_Year As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_YearLSB As RAA215300.NumericUpDownExt
    Friend WithEvents btnRead5 As System.Windows.Forms.Button
    Friend WithEvents btnWrite5 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_YearMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxRTC_Month As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_MonthLSB As RAA215300.NumericUpDownExt
    Friend WithEvents btnRead4 As System.Windows.Forms.Button
    Friend WithEvents btnWrite4 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_MonthMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxRTC_Date As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_DateLSB As RAA215300.NumericUpDownExt
    Friend WithEvents btnRead3 As System.Windows.Forms.Button
    Friend WithEvents btnWrite3 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_DateMSB As RAA215300.NumericUpDownExt
    ''' <summary>
    ''' The time group contains the Minutes, Hours and Seconds groups, whose buttons are numbered 1,
    ''' 2 and 0 respectively.
    ''' </summary>
    Friend WithEvents gboxRTC_Time As System.Windows.Forms.GroupBox
    Friend WithEvents gboxRTC_Minutes As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_MinutesLSB As RAA215300.NumericUpDownExt
    Friend WithEvents btnRead1 As System.Windows.Forms.Button
    Friend WithEvents btnWrite1 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_MinutesMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxRTC_Hours As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_HoursLSB As RAA215300.NumericUpDownExt
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents cboRTC_HoursFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboRTC_HoursAmPm As System.Windows.Forms.ComboBox
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents btnRead2 As System.Windows.Forms.Button
    Friend WithEvents btnWrite2 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_HoursMSB As RAA215300.NumericUpDownExt
    Friend WithEvents gboxRTC_Seconds As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnRTC_SecondsLSB As RAA215300.NumericUpDownExt
    Friend WithEvents btnRead0 As System.Windows.Forms.Button

#End Region

End Class
