' Runs whole-device register transfers and the output-voltage helpers of the main form. The
' write-all and read-all passes can first search for the I2C address. They then handle the RTC
' registers, walk ValidRegVal in order and, for each register number, find a button named btnWrite
' or btnRead plus that number and run Button_Write or Button_Read on it through Me.Invoke. Both
' passes share the status and isHIDconnected fields and stop at the first non-zero status or lost
' connection. The other methods turn NumericUpDown codes into voltage text, and keep the VREF, VFB
' and FullScale inputs in range before they recompute the minimum code.
Imports RAA215300.clsTextBoxExtenders

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every register listed in ValidRegVal to the device, after the optional address search
    ''' and the RTC write. It always ends with a message box, and any exception is shown in a
    ''' message box instead of being thrown.
    ''' </summary>
    Private Sub WriteAllReg()
        Try
            Dim In_Label1 As String

            ' When the box is ticked, the address is searched, registers 30 and 31 are written
            ' from RegVal2D using the found address, and the address is searched again, so the
            ' I2Caddress used afterwards comes from the second search. preventMsgBox stays True
            ' across all of this and returns to False before status is checked.
            If chkBox_FindAddr_RWall.CheckState = CheckState.Checked Then
                'Find I2C Address
                preventMsgBox = True
                btnFindI2Caddr_Click(btnFindI2Caddr, EventArgs.Empty)
                Sleep(5)
                WriteI2C(I2Caddress, 0, 0, 30, 0, RegVal2D(30, 0), False, False, False, False, False, 0, 30, False, False)
                WriteI2C(I2Caddress, 0, 0, 31, 0, RegVal2D(31, 0), False, False, False, False, False, 0, 30, False, False)
                btnFindI2Caddr_Click(btnFindI2Caddr, EventArgs.Empty)
                Sleep(5)
                preventMsgBox = False
                ' A non-zero status from this step ends the method before any register is written
                ' and without the final completed or terminated message.
                If status <> 0 Then
                    MsgBox("Write All Reg Not completed.")
                    Exit Sub
                End If
            End If

            If isHIDconnected Then

                WriteAllRTCReg() 'write RTC resister first, then others

                ' The main loop runs only when the RTC write leaves status at zero; otherwise
                ' control goes straight to the final "terminated" message.
                If status = 0 Then
                    'write all
                    Dim i As Integer
                    Dim btnName As String
                    Dim thisbutton() As Control
                    ' Registers are written in the order of ValidRegVal. Each case only picks the
                    ' button name, which is always "btnWrite" plus the decimal register number, so
                    ' register 35 gives "btnWrite35"; which group a number falls in does not
                    ' change that name.
                    For i = 0 To ValidRegVal.Length - 1
                        ' The connection is checked again for each register, so a device that
                        ' drops out stops the loop before the next button is looked up.
                        If isHIDconnected Then

                            Select Case ValidRegVal(i)

                                Case 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125 'same function
                                    In_Label1 = "btnWriteMPIOPwrOnOff_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 126, 127, 128, 129, 130 'same function
                                    In_Label1 = "btnWriteMPIOstate_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 38, 45, 52, 59, 66, 73 'same function
                                    In_Label1 = "btnWriteConfiguration_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 176, 177 'same function
                                    In_Label1 = "btnWriteEEPROMID_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 32, 39, 46, 53, 60, 67 'same function
                                    In_Label1 = "btnWriteEnable_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 35, 36, 42, 43, 49, 50, 56, 57, 63, 64, 70, 71, 76, 77, 81, 82, 85, 86 'same function
                                    In_Label1 = "btnWritePowerOnOff_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 100, 101, 102, 103, 104, 105, 106, 107 'same function
                                    In_Label1 = "btnWriteSetups_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 37, 44, 51, 58, 65, 72, 78, 83, 87 'same function
                                    In_Label1 = "btnWriteSlewRate_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 33, 34, 40, 41, 47, 48, 54, 55, 61, 62, 68, 69 'same function
                                    In_Label1 = "btnWriteVoBUCK_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 74, 75, 79, 80, 84 'same function
                                    In_Label1 = "btnWriteVoLDO_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                Case 138, 139, 140, 141, 142, 143 'same function
                                    In_Label1 = "btnWriteMPIOConfiguration_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                                ' These leave through Continue For, so no button is looked up for
                                ' them and the status check below is skipped too.
                                Case 89, 90, 91, 92, 93, 94, 131, 132, 133 'Read Only Registers
                                    'No action for Read Only Registers
                                    Continue For

                                Case 247, 248, 254
                                    'do not write to RTC registers
                                    Continue For

                                Case Else 'Individual functions
                                    In_Label1 = "btnWriteH" & hexpad((ValidRegVal(i)), 8) & "_Click"
                                    btnName = "btnWrite" & CStr(ValidRegVal(i))

                            End Select

                            ' Find with True searches all nested containers and only the first
                            ' match is used. If nothing matches or the match is not a Button, the
                            ' register is passed over silently, but status is still checked below.
                            thisbutton = Me.Controls.Find(btnName, True)
                            If thisbutton.Length > 0 AndAlso TypeOf thisbutton(0) Is Button Then
                                Dim btn As Button = CType(thisbutton(0), Button)
                                ' Invoke runs the write on the form's UI thread and waits for it
                                ' to finish, so the 50 ms pause and the status check below follow
                                ' this write.
                                Me.Invoke(New MethodInvoker(Sub()
                                                                btn.Button_Write()
                                                                Sleep(50)
                                                            End Sub))
                            End If
                            ' status is the shared result field; its first non-zero value stops
                            ' the loop and leaves the later registers in ValidRegVal unwritten.
                            If status <> 0 Then
                                Exit For
                            End If
                        Else
                            Exit For
                        End If
                    Next
                End If

            End If

            ' Without the device nothing was sent, whatever status holds.
            If status = 0 AndAlso isHIDconnected Then
                MsgBox("Write All completed.")
            Else
                MsgBox("Write All terminated.")
            End If
        Catch exc As Exception
            ' Message, source and stack trace are shown together, and the method then returns
            ' normally.
            MsgBox(exc.Message & vbCrLf & exc.Source & vbCrLf & exc.StackTrace)
        End Try
    End Sub

    Private Sub btnReadAllReg_Click(sender As Object, e As EventArgs) Handles btnReadAllReg.Click
        ReadAllReg()
    End Sub

    ''' <summary>
    ''' Reads every register in ValidRegVal in the same way as WriteAllReg, using "btnRead" names.
    ''' Unlike the write pass, no register number is skipped: 89 to 94 and 131 to 133 have their own
    ''' cases, and 247, 248 and 254 fall to Case Else.
    ''' </summary>
    Private Sub ReadAllReg()
        Dim In_Label1 As String
        Try

            ' Only one address search runs here, with no register writes and no change to
            ' preventMsgBox, unlike the write pass.
            If chkBox_FindAddr_RWall.CheckState = CheckState.Checked Then
                'Find I2C Address
                btnFindI2Caddr_Click(btnFindI2Caddr, EventArgs.Empty)
                Sleep(5)
                If status <> 0 Then
                    MsgBox("Read All Reg Not completed.")
                    Exit Sub
                End If
            End If

            If isHIDconnected Then

                ReadAllRTCReg() 'read RTC registers first, then others

                If status = 0 Then
                    'Read all
                    Dim j As Integer
                    Dim btnName As String
                    Dim thisbutton() As Control
                    ' Every case yields "btnRead" plus the decimal number, so register 96 looks
                    ' for "btnRead96".
                    For j = 0 To ValidRegVal.Length - 1
                        If isHIDconnected Then

                            Select Case ValidRegVal(j)

                                Case 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125 'same function
                                    In_Label1 = "btnReadMPIOPwrOnOff_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 126, 127, 128, 129, 130 'same function
                                    In_Label1 = "btnReadMPIOstate_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 38, 45, 52, 59, 66, 73 'same function
                                    In_Label1 = "btnReadConfiguration_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 131, 132, 133 'same function
                                    In_Label1 = "btnReadEE_FAULT_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 176, 177 'same function
                                    In_Label1 = "btnReadEEPROMID_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 32, 39, 46, 53, 60, 67 'same function
                                    In_Label1 = "btnReadEnable_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 89, 90, 91, 92, 93, 94 'same function
                                    In_Label1 = "btnReadLatch_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 95, 96, 97, 98, 99 'same function
                                    In_Label1 = "btnReadLive_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 35, 36, 42, 43, 49, 50, 56, 57, 63, 64, 70, 71, 76, 77, 81, 82, 85, 86 'same function
                                    In_Label1 = "btnReadPowerOnOff_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 100, 101, 102, 103, 104, 105, 106, 107 'same function
                                    In_Label1 = "btnReadSetups_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 37, 44, 51, 58, 65, 72, 78, 83, 87 'same function
                                    In_Label1 = "btnReadSlewRate_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 33, 34, 40, 41, 47, 48, 54, 55, 61, 62, 68, 69 'same function
                                    In_Label1 = "btnReadVoBUCK_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 74, 75, 79, 80, 84 'same function
                                    In_Label1 = "btnReadVoLDO_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case 138, 139, 140, 141, 142, 143 'same function
                                    In_Label1 = "btnReadMPIOConfiguration_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                                Case Else 'Individual functions
                                    In_Label1 = "btnReadH" & hexpad((ValidRegVal(j)), 8) & "_Click"
                                    btnName = "btnRead" & CStr(ValidRegVal(j))

                            End Select

                            thisbutton = Me.Controls.Find(btnName, True)
                            If thisbutton.Length > 0 AndAlso TypeOf thisbutton(0) Is Button Then
                                Dim btn As Button = CType(thisbutton(0), Button)
                                Me.Invoke(New MethodInvoker(Sub()
                                                                btn.Button_Read()
                                                            End Sub))
                            End If
                            ' The 50 ms pause comes after every register, including those whose
                            ' button was not found, whereas the write pass sleeps only inside the
                            ' invoked write.
                            Sleep(50)
                            If status <> 0 Then
                                Exit For
                            End If
                        Else
                            Exit For
                        End If
                    Next
                End If

            End If

            ' Without the device nothing was sent, whatever status holds.
            If status = 0 AndAlso isHIDconnected Then
                MsgBox("Read All completed.")
            Else
                MsgBox("Read All terminated.")
            End If
        Catch exc As Exception
            MsgBox(exc.Message & vbCrLf & exc.Source & vbCrLf & exc.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the voltage for one BUCK rail in its text box. index is appended to the control names,
    ''' so index 2 with isSleep False reads numUpDnVoActive_BUCK2 and writes txtVoActive_BUCK2. Any
    ''' index other than 1 to 5 takes the last branch, and the result always has two decimals.
    ''' </summary>
    Public Sub Calc_VoBUCK(index, isSleep)

        Dim NumUpDndName As String
        Dim txtVoName As String

        If isSleep = False Then
            NumUpDndName = "numUpDnVoActive_BUCK" & index
            txtVoName = "txtVoActive_BUCK" & index
        Else
            NumUpDndName = "numUpDnVoSleep_BUCK" & index
            txtVoName = "txtVoSleep_BUCK" & index
        End If

        Dim VStart As Double 'This varies between devices
        Dim StepU As Double 'This varies between devices
        Dim Vo As Double

        ' Index 1 is linear at 0.8 V plus 0.05 V per code, so code 4 gives 1.00, but code 15 shows
        ' 1.03 instead of the 1.55 the formula would give.
        If index = 1 Then
            VStart = 0.8
            StepU = 0.05

            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 15 Then
                Vo = 1.03
            Else
                Vo = VStart + StepU * CDbl((CType(getControlFromName(Me, NumUpDndName), NumericUpDown)).Value)
            End If
            CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

        ElseIf index = 2 Then
            VStart = 1.1
            StepU = 0.05

            ' Code 6 gives 1.1 + 6 × 0.05 = 1.40.
            Vo = VStart + StepU * CDbl((CType(getControlFromName(Me, NumUpDndName), NumericUpDown)).Value)

            CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

        ElseIf index = 3 Then
            VStart = 1.8
            StepU = 0.1

            ' Steps are 0.1 V here, so code 5 gives 1.8 + 0.5 = 2.30.
            Vo = VStart + StepU * CDbl((CType(getControlFromName(Me, NumUpDndName), NumericUpDown)).Value)

            CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

        ElseIf index = 4 Then
            ' Codes below 9 follow the linear rule, so code 8 gives 1.20. Codes 9 to 15 map to
            ' fixed values, and any other code leaves Vo at 0 so that 0.00 is shown.
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value < 9 Then
                VStart = 0.8
                StepU = 0.05

                Vo = VStart + StepU * CDbl((CType(getControlFromName(Me, NumUpDndName), NumericUpDown)).Value)

                CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

            Else
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 9 Then
                    Vo = 1.5
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 10 Then
                    Vo = 1.6
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 11 Then
                    Vo = 1.8
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 12 Then
                    Vo = 1.85
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 13 Then
                    Vo = 2.2
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 14 Then
                    Vo = 2.5
                End If
                If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 15 Then
                    Vo = 3.3
                End If
                CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

            End If

        ElseIf index = 5 Then
            ' This rail has no formula: codes 0 to 7 map to fixed voltages, and any other code
            ' leaves Vo at 0 and shows 0.00.
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 0 Then
                Vo = 1.2
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 1 Then
                Vo = 1.5
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 2 Then
                Vo = 1.6
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 3 Then
                Vo = 1.8
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 4 Then
                Vo = 1.85
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 5 Then
                Vo = 2.2
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 6 Then
                Vo = 2.5
            End If
            If CType(getControlFromName(Me, NumUpDndName), NumericUpDown).Value = 7 Then
                Vo = 3.3
            End If
            CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

        Else 'index=6
            VStart = 1.1
            StepU = 0.1

            ' Code 3 gives 1.1 + 0.3 = 1.40.
            Vo = VStart + StepU * CDbl((CType(getControlFromName(Me, NumUpDndName), NumericUpDown)).Value)

            CType(getControlFromName(Me, txtVoName), TextBox).Text = Val(Vo).ToString("#0.00")

        End If

    End Sub

    ''' <summary>
    ''' Only txtBUCK1 is updated, from NumUpDnBUCK1, whichever rail's control led to the call.
    ''' </summary>
    Public Sub Calc_VOUT()
        txtBUCK1.Text = Calc_DVS()
    End Sub

    Private Function Calc_DVS() As String

        Dim VREF As Double 'This varies between devices
        Dim VFB As Double
        Dim FullScale As Integer
        VREF = Val(txtPMIC_VREF.Text)
        VFB = Val(txtPMIC_VFB.Text)
        FullScale = Val(txtPMIC_FullScale.Text)

        Dim Vout As Double

        ' Vout = VREF / VFB * code / FullScale. For example, VREF 1.234, VFB 1, FullScale 1024 and
        ' code 512 give 0.61700. FullScale is at least 1 here, while a VFB of 0 gives an
        ' infinite or NaN result.
        Vout = VREF / VFB * CDbl(NumUpDnBUCK1.Value / FullScale)

        Return Val(Vout).ToString("#0.00000")
    End Function

    Public Sub Calc_MinVout()

        ' The Double is converted to Decimal and must lie within the control's Minimum and
        ' Maximum.
        numUpDnMinCode.Value = Calc_MinCode()

    End Sub

    ''' <summary>
    ''' Gives the smallest code whose output reaches the fixed 0.4 V floor by inverting the Calc_DVS
    ''' formula. With VREF 1.234, VFB 1 and FullScale 1024, 409.6 / 1.234 is about 331.93, and 332
    ''' is returned.
    ''' </summary>
    Private Function Calc_MinCode() As Double
        Dim VREF As Double
        Dim VFB As Double
        Dim FullScale As Integer
        Dim Vmin As Double = 0.4
        Dim TestCode1 As Double

        VREF = Val(txtPMIC_VREF.Text)
        VFB = Val(txtPMIC_VFB.Text)
        FullScale = Val(txtPMIC_FullScale.Text)

        TestCode1 = FullScale * Vmin / (VREF / VFB)
        ' Rounding up keeps the output of the returned code at or above Vmin; code 331 in the
        ' example would give only about 0.399 V.
        Return Math.Ceiling(TestCode1)
    End Function

    ''' <summary>
    ''' Keeps VREF above 0 and no more than 2, falling back to "1.234" otherwise. Setting Text
    ''' inside this handler raises TextChanged again, so a nested call checks the reset value and
    ''' recalculates before this call goes on with the later checks.
    ''' </summary>
    Private Sub txtPMIC_VREF_TextChanged(sender As Object, e As EventArgs) Handles txtPMIC_VREF.TextChanged
        ' Pause(800) is called first unless preventInputPause is set, and preventTxtBox likewise
        ' holds back the recalculation at the end.
        If preventInputPause = False Then Pause(800)
        If numberIsNotValid(txtPMIC_VREF.Text) Then txtPMIC_VREF.Text = "1.234"
        If Val(txtPMIC_VREF.Text) > 2 Then txtPMIC_VREF.Text = "1.234"
        ' A VREF of 0 or below would make the minimum code infinite, so it resets too.
        If Val(txtPMIC_VREF.Text) <= 0 Then txtPMIC_VREF.Text = "1.234"
        If preventTxtBox = False Then Calc_MinVout()

    End Sub

    ''' <summary>
    ''' Keeps VFB between 0 and 2 inclusive, falling back to "1" for text that is not a number or
    ''' lies out of range.
    ''' </summary>
    Private Sub txtPMIC_VFB_TextChanged(sender As Object, e As EventArgs) Handles txtPMIC_VFB.TextChanged
        If preventInputPause = False Then Pause(800)
        If numberIsNotValid(txtPMIC_VFB.Text) Then txtPMIC_VFB.Text = "1"
        If Val(txtPMIC_VFB.Text) > 2 Then txtPMIC_VFB.Text = "1"
        If Val(txtPMIC_VFB.Text) < 0 Then txtPMIC_VFB.Text = "1"
        If preventTxtBox = False Then Calc_MinVout()
    End Sub

    ''' <summary>
    ''' Keeps FullScale between 1 and 1024, falling back to "1024" for text that is not a number or
    ''' lies out of range.
    ''' </summary>
    Private Sub txtPMIC_FullScale_TextChanged(sender As Object, e As EventArgs) Handles txtPMIC_FullScale.TextChanged
        If preventInputPause = False Then Pause(800)
        If numberIsNotValid(txtPMIC_FullScale.Text) Then txtPMIC_FullScale.Text = "1024"
        ' Values below 1 reset as well, since the output is divided by FullScale.
        If Val(txtPMIC_FullScale.Text) > 1024 Then txtPMIC_FullScale.Text = "1024"
        If Val(txtPMIC_FullScale.Text) < 1 Then txtPMIC_FullScale.Text = "1024"
        If preventTxtBox = False Then Calc_MinVout()
    End Sub

    Private Sub trkBarPWRRAIL_ValueChanged(sender As Object, e As EventArgs) Handles trkBarBUCK1.ValueChanged
        '################### not used ###################
    End Sub

    ''' <summary>
    ''' Copies a BUCK track bar's position into its NumericUpDown. The rail number comes from the
    ''' sending track bar, and the track bar is capped at 1023 before the copy.
    ''' </summary>
    Private Sub trkBarPWRRAIL_Scroll(sender As Object, e As EventArgs) Handles trkBarBUCK1.Scroll
        Dim index As Integer = getControlIndex(CType(sender, TrackBar))
        Dim RailStateNew As Boolean = False
        Dim buffer(1) As Byte
        If CType(getControlFromName(Me, "trkBarBUCK" & CStr(index)), TrackBar).Value > 1023 Then CType(getControlFromName(Me, "trkBarBUCK" & CStr(index)), TrackBar).Value = 1023
        If CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(index)), NumericUpDown).Value > 1023 Then CType(getControlFromName(Me, "trkBarBUCK" & CStr(index)), TrackBar).Value = 1023
        ' preventTrkBar is cleared just before the NumericUpDown value is set, since setting that
        ' value raises the control's ValueChanged event.
        preventTrkBar = False
        CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(index)), NumericUpDown).Value = CType(getControlFromName(Me, "trkBarBUCK" & CStr(index)), TrackBar).Value 'Force trigger the event
        ' Refreshes txtBUCK1 from NumUpDnBUCK1 once the copy is done.
        Calc_VOUT()
    End Sub

End Class
