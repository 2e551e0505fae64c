' Event handlers for one page of the main form: a number box and trackbar that set a 10-bit output
' code held in registers 80 and 81, a manual single-register read and write panel that uses I2C or
' SPMI depending on cboInterfaceSel, two 8-bit GPIO ports driven through the HID adapter, and a
' test-mode panel that writes registers F8h, F9h, F1h and F0h. Form-level state links the
' handlers. preventTrkBar blocks register writes while values read from the device are loaded.
' RegVal2D keeps the register bytes that later writes send, CurrentGPIO1 and CurrentGPIO2 cache
' the checkbox ports until Write GPIO is pressed, and status is checked after bus and HID calls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "PAGE 3 METHODS"

#Region "Dynamic Ctrl Event Methods"

    ''' <summary>
    ''' Finds which BUCK number box raised the event from its index, clamps it to 0–1023, copies it
    ''' to the matching trackbar and recalculates the output. For index 1 only, it packs the code
    ''' into the cached bytes for registers 80 and 81, and writes them over I2C only when
    ''' chkautowriteDVS is checked.
    ''' </summary>
    Private Sub NumUpDnBUCK1DVS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnBUCK1.ValueChanged
        Dim myBucknum As Integer
        Dim myI2CcontrolOn As Boolean

        myBucknum = getControlIndex(CType(sender, NumericUpDown))

        If Not IsNumeric(CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(myBucknum)), NumericUpDown).Value) Then
            CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(myBucknum)), NumericUpDown).Value = CDec(0)
        End If 'just in case something accidentally got in there
        ' 1023 is the largest value that fits in the ten bits split across registers 80 and 81.
        If (CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(myBucknum)), NumericUpDown).Value > CDec(1023)) Then
            CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(myBucknum)), NumericUpDown).Value = CDec(1023)
        End If 'just in case something accidentally got in there

        CType(getControlFromName(Me, "trkBarBUCK" & CStr(myBucknum)), TrackBar).Value = CInt(Val(CType(getControlFromName(Me, "NumUpDnBUCK" & CStr(myBucknum)), NumericUpDown).Value))

        Call Calc_VOUT()

        Dim I2CIndex As Byte
        myI2CcontrolOn = False
        Dim tempwrite_bytes(1) As Byte
        If chkautowriteDVS.CheckState = CheckState.Checked Then
            myI2CcontrolOn = True
        End If

        ' btnReadPWRRAILS_Click sets preventTrkBar while it loads a value read from the device, so
        ' the packing and write below are skipped and the read value is not written straight back.
        If preventTrkBar = False Then
            If CInt(myBucknum) = 1 Then 'get the PWRstage controls limited

                ' Register 80 gets the upper eight bits of the code, for example 1023 \ 4 = 255.
                tempwrite_bytes(0) = CByte(trkBarBUCK1.Value \ 4)
                ' The two lowest code bits go into bits 7–6 of register 81 and bits 5–0 keep their
                ' cached value. Example: code 1023 with cached 05h gives (3 * 64) Or 5 = 197
                ' (C5h).
                tempwrite_bytes(1) = CByte(((trkBarBUCK1.Value And 3) * 64) Or (RegVal2D(81, 0) And 63))

                RegVal2D(80, 0) = tempwrite_bytes(0)
                RegVal2D(81, 0) = tempwrite_bytes(1)

                If myI2CcontrolOn = True Then
                    ' Registers 80 and 81 are written one byte at a time, in that order.
                    For bytecount As Integer = 0 To 1
                        I2CIndex = CByte(80 + bytecount)
                        WriteI2C(I2Caddress, 0, 0, I2CIndex, 0, RegVal2D(80 + bytecount, 0), False, False, False, False, False, 0, 30, False, False)
                    Next
                End If
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sends the cached RegVal2D bytes for registers 80 and 81 to the device without recomputing
    ''' them. While preventTrkBar is set, nothing is written.
    ''' </summary>
    Private Sub btnWritePWRRAILS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePWRRAILS0.Click
        Dim myI2Cindex As Integer = getControlIndex(CType(sender, Button))
        Dim myRegister As Byte
        Dim tempwrite_bytes(1) As Byte

        For bytecount As Integer = 0 To 1
            myRegister = CByte(80 + bytecount)
            tempwrite_bytes(0) = RegVal2D(myRegister, 0)
            If preventTrkBar = False Then WriteI2C(I2Caddress, 0, 0, myRegister, 0, RegVal2D(80 + bytecount, 0), False, False, False, False, False, 0, 30, False, False)
        Next
    End Sub

    ''' <summary>
    ''' Reads registers 80 and 81 in one two-byte read and rebuilds the 10-bit code by reversing the
    ''' packing in NumUpDnBUCK1DVS_ValueChanged. Example: bytes FFh and C5h give 255 * 4 + ((197 \
    ''' 64) And 3) = 1023.
    ''' </summary>
    Private Sub btnReadPWRRAILS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPWRRAILS.Click
        Dim data_bytes() As Byte
        Dim VoutCode As Integer = 0

        data_bytes = CType(ReadI2C(I2Caddress, 0, 80, False, 2, False, False, False), Byte())

        ' This is set before NumUpDnBUCK1.Value changes, so its ValueChanged handler only updates
        ' the display and does not repack or write registers.
        preventTrkBar = True 'do not run routines for generating register values

        VoutCode = data_bytes(0) * 4 + ((data_bytes(1) \ 64) And 3)

        NumUpDnBUCK1.Value = CType(IIf(VoutCode <= 1023, VoutCode, 1023), Decimal)

        For bytecount As Integer = 0 To 1
            ' The raw bytes are cached as read, so the six lower bits of register 81 are kept the
            ' next time the code is packed into it.
            RegVal2D(80 + bytecount, 0) = data_bytes(bytecount)
        Next

        ' The flag is cleared only after RegVal2D holds the read bytes.
        preventTrkBar = False   'enable routines for setting things

        Call Sleep(5)
    End Sub

    ''' <summary>
    ''' Hex-to-decimal calculator: shows the up-down value as decimal text.
    ''' </summary>
    Private Sub txtUpDnHexCalc_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtUpDnHexCalc.ValueChanged
        txtDECfromHEX.Text = CStr(Val(txtUpDnHexCalc.Value))
    End Sub

    Private Sub txtUpDnDecCalc_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtUpDnDecCalc.ValueChanged
        ' Decimal-to-hex calculator. hexpad gets a width of 16, the same kind of argument the
        ' address boxes pass as 8, 4 or myRegAddrBits.
        txtHEXfromDEC.Text = CStr(hexpad(CInt(Val(txtUpDnDecCalc.Value)), 16))
    End Sub

    ''' <summary>
    ''' Waits 800 ms unless preventInputPause is set, then limits the hex address to 0–7Fh for I2C
    ''' (index 0) or 0–Fh for SPMI (index 1). Text that numberIsNotValid rejects becomes zero.
    ''' Assigning Text raises this event again, and the nested run sees the in-range value.
    ''' </summary>
    Private Sub txtManualI2Caddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManualI2Caddr.TextChanged
        If preventInputPause = False Then Call Pause(800)

        If cboInterfaceSel.SelectedIndex = 0 Then
            If numberIsNotValid("&H" & Me.txtManualI2Caddr.Text) Then
                Me.txtManualI2Caddr.Text = hexpad(0, 8)
            End If
            ' Example: typing FF gives Val("&HFF") = 255, which is above 127, so the box is reset
            ' to 7F's padded form.
            If Val("&H" & Me.txtManualI2Caddr.Text) > 127 Then
                Me.txtManualI2Caddr.Text = hexpad(127, 8)
            End If
            If Val("&H" & Me.txtManualI2Caddr.Text) < 0 Then
                Me.txtManualI2Caddr.Text = hexpad(0, 8)
            End If
        ElseIf cboInterfaceSel.SelectedIndex = 1 Then
            If numberIsNotValid("&H" & Me.txtManualI2Caddr.Text) Then
                Me.txtManualI2Caddr.Text = hexpad(0, 4)
            End If
            If Val("&H" & Me.txtManualI2Caddr.Text) > 15 Then
                Me.txtManualI2Caddr.Text = hexpad(15, 4)
            End If
            If Val("&H" & Me.txtManualI2Caddr.Text) < 0 Then
                Me.txtManualI2Caddr.Text = hexpad(0, 4)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Waits like the address box, then resets invalid text to zero. The value is compared with
    ''' REGISTERMAX, but an oversized entry is replaced with myRegAddrMax (255 or 65535 from
    ''' chk16bitAddr_CheckedChanged), padded to myRegAddrBits.
    ''' </summary>
    Private Sub txtManualRegaddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManualRegaddr.TextChanged
        If preventInputPause = False Then Call Pause(800)

        If numberIsNotValid("&H" & txtManualRegaddr.Text) Then
            txtManualRegaddr.Text = hexpad(0, CByte(myRegAddrBits))
        End If
        ' Int64.Parse with HexNumber reads the text as plain hex digits, without the "&H" prefix
        ' that Val needs.
        If Int64.Parse(txtManualRegaddr.Text, System.Globalization.NumberStyles.HexNumber) > REGISTERMAX Then 'Val not working on Hex
            txtManualRegaddr.Text = hexpad(myRegAddrMax, CByte(myRegAddrBits))
        End If
        ' With HexNumber, sixteen digits whose top bit is set parse as a negative Int64, for
        ' example FFFFFFFFFFFFFFFF gives -1. That case is reset to zero.
        If Int64.Parse(txtManualRegaddr.Text, System.Globalization.NumberStyles.HexNumber) < 0 Then 'Val not working on Hex
            txtManualRegaddr.Text = hexpad(0, CByte(myRegAddrBits))
        End If
    End Sub

    ''' <summary>
    ''' Both manual hex boxes share one key filter, CheckValidEntryHEX, which decides which
    ''' keystrokes reach the text.
    ''' </summary>
    Private Sub ManualTextEntry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtManualI2Caddr.KeyPress, txtManualRegaddr.KeyPress
        Call CheckValidEntryHEX(sender, e)
    End Sub

#Region "Manual Write/Read Group Box"

    ''' <summary>
    ''' Toggles the clicked bit button between "1" (lime green) and "0" (gray), then rebuilds a
    ''' 12-bit value from all twelve button texts. Example: only buttons 0 and 3 showing "1" gives 1
    ''' + 8 = 9. Setting txtUpDnManual then runs RegDataToBits, which repaints the buttons from that
    ''' value.
    ''' </summary>
    Private Sub btnBit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBit0.Click, btnBit1.Click, btnBit2.Click, btnBit3.Click, btnBit4.Click, btnBit5.Click, btnBit6.Click, btnBit7.Click, btnBit8.Click, btnBit9.Click, btnBit10.Click, btnBit11.Click
        Dim myindex As Integer
        Dim i As Integer
        Dim manualValue As Integer = 0

        myindex = getControlIndex(CType(sender, Button))
        If CType(getControlFromName(Me, "btnBit" & CStr(myindex)), Button).Text = "1" Then
            CType(getControlFromName(Me, "btnBit" & CStr(myindex)), Button).Text = "0"
            CType(getControlFromName(Me, "btnBit" & CStr(myindex)), Button).BackColor = Color.Gray
        Else
            CType(getControlFromName(Me, "btnBit" & CStr(myindex)), Button).Text = "1"
            CType(getControlFromName(Me, "btnBit" & CStr(myindex)), Button).BackColor = Color.LimeGreen
        End If
        For i = 0 To 11
            ' Val turns each "1" or "0" text into a digit, and 2 ^ i is a Double, so CInt converts
            ' the running sum back to Integer.
            manualValue = CInt(manualValue + Val(CType(getControlFromName(Me, "btnBit" & CStr(i)), Button).Text) * (2 ^ i))
        Next 'i
        txtUpDnManual.Value = CDec(manualValue)
    End Sub


    ''' <summary>
    ''' Shows the first byte of a received array in the manual value box. Its ValueChanged handler
    ''' then updates the bit buttons.
    ''' </summary>
    Public Sub UpdateDisplay_ManualSPMIRead(ByVal data_bytes() As Byte)
        Dim SPMI_regval() As Byte = CType(data_bytes, Byte())

        txtUpDnManual.Value = CDec(SPMI_regval(0))


    End Sub

    Private Sub txtUpDnManual_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtUpDnManual.ValueChanged
        RegDataToBits()
    End Sub

    ''' <summary>
    ''' Sets each of the twelve bit buttons from the matching bit of txtUpDnManual, testing mask 2 ^
    ''' i. Bits above 11 are not shown. Example: value 9 lights buttons 0 and 3 and grays the rest.
    ''' </summary>
    Private Sub RegDataToBits()
        Dim myeval As Integer
        Dim i As Integer
        For i = 0 To 11
            myeval = CInt(2 ^ i)
            If (Convert.ToInt64(txtUpDnManual.Value) And myeval) > 0 Then
                CType(getControlFromName(Me, "btnBit" & CStr(i)), Button).Text = "1"
                CType(getControlFromName(Me, "btnBit" & CStr(i)), Button).BackColor = Color.LimeGreen
            Else
                CType(getControlFromName(Me, "btnBit" & CStr(i)), Button).Text = "0"
                CType(getControlFromName(Me, "btnBit" & CStr(i)), Button).BackColor = Color.Gray
            End If
        Next 'i
    End Sub

    ''' <summary>
    ''' Switches register addresses between 8 and 16 bits. myRegAddrMax becomes 2 ^ 8 - 1 = 255 or 2
    ''' ^ 16 - 1 = 65535, which the register box handler uses as its ceiling and padding width.
    ''' </summary>
    Private Sub chk16bitAddr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk16bitAddr.CheckedChanged
        If chk16bitAddr.CheckState = CheckState.Checked Then
            myRegAddrBits = 16
        Else
            myRegAddrBits = 8
        End If
        myRegAddrMax = CInt(2 ^ myRegAddrBits - 1)
    End Sub

    ''' <summary>
    ''' Shows the WP address box only when chkUseWP is checked. btnManualWrite_Click reads the same
    ''' check box to choose its write path.
    ''' </summary>
    Private Sub chkUseWP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseWP.CheckedChanged
        If chkUseWP.CheckState = CheckState.Checked Then
            lblI2CWP.Visible = True
            txtI2CWP.Visible = True
        Else
            lblI2CWP.Visible = False
            txtI2CWP.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Writes one byte from the manual panel. Without WP, it checks that the address and register
    ''' boxes are not empty, parses them as hex, and sends over I2C or SPMI according to
    ''' cboInterfaceSel. With WP, it also needs the WP address and always sends a WriteI2C call that
    ''' carries that address.
    ''' </summary>
    Private Sub btnManualWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualWrite1.Click, btnManualWrite0.Click
        Dim myindex As Integer = getControlIndex(CType(sender, Button))
        Dim i2caddr As Byte
        Dim wpaddrbyte As Byte
        Dim txaddr As Byte
        Dim regaddr As Integer
        Dim bytecount As Integer
        Dim regdata() As Integer
        Dim bitmode As Boolean
        Dim garbage As Boolean
        Dim SPMI_datavalue As Integer

        Dim errType As Byte = CByte(0)
        Dim errIndex As Byte = CByte(0)
        Dim errValue As Byte = CByte(0)

        'Note that the user checks whether or not an I2C Address is in use 
        If Me.chkUseWP.CheckState = CheckState.Unchecked Then
            If Me.txtManualI2Caddr.Text = "" Then
                If cboInterfaceSel.SelectedIndex = 0 Then
                    MsgBox("Please enter a valid I2C address")
                ElseIf cboInterfaceSel.SelectedIndex = 1 Then
                    MsgBox("Please enter a valid SPMI address")
                End If
                Exit Sub
            End If
            i2caddr = CByte(Val("&H" & Me.txtManualI2Caddr.Text))
            If Me.txtManualRegaddr.Text = "" Then
                MsgBox("Please enter a valid register address")
                Exit Sub
            End If
            regaddr = CInt(Val("&H" & Me.txtManualRegaddr.Text))
            bytecount = 0
            ' Only the low eight bits of the manual value are sent, for example 1A5h becomes A5h.
            SPMI_datavalue = (CInt(Me.txtUpDnManual.Value) And 255)


            ' Error-injection values are taken only in engineering mode with chkUseERR checked;
            ' otherwise they are zero. In this branch only the SPMI command receives them.
            If ((isEngineeringMode = True) AndAlso chkUseERR.CheckState = CheckState.Checked) Then
                errType = CByte(numUpDn_ERR_TYPE.Value)
                errIndex = CByte(numUpDn_ERR_INDEX.Value)
                errValue = CByte(numUpDn_ERR_VALUE.Value)
            Else
                errType = CByte(0)
                errIndex = CByte(0)
                errValue = CByte(0)
            End If

            'I2C VERSUS SPMI
            If (cboInterfaceSel.SelectedIndex = 0) Then
                WriteI2C(i2caddr, 0, 0, regaddr, bytecount, SPMI_datavalue, False, False, False, False, False, 0, 30, False, False)
            ElseIf (cboInterfaceSel.SelectedIndex = 1) Then 'SPMI case
                ' The SPMI write takes an Integer array, so the single data value is wrapped in a
                ' one-element array.
                ReDim regdata(0)
                regdata(0) = SPMI_datavalue
                doSPMI.CMD_ext_reg_write_long(i2caddr, regaddr, regdata, errType, errIndex, errValue)
            End If
        Else
            ' The WP path does not look at cboInterfaceSel, and its messages refer only to I2C.
            If Me.txtManualI2Caddr.Text = "" Then
                MsgBox("Please enter a valid I2C address")
                Exit Sub
            End If
            i2caddr = CByte(Val("&H" & Me.txtManualI2Caddr.Text))
            If Me.txtI2CWP.Text = "" Then
                MsgBox("Please enter a valid I2C WP address")
                Exit Sub
            End If
            wpaddrbyte = CByte(Val("&H" & Me.txtI2CWP.Text))
            If Me.txtManualRegaddr.Text = "" Then
                MsgBox("Please enter a valid register address")
                Exit Sub
            End If
            regaddr = CInt(Val("&H" & Me.txtManualRegaddr.Text))
            bytecount = 0
            SPMI_datavalue = (CInt(Me.txtUpDnManual.Value) And 255)
            ' wpaddrbyte goes in the second argument, where the non-WP calls pass 0. garbage is
            ' never assigned, so it is passed as False.
            WriteI2C(i2caddr, wpaddrbyte, 0, regaddr, bytecount, SPMI_datavalue, True, True, True, garbage, False, 0, 30, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Checks and parses the address and register boxes the same way as the write handler. For I2C,
    ''' it reads one byte and shows it at once. For SPMI, it only starts the read and does not
    ''' display a value here.
    ''' </summary>
    Public Sub btnManualRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead20496.Click
        Dim i2caddr As Byte
        Dim txaddr As Byte
        Dim regaddr As Integer

        Dim errType As Byte = CByte(0)
        Dim errIndex As Byte = CByte(0)
        Dim errValue As Byte = CByte(0)

        Dim thedata_bytes() As Byte
        Dim i As Integer

        Dim regdata() As Integer

        If Me.txtManualI2Caddr.Text = "" Then
            If cboInterfaceSel.SelectedIndex = 0 Then
                MsgBox("Please enter a valid I2C address")
            ElseIf cboInterfaceSel.SelectedIndex = 1 Then
                MsgBox("Please enter a valid SPMI address")
            End If
            Exit Sub
        End If
        i2caddr = CByte(Val("&H" & Me.txtManualI2Caddr.Text))
        If Me.txtManualRegaddr.Text = "" Then
            MsgBox("Please enter a valid register address")
            Exit Sub
        End If
        regaddr = CInt(Val("&H" & Me.txtManualRegaddr.Text))

        If ((isEngineeringMode = True) AndAlso chkUseERR.CheckState = CheckState.Checked) Then
            errType = CByte(numUpDn_ERR_TYPE.Value)
            errIndex = CByte(numUpDn_ERR_INDEX.Value)
            errValue = CByte(numUpDn_ERR_VALUE.Value)
        Else
            errType = CByte(0)
            errIndex = CByte(0)
            errValue = CByte(0)
        End If

        'I2C VERSUS SPMI
        If (cboInterfaceSel.SelectedIndex = 0) Then
            thedata_bytes = CType(ReadI2C(i2caddr, 0, regaddr, False, 1, False, False, False), Byte())
            txtUpDnManual.Value = CDec(thedata_bytes(0))
            Call Sleep(10)
        ElseIf (cboInterfaceSel.SelectedIndex = 1) Then 'SPMI case
            Dim ctrlIndex As Integer = getControlIndex(CType(sender, Button))
            Dim NextIndex As Integer = ctrlIndex
            ' The SPMI branch disables the clicked button and records its index and a byte count
            ' of 1 in ReadRegClicked and ReadRegClicked_bytes before issuing the read. Nothing in
            ' this handler enables the button again.
            CType(sender, Button).Enabled = False
            ReadRegClicked = NextIndex
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(i2caddr, regaddr, 0, errType, errIndex, errValue)

        End If

    End Sub

    ''' <summary>
    ''' Copies the address currently in use into the manual box, padded to 8 bits for I2C or 4 bits
    ''' for SPMI. These widths match the ranges enforced by txtManualI2Caddr_TextChanged.
    ''' </summary>
    Private Sub btnCopyAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyAddr.Click
        If cboInterfaceSel.SelectedIndex = 0 Then
            txtManualI2Caddr.Text = (hexpad(I2Caddress, 8))
        ElseIf cboInterfaceSel.SelectedIndex = 1 Then
            txtManualI2Caddr.Text = (hexpad(SPMIaddress, 4))
        End If
    End Sub

    ''' <summary>
    ''' Resets the three error-injection values to zero, the same values the read and write handlers
    ''' use when injection is off.
    ''' </summary>
    Private Sub btnPSVIP_ERR_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPSVIP_ERR_clear.Click
        numUpDn_ERR_TYPE.Value = CDec(0)
        numUpDn_ERR_INDEX.Value = CDec(0)
        numUpDn_ERR_VALUE.Value = CDec(0)
    End Sub


#End Region

#Region "GPIO"
    ''' <summary>
    ''' Rebuilds the whole port byte from its eight boxes whenever any box changes. A name
    ''' containing "one" or "two" picks which cache it updates. Nothing is sent until
    ''' BtnWriteGPIO_Click runs.
    ''' </summary>
    Private Sub ChkGPIOport_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkGPIOport_two7.CheckedChanged, chkGPIOport_two6.CheckedChanged, chkGPIOport_two5.CheckedChanged, chkGPIOport_two4.CheckedChanged, chkGPIOport_two3.CheckedChanged, chkGPIOport_two2.CheckedChanged, chkGPIOport_two1.CheckedChanged, chkGPIOport_two0.CheckedChanged, chkGPIOport_one7.CheckedChanged, chkGPIOport_one6.CheckedChanged, chkGPIOport_one5.CheckedChanged, chkGPIOport_one4.CheckedChanged, chkGPIOport_one3.CheckedChanged, chkGPIOport_one2.CheckedChanged, chkGPIOport_one1.CheckedChanged, chkGPIOport_one0.CheckedChanged

        ReDim wordTemp(0)
        Dim mychk As CheckBox = CType(sender, CheckBox)
        wordTemp = CType(ValueSetGPIOport(mychk), Byte())

        If mychk.Name.Contains("one") Then CurrentGPIO1 = CByte(wordTemp(0))
        If mychk.Name.Contains("two") Then CurrentGPIO2 = CByte(wordTemp(0))
    End Sub

    ''' <summary>
    ''' Returns a two-byte array; callers use only element 0. Bit i is set when box i of the named
    ''' port is checked, for example boxes 0 and 7 give 1 Or 128 = 129. The function has no declared
    ''' return type, so with Option Strict Off the caller casts the result back to Byte().
    ''' </summary>
    Private Function ValueSetGPIOport(ByVal myctrl As Control)
        ' Builds the GPIO port value from the checkbox states
        Dim mytempbytes(1) As Byte
        Dim myByteVal As Byte = CByte(0)
        Dim i As Integer
        Dim mynametest As String = myctrl.Name
        If myctrl.Name.Contains("one") Then
            For i = 0 To 7
                If CType(getControlFromName(Me, "chkGPIOport_one" & i.ToString), CheckBox).CheckState = CheckState.Checked Then
                    myByteVal = myByteVal Or CByte(2 ^ i)
                End If
            Next i
        ElseIf myctrl.Name.Contains("two") Then
            For i = 0 To 7
                If CType(getControlFromName(Me, "chkGPIOport_two" & i.ToString), CheckBox).CheckState = CheckState.Checked Then
                    myByteVal = myByteVal Or CByte(2 ^ i)
                End If
            Next i
        End If
        mytempbytes(0) = CByte(myByteVal)
        Return mytempbytes

    End Function

    ''' <summary>
    ''' Reads both GPIO ports from the HID adapter and sets each checkbox from its bit. A nonzero
    ''' status is treated as no connection and stops the update. Any box whose state changes raises
    ''' ChkGPIOport_CheckedChanged, which refreshes the cached port byte.
    ''' </summary>
    Public Sub BtnReadGPIO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadGPIO.Click
        Dim gpioA As Byte
        Dim gpioB As Byte

        Try
            status = HID.isilhid_getGPIOvalue(CByte(1), gpioA, gpioB)

            If status = 0 Then

                For i As Integer = 0 To 7
                    ' Masks bit i and shifts it down to 0 or 1. Example: gpioA = 05h with i = 2
                    ' gives (5 And 4) >> 2 = 1, so box 2 is checked.
                    If (((CLng(gpioA) And CLng(Math.Pow(2, i))) >> i) And &H1) Then
                        CType(modSupport.getControlFromName(Me, "chkGPIOport_one" & CStr(i)), CheckBox).CheckState = CheckState.Checked
                    Else
                        CType(modSupport.getControlFromName(Me, "chkGPIOport_one" & CStr(i)), CheckBox).CheckState = CheckState.Unchecked
                    End If
                Next i

                For i As Integer = 0 To 7
                    If (((CLng(gpioB) And CLng(Math.Pow(2, i))) >> i) And &H1) Then
                        CType(modSupport.getControlFromName(Me, "chkGPIOport_two" & CStr(i)), CheckBox).CheckState = CheckState.Checked
                    Else
                        CType(modSupport.getControlFromName(Me, "chkGPIOport_two" & CStr(i)), CheckBox).CheckState = CheckState.Unchecked
                    End If
                Next i
            Else
                HIDnotConnect()
                Exit Sub
            End If


        Catch ex As Exception
            MsgBox("Reading GPIO failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the cached port bytes, which are only as current as the last CheckedChanged event on
    ''' each port.
    ''' </summary>
    Private Sub BtnWriteGPIO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteGPIO.Click
        Dim gpioA As Byte = CurrentGPIO1
        Dim gpioB As Byte = CurrentGPIO2

        Try
            HID.isilhid_setGPIOvalue(gpioA, gpioB)
        Catch ex As Exception
            MsgBox("Writing GPIO failed: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Test Mode Group Box"

    ''' <summary>
    ''' Index 0 asks for confirmation, then writes 8Bh to F8h and D3h to F9h. Each write runs only
    ''' if status was 0 after the one before it, and full success turns the button lime and enables
    ''' the test group. Index 1 writes 0 to both registers, turns the button red, disables the group
    ''' and tells the user to reselect the interface.
    ''' </summary>
    Private Sub btnTestMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestMode0.Click, btnTestMode1.Click
        Dim i2caddr As Integer
        Dim mymyBytes(1) As Byte
        Dim mymyindex As Integer

        mymyindex = getControlIndex(CType(sender, Button))
        If mymyindex = 0 Then 'enter test mode
            Dim message As String
            Dim myMsgBtnAns As Integer
            message = "About to attempt Test Mode Access!" & VB.Chr(13) & VB.Chr(10) & "Is VPROG_TEST > VIH?"
            myMsgBtnAns = myMsgBox(message, "Elmerex", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If myMsgBtnAns = MsgBoxResult.Yes Then

                'reg &HF8 data &H8B Unlock Test Register
                i2caddr = &HF8
                mymyBytes(0) = &H0
                mymyBytes(1) = &H8B
                ' mymyBytes(0) is 0 and fills the argument slot where other calls pass a zero byte
                ' count. The data byte goes in as an Integer.
                WriteI2C(I2Caddress, CByte(0), CByte(0), CInt(i2caddr), mymyBytes(0), CInt(mymyBytes(1)), False, False, False, False, False, 0, 30, False, False)
                If status = 0 Then
                    'reg &HF9 data &HD3 Test Mode
                    i2caddr = &HF9
                    mymyBytes(1) = &HD3
                    WriteI2C(I2Caddress, CByte(0), CByte(0), CInt(i2caddr), mymyBytes(0), CInt(mymyBytes(1)), False, False, False, False, False, 0, 30, False, False)
                    If status = 0 Then
                        btnTestMode0.BackColor = Color.Lime
                        gBoxTestMode.Enabled = True
                    End If
                End If
            End If
        Else
            mymyBytes(0) = &H0
            mymyBytes(1) = &H0

            'reg &HF8 data &H00
            i2caddr = &HF8
            WriteI2C(I2Caddress, CByte(0), CByte(0), CInt(i2caddr), mymyBytes(0), CInt(mymyBytes(1)), False, False, False, False, False, 0, 30, False, False)
            If status = 0 Then

                'reg &HF9 data &H00 leave Test Mode
                i2caddr = &HF9
                WriteI2C(I2Caddress, CByte(0), CByte(0), CInt(i2caddr), mymyBytes(0), CInt(mymyBytes(1)), False, False, False, False, False, 0, 30, False, False)
                If status = 0 Then
                    btnTestMode0.BackColor = Color.Red
                    gBoxTestMode.Enabled = False
                    myMsgBox("The selected interface Is determined by the state of VPROG_TEST. Set the GUI Selected Interface accordingly.", "Elmerex", MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The selected index is used directly as the enable tag. All four test groups are disabled
    ''' first, then at most one is enabled. Any index not listed, including -1 when nothing is
    ''' selected, shows a message and leaves them all disabled.
    ''' </summary>
    Private Sub CboTEST_BlockEn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTEST_BlockEn.SelectedIndexChanged
        Dim en_tag As Integer = cboTEST_BlockEn.SelectedIndex   ' 0 = disable all, 1 = CBias, 2 = CVDDLDO, 4 = Modulator, 14 = Digital

        gBox_Test_CentralBias.Enabled = False
        gBox_Test_CVDDLDO.Enabled = False
        gBox_Test_Modulator.Enabled = False
        gBox_Test_Digital.Enabled = False

        If en_tag = 0 Then
            'none
        ElseIf en_tag = 1 Then
            gBox_Test_CentralBias.Enabled = True
        ElseIf en_tag = 2 Then
            gBox_Test_CVDDLDO.Enabled = True
        ElseIf en_tag = 4 Then
            gBox_Test_Modulator.Enabled = True
        ElseIf en_tag = 14 Then
            gBox_Test_Digital.Enabled = True
        Else
            'error
            MsgBox("please choose a valid setting")
        End If

    End Sub


    ''' <summary>
    ''' Chooses the write from a substring of the clicked button's name. BlockEn writes the combo
    ''' index to F1h. CentralBias and CVDDLDO write the index, masked to 5 or 4 bits, to F0h.
    ''' Digital writes the unmasked index to F0h. Modulator writes F1h and then F0h.
    ''' </summary>
    Private Sub btnWrite_TestBlocks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_Test_BlockEn.Click, btnWrite_Test_CentralBias.Click, btnWrite_Test_CVDDLDO.Click, btnWrite_Test_Modulator.Click, btnWrite_Test_Digital.Click
        Dim theCtrl As Button = CType(sender, Button)
        Dim regaddr As Integer
        Dim regdata() As Integer
        ReDim regdata(0)

        Dim ModClockDiv As Byte = CByte(0)
        Dim ModBlockEn As Byte = CByte(0)
        Dim BlockEn As Byte = CByte(0)
        Dim otherdata As Byte = CByte(0)

        If theCtrl.Name.Contains("BlockEn") Then
            BlockEn = CByte(CType(getControlFromName(Me, "cboTest_BlockEn"), ComboBox).SelectedIndex)
            regaddr = &HF1
            'do write here
            regdata(0) = CInt(BlockEn)

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)

        ElseIf theCtrl.Name.Contains("CentralBias") Then
            otherdata = CByte(CType(getControlFromName(Me, "cboTest_CentralBias"), ComboBox).SelectedIndex)
            regaddr = &HF0
            'do write here
            regdata(0) = CInt(otherdata And CByte(31))

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)

        ElseIf theCtrl.Name.Contains("CVDDLDO") Then
            otherdata = CByte(CType(getControlFromName(Me, "cboTest_CVDDLDO"), ComboBox).SelectedIndex)
            regaddr = &HF0
            'do write here
            regdata(0) = CInt(otherdata And CByte(15))

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)

        ElseIf theCtrl.Name.Contains("Modulator") Then
            otherdata = CByte(CType(getControlFromName(Me, "cboTest_Modulator"), ComboBox).SelectedIndex)
            ' In the check list, items 0 and 1 set divider bits 1 and 0, and items 2–6 set bits 7
            ' down to 3 of the F0h byte on top of the combo index. Example: items 0 and 2 with
            ' combo index 3 give ModClockDiv = 2 and otherdata = 3 Or 128 = 131.
            For Each i As Object In chkListBoxTestModulator.CheckedIndices
                If i = 0 Then
                    ModClockDiv = CByte(ModClockDiv Or CByte(2))
                End If
                If i = 1 Then
                    ModClockDiv = CByte(ModClockDiv Or CByte(1))
                End If
                If i = 2 Then
                    otherdata = CByte(otherdata Or CByte(128))
                End If
                If i = 3 Then
                    otherdata = CByte(otherdata Or CByte(64))
                End If
                If i = 4 Then
                    otherdata = CByte(otherdata Or CByte(32))
                End If
                If i = 5 Then
                    otherdata = CByte(otherdata Or CByte(16))
                End If
                If i = 6 Then
                    otherdata = CByte(otherdata Or CByte(8))
                End If
            Next
            BlockEn = CByte(4)      'Modulator Enable
            regaddr = &HF1
            'do write here
            regdata(0) = CInt((ModClockDiv * CByte(16)) Or BlockEn)

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)

            regaddr = &HF0
            'do write here
            regdata(0) = CInt(otherdata)

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)

        ElseIf theCtrl.Name.Contains("Digital") Then
            otherdata = CByte(CType(getControlFromName(Me, "cboTest_Digital"), ComboBox).SelectedIndex)
            regaddr = &HF0
            'do write here
            regdata(0) = CInt(otherdata)

            WriteI2C(I2Caddress, CByte(0), CByte(0), regaddr, CInt(0), regdata(0), False, False, False, False, False, 0, 30, False, False)
        Else
            'error
            MsgBox("issus with btnWrite_TestBlocks")
        End If

    End Sub


    ''' <summary>
    ''' Sets showEngrForm from the clicked button's name before frmExtras is shown, so the flag is
    ''' already in place when that form opens.
    ''' </summary>
    Private Sub btnTestTrimForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestTrimForm.Click, btnBitwiseCustomerForm.Click
        Dim theobj As Button = CType(sender, Button)
        If theobj.Name.Contains("TestTrim") Then
            showEngrForm = True
        End If
        If theobj.Name.Contains("BitwiseCustomer") Then
            showEngrForm = False
        End If
        My.Forms.frmExtras.Show()
    End Sub

#End Region

    ''' <summary>
    ''' GetDLLinfo must run first because it fills DLLinfo, which is then shown.
    ''' </summary>
    Private Sub btnGetDLLinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDLLinfo.Click
        Call GetDLLinfo()
        txtGetDLLinfo.Text = DLLinfo

    End Sub

    ''' <summary>
    ''' GetHIDinfo fills HIDinfo before it is copied into the text box.
    ''' </summary>
    Private Sub btnGetHIDinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetHIDinfo.Click
        Call GetHIDinfo()
        txtGetHIDinfo.Text = HIDinfo

    End Sub

    Private Sub btnClearHIDinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearHIDinfo.Click
        txtGetHIDinfo.Text = ""
        txtGetDLLinfo.Text = ""
    End Sub
#End Region


End Class
