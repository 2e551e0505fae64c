' Register utilities for the form: a recursive search of group box captions for a register name, a
' toggle for bit 14 across all test registers, bulk write, commit or read of the register values,
' a background worker that pulses a GPIO line, and I2C write and read helpers over the HID
' interface. Control names carry the register index, such as "RegBox" & index, "txtUpDnRegLSBn" &
' index, or "chkRegBit" & (index * 100 + bit). Every hardware step stores its result in the shared
' status field, and callers check it before going on. The byte count per register follows the
' TwoByteWrite field.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the control tree depth-first. Each GroupBox whose caption contains basename, ignoring
    ''' case, adds a line to SearchResult with that caption and the text of its enclosing TabPage.
    ''' Nothing here resets SearchResult, so matches are appended to whatever it already holds.
    ''' </summary>
    Private Sub SearchForRegName(ByVal ctrlContainer As Control, ByVal basename As String)
        Dim ctrl As Control
        Dim rBox As GroupBox
        Dim rbText As String
        Dim tab As Control
        Dim tabText As String

        For Each ctrl In ctrlContainer.Controls
            If TypeOf (ctrl) Is GroupBox Then
                rBox = ctrl
                If rBox.Text.ToUpper.Contains(basename.ToUpper) = True Then
                    rbText = rBox.Text
                    tab = Me.FindOuterContainerOfType(Of TabPage)(rBox)
                    tabText = tab.Text

                    SearchResult = SearchResult + "found reg::  " + rbText + " ::on tab:: " + tabText + ControlChars.CrLf
                End If
            End If
            ' Recursing into any control with children finds group boxes nested in panels and tab
            ' pages, including boxes inside a group box that already matched.
            If ctrl.HasChildren = True Then
                SearchForRegName(ctrl, basename)
            End If
        Next
    End Sub

    Private Sub btnSetAllBit14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAllBit14.Click
        Try
            ' The register 0 checkbox (chkRegBit14) acts as the master. If it is unchecked, bit 14
            ' is checked on every register; otherwise bit 14 is cleared on every register. For
            ' example, register 3's bit 14 box is chkRegBit314.
            If CType(getControlFromName(Me, "chkRegBit" & 14), CheckBox).CheckState = CheckState.Unchecked Then
                For intRegIndex As Integer = 0 To TestRegCount - 1
                    CType(getControlFromName(Me, "chkRegBit" & ((intRegIndex * 100) + 14)), CheckBox).CheckState = CheckState.Checked
                Next
            Else
                For intRegIndex As Integer = 0 To TestRegCount - 1
                    CType(getControlFromName(Me, "chkRegBit" & ((intRegIndex * 100) + 14)), CheckBox).CheckState = CheckState.Unchecked
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.Source + ControlChars.CrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves three buttons, chosen by getControlIndex: index 0 writes all registers,
    ''' index 2 writes register 255, and any other index reads all registers back.
    ''' </summary>
    Private Sub btnAllTrim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllTrim1.Click, btnAllTrim0.Click, btnAllTrim2.Click
        Dim buttonIndex As Integer
        Dim regMSB As Byte, regLSB As Byte
        Dim bit14Active As Boolean
        Dim bit15Active As Boolean

        Dim intArrMSB(0) As Integer
        Dim intArrLSB(0) As Integer

        Dim intVal As Integer
        Dim intArr() As String

        Dim intReg As Integer
        Dim intPage As Integer

        buttonIndex = getControlIndex(sender)
        Try
            If buttonIndex = 0 Then
                For intRegIndex As Integer = 0 To TestRegCount - 1
                    ' The bit 14 flag comes from the register's checkbox only in two-byte mode; in
                    ' single-byte mode it is always false.
                    If TwoByteWrite = False Then
                        bit14Active = False
                    Else
                        If CType(getControlFromName(Me, "chkRegBit" & ((intRegIndex * 100) + 14)), CheckBox).CheckState = CheckState.Checked Then
                            bit14Active = True
                        Else
                            bit14Active = False
                        End If
                    End If
                    bit15Active = False
                    'get IO page for selected register
                    intArr = Regex.Split(CType(getControlFromName(Me, "RegBox" & intRegIndex), GroupBox).Text, "::")
                    ' The text after the first "::" in the group box caption is the register
                    ' address in hex. For example, "1A3" gives 0x1A3 = 419, which is page 1 and
                    ' register 0xA3.
                    intVal = CInt(Val("&H" & intArr(1)))
                    intPage = intVal \ 256
                    ' On PMIC parts the high byte selects an IO page. When it differs from the
                    ' combo, the page (masked to two bits) is selected and applied through the
                    ' page-set handler, and a nonzero status ends the whole loop. On other parts
                    ' the full address is used as the register.
                    If isPMIC = True AndAlso intPage <> cboIOPAGE.SelectedIndex Then
                        cboIOPAGE.SelectedIndex = intPage And &H3
                        btnIOPAGEset_Click(btnIOPAGEset, System.EventArgs.Empty)
                        If status <> 0 Then Exit Sub
                        intReg = intVal And &HFF
                    ElseIf isPMIC = True AndAlso intPage = cboIOPAGE.SelectedIndex Then
                        intReg = intVal And &HFF
                    Else
                        intReg = intVal
                    End If

                    If TwoByteWrite = False Then
                        ' In single-byte mode the MSB is forced to 0 and only the LSB spinner is
                        ' sent.
                        regMSB = 0
                        regLSB = Val(CType(getControlFromName(Me, "txtUpDnRegLSBn" & intRegIndex), NumericUpDown).Value)
                    Else
                        regMSB = Val(CType(getControlFromName(Me, "txtUpDnRegMSBn" & intRegIndex), NumericUpDown).Value)
                        regLSB = Val(CType(getControlFromName(Me, "txtUpDnRegLSBn" & intRegIndex), NumericUpDown).Value)
                    End If
                    ' Only interface index 0 sends the write. Index 1 copies the bytes into the
                    ' one-element arrays without sending them, and higher indexes do nothing.
                    If frmMain.cboInterfaceSel.SelectedIndex > 0 Then
                        If frmMain.cboInterfaceSel.SelectedIndex = 1 Then
                            intArrMSB(0) = regMSB
                            intArrLSB(0) = regLSB
                        Else
                        End If
                    Else
                        WriteRegEE(intReg, regMSB, regLSB, TwoByteWrite, UseB14, bit14Active, bit15Active)
                        ' Stopping on the first failing write keeps later registers from being
                        ' written after an error.
                        If status <> 0 Then Exit Sub
                    End If
                Next
            ElseIf buttonIndex = 2 Then
                ' Register 255 gets LSB 4. In single-byte mode, 0x02 is added when
                ' chkProgram_Customer is checked, giving 6. Two-byte mode always sends 0 and 4.
                intReg = 255
                If TwoByteWrite = False Then
                    regMSB = 0
                    regLSB = 4
                    If chkProgram_Customer.CheckState = CheckState.Checked Then
                        regLSB = regLSB Or &H2
                    End If
                Else
                    regMSB = 0
                    regLSB = 4
                End If
                WriteRegEE(intReg, regMSB, regLSB, TwoByteWrite, UseB14, bit14Active, bit15Active)
            Else
                'read all
                For intRegIndex As Integer = 0 To TestRegCount - 1
                    'get IO page for selected register
                    intArr = Regex.Split(CType(getControlFromName(Me, "RegBox" & intRegIndex), GroupBox).Text, "::")
                    intVal = CInt(Val("&H" & intArr(1)))
                    intPage = intVal \ 256
                    If isPMIC = True AndAlso intPage <> cboIOPAGE.SelectedIndex Then
                        cboIOPAGE.SelectedIndex = intPage And &H3
                        btnIOPAGEset_Click(btnIOPAGEset, System.EventArgs.Empty)
                        If status <> 0 Then Exit Sub
                        intReg = intVal And &HFF
                    ElseIf isPMIC = True AndAlso intPage = cboIOPAGE.SelectedIndex Then
                        intReg = intVal And &HFF
                    Else
                        intReg = intVal
                    End If

                    Dim regVals() As Byte
                    ' Reads also happen only on interface index 0; other interfaces leave the
                    ' spinners unchanged.
                    If frmMain.cboInterfaceSel.SelectedIndex > 0 Then
                        Continue For
                    Else
                        regVals = ReadReg(intReg, TwoByteWrite)
                        If status <> 0 Then Exit Sub
                    End If

                    If TwoByteWrite = False Then
                        CType(getControlFromName(Me, "txtUpDnRegLSBn" & intRegIndex), NumericUpDown).Value = regVals(0)
                    Else
                        ' The MSB is masked to the bits of TestRegSize above 8. For example,
                        ' TestRegSize 12 gives the mask 2^4 - 1 = 15.
                        CType(getControlFromName(Me, "txtUpDnRegMSBn" & intRegIndex), NumericUpDown).Value = regVals(0) And CByte(2 ^ (TestRegSize - 8) - 1)
                        CType(getControlFromName(Me, "txtUpDnRegLSBn" & intRegIndex), NumericUpDown).Value = regVals(1)
                    End If
                    Array.Clear(regVals, 0, regVals.Length)
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.CrLf + ex.Source + ControlChars.CrLf + ex.StackTrace)
        End Try
    End Sub

    Private Sub btnBBstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBBstart.Click
        Try
            ' Starting only when the worker is idle avoids the InvalidOperationException that
            ' RunWorkerAsync raises while it is busy; exceptions are otherwise swallowed.
            If bw.IsBusy <> True Then
                bw.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It reads the GPIO value and mask with argument 1, drives bit 0x04
    ''' low, then for each count drives it high and low with the delay between each edge, and
    ''' finally leaves it high. The other bits keep the values read at the start. Count 3 with delay
    ''' 10 gives three pulses over about 60 ms.
    ''' </summary>
    Private Sub bw_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        Dim gpioByte As Byte
        Dim gpioMask As Byte

        HID.isilhid_getGPIOvalue(1, gpioByte, gpioMask)

        HID.isilhid_setGPIOvalue(gpioByte And (Not &H4), 0)

        Dim delay As Integer = txtUpDnBBdelay.Value
        Dim cnt As Integer = txtUpDnBBcount.Value
        For i As Integer = 0 To cnt - 1
            ' Cancellation is checked once per pulse, so a cancel takes effect after the current
            ' pulse finishes.
            If bw.CancellationPending = True Then
                e.Cancel = True
                Exit For
            Else
                HID.isilhid_setGPIOvalue(gpioByte Or &H4, 0)
                Sleep(delay)

                HID.isilhid_setGPIOvalue(gpioByte And (Not &H4), 0)
                Sleep(delay)
            End If
        Next

        HID.isilhid_setGPIOvalue(gpioByte Or &H4, 0)
    End Sub

    ''' <summary>
    ''' This only requests cancellation; DoWork notices it at its next iteration and sets e.Cancel.
    ''' </summary>
    Private Sub btnBBcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBBcancel.Click
        If bw.IsBusy = True Then
            If bw.WorkerSupportsCancellation = True Then
                bw.CancelAsync()
            End If
        End If
    End Sub

    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        ' A cancel is reported before any error.
        If e.Cancelled = True Then
            MsgBox("Canceled!")
        ElseIf e.Error IsNot Nothing Then
            MsgBox("Error: " & e.Error.Message)
        Else
            MsgBox("Done!")
        End If
    End Sub

    ''' <summary>
    ''' Writes one register over I2C. Without write protect, it sends to WPSlaveAddr with regVal in
    ''' Meterdata(0), sends the data bytes from GPADCdata, logs the transfer, and waits myEEdelay
    ''' after success. With write protect, it first writes 0xDD to WPSlaveAddr, then writes the data
    ''' to SlaveAddr using myreg as the register. Error handling goes through HandleStatus.
    ''' </summary>
    Public Sub WriteI2C2(ByVal SlaveAddr As Byte, ByVal WPSlaveAddr As Byte, ByVal TestSlaveAddr As Byte, ByVal regVal As Integer, ByVal wordMSB As Integer, ByVal wordLSB As Integer, ByVal WPactive As Boolean, Optional ByVal WriteTwoByte As Boolean = False, Optional ByVal UseBit14 As Boolean = False, Optional ByVal EEwrite As Boolean = False, Optional ByVal IgnoreNack As Boolean = False)
        Dim MeterSlaveAddr As Byte
        Dim GPADCSlaveAddr As Byte

        Dim MeterWriteByte As Byte
        Dim GPADCWriteByte As Byte

        Dim writeLength As Byte = 1
        Dim readLength As Byte = 2

        Dim Meterdata() As Integer
        Dim GPADCdata() As Integer

        Dim SetBit14Active As Byte = 0

        ' 0x40 in the MSB is bit 14 of the 16-bit word. It is set only when both UseBit14 and
        ' EEwrite are true.
        If UseBit14 = True AndAlso EEwrite = True Then
            SetBit14Active = &H40
        End If

        If WPactive = False Then

            MeterSlaveAddr = WPSlaveAddr
            ' The address byte is the 7-bit address shifted left with the low (write) bit clear;
            ' for example, 0x50 becomes 0xA0.
            MeterWriteByte = (MeterSlaveAddr * &H2) Or 0
            ReDim Meterdata(readLength - 1)
            Meterdata(0) = regVal
            ' The transfer length follows the TwoByteWrite field, while the data layout below
            ' follows the WriteTwoByte parameter. GPADCdata gets one element more than
            ' writeLength.
            If TwoByteWrite = False Then
                writeLength = 1
            Else
                writeLength = 2
            End If
            ReDim GPADCdata(writeLength)
            If WriteTwoByte = False Then
                GPADCdata(0) = wordLSB
            Else
                GPADCdata(0) = wordMSB Or SetBit14Active
                GPADCdata(1) = wordLSB
            End If

            status = HID.isilhid_writeI2C(MeterWriteByte, writeLength, readLength, GPADCdata, Meterdata, False)
            Dim pecerror As Integer = Meterdata(0)
            If WriteTwoByte = True Then
                ' The logged value joins the bytes: MSB 0x41 and LSB 0x20 are logged as 0x4120.
                listboxobject.setvalues(status, pecerror, (GPADCdata(0) * 256) + GPADCdata(1), 0, SPIaddress, MeterSlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            Else
                If WriteTwoByte = False Then
                    listboxobject.setvalues(status, pecerror, GPADCdata(0), 0, SPIaddress, MeterSlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
                End If
            End If

            If status = 0 Then
                ''nothing
            Else
                ' Status 1 is passed over when IgnoreNack is set, and the EEPROM delay still
                ' follows.
                If IgnoreNack = True AndAlso status = 1 Then
                    ' ignore this error
                Else
                    HandleStatus()
                    Exit Sub
                End If
            End If

            ' The delay runs only after success or a tolerated status 1; other failures return
            ' before it.
            Sleep(myEEdelay)
        Else

            MeterSlaveAddr = SlaveAddr
            GPADCSlaveAddr = WPSlaveAddr

            MeterWriteByte = (MeterSlaveAddr * &H2) Or 0
            GPADCWriteByte = (GPADCSlaveAddr * &H2) Or 0

            readLength = 2
            ReDim Meterdata(readLength - 1)
            If TwoByteWrite = False Then
                writeLength = 1
            Else
                writeLength = 2
            End If
            ReDim GPADCdata(writeLength)
            Meterdata(0) = 0
            ' These fixed bytes (0, then 0xE2) go with the 0xDD write to the write-protect address
            ' as the first step.
            Meterdata(1) = &HE2

            If TwoByteWrite = False Then
                GPADCdata(0) = &HDD
                myreg = GPADCdata(0)
            Else
                GPADCdata(0) = 0
                GPADCdata(1) = &HDD
                myreg = GPADCdata(1)
            End If
            status = HID.isilhid_writeI2C(GPADCWriteByte, writeLength, readLength, GPADCdata, Meterdata, False)
            ' A failure here calls HandleStatus but does not stop the data write that follows.
            If status = 0 Then
                ''nothing
            Else
                HandleStatus()
            End If

            ' The data write uses the register saved in myreg from the first step.
            Meterdata(0) = myreg

            If TwoByteWrite = False Then
                GPADCdata(0) = wordLSB
            Else
                GPADCdata(0) = wordMSB Or SetBit14Active
                GPADCdata(1) = wordLSB
            End If

            status = HID.isilhid_writeI2C(MeterWriteByte, writeLength, readLength, GPADCdata, Meterdata, False)
            Dim pecerror As Integer = Meterdata(0)
            If WriteTwoByte = True Then
                listboxobject.setvalues(status, pecerror, (GPADCdata(0) * 256) + GPADCdata(1), 0, SPIaddress, MeterSlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            Else
                If WriteTwoByte = False Then
                    listboxobject.setvalues(status, pecerror, GPADCdata(0), 0, SPIaddress, MeterSlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
                End If
            End If

            If status = 0 Then
                ''nothing
            Else
                HandleStatus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads a register from TestSlaveAddr. The address is sent as a high byte and a low byte
    ''' (0x1A3 sends 1, then 0xA3). The result is returned as an array of one or two bytes,
    ''' depending on WriteTwoByte. On a nonzero status it logs 0xFFFF, calls HandleStatus and
    ''' returns an array whose first byte is 0.
    ''' </summary>
    Public Function ReadI2C2(ByVal SlaveAddr As Byte, ByVal TestSlaveAddr As Byte, ByVal regVal As Integer, ByVal WriteTwoByte As Boolean, ByVal ReadTwoByte As Boolean, Optional ByVal IgnoreNack As Boolean = False)
        Dim myslave As Byte
        Dim myWriteByte As Byte
        Dim mywriteLength As Byte
        Dim myreadLength As Byte
        Dim mydata1(1) As Byte
        Dim mydata2() As Integer
        Dim mydata3() As Integer
        Dim mydata4() As Byte

        myslave = TestSlaveAddr
        myWriteByte = (myslave * &H2) Or 0
        myreadLength = 2

        ReDim mydata3(myreadLength - 1)

        mydata3(0) = regVal \ 256
        mydata3(1) = (regVal And &HFF)

        If WriteTwoByte = False Then
            mywriteLength = 1
        Else
            mywriteLength = 2
        End If

        ' mydata2 has one spare element beyond the length requested; mydata4 holds exactly
        ' mywriteLength bytes.
        ReDim mydata2(mywriteLength)
        ReDim mydata4(mywriteLength - 1)

        status = HID.isilhid_readI2C(myWriteByte, mywriteLength, myreadLength, mydata2, mydata3, False)

        If status = 0 Then
            ''nothing
        Else
            listboxobject.setvalues(status, regVal, &HFFFF, 1, SPIaddress, myslave, frmMain.cboInterfaceSel.SelectedIndex)
            HandleStatus()
            mydata4(0) = &H0
            Return mydata4
        End If

        If WriteTwoByte = False Then
            For cnt As Integer = 0 To mywriteLength - 1
                mydata1(cnt) = (mydata2(cnt))
                mydata4(cnt) = (mydata2(cnt))
                listboxobject.setvalues(status, regVal, mydata2(cnt), 1, SPIaddress, myslave, frmMain.cboInterfaceSel.SelectedIndex)
            Next
        Else
            ' With two bytes the loop runs once, copies both bytes, and logs them as one 16-bit
            ' value (high byte times 256 plus low byte).
            For cnt As Integer = 0 To mywriteLength - 1 Step 2
                mydata1(cnt) = (mydata2(cnt))
                mydata4(cnt) = (mydata2(cnt))
                mydata1(cnt + 1) = (mydata2(cnt + 1))
                mydata4(cnt + 1) = (mydata2(cnt + 1))
                listboxobject.setvalues(status, regVal, (mydata2(cnt) * 256) + mydata2(cnt + 1), 1, SPIaddress, myslave, frmMain.cboInterfaceSel.SelectedIndex)
            Next
        End If
        Return mydata4
    End Function
End Class
