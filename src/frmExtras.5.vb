' Keeps the register, manual-word and search panels of frmExtras in step with the device. Each
' register group pairs a numeric LSB box, and an MSB box for two-byte registers, with bit
' checkboxes: the ValueChanged handlers split a byte into checkbox states, and the checkbox
' handler rebuilds the bytes. The shared flags preventChk and preventInputPause stop these two
' directions from triggering each other. Read and write buttons parse the register address from
' the group's caption, check the IO page for PMIC parts and call ReadReg or WriteRegEE, which talk
' to the I2C device through HID and log each transfer to listboxobject. The search handlers walk
' the tab controls and collect matching labels into SearchResult.
Option Explicit On

Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Drawing
Imports isilhid
Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

#Region "Registers"
    ''' <summary>
    ''' Spreads the MSB box value over the checkboxes for bits 8 and up of this register group. Bit
    ''' checkboxes are named "chkRegBit" plus the group index times 100 plus the bit number, so
    ''' group 3 bit 9 is chkRegBit309.
    ''' </summary>
    Private Sub txtUpDnRegMSBn_ValueChanged(sender As Object, e As EventArgs)

        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, NumericUpDown))
        ' preventChk makes chkRegBit_CheckedChanged skip rebuilding the numeric values while this
        ' loop sets checkboxes, so the two handlers do not keep triggering each other.
        preventChk = True
        Dim myHead As String
        Dim myAddr As Integer
        ' The group caption carries the register address as hex after "::". For example,
        ' "NAME::1A" gives 0x1A.
        myHead = CType(getControlFromName(Me, "RegBox" & cindex), GroupBox).Text
        Dim heads = Regex.Split(myHead, "::")
        myAddr = Val("&H" & heads(1))
        Dim newval As Byte
        newval = Val(CType(getControlFromName(Me, "txtUpDnRegMSBn" & cindex), NumericUpDown).Value)
        RegVal2D(myAddr, 1) = newval
        Dim x As Byte
        ' Runs only over the bits above 8 that the register has. With TestRegSize 12, x goes 0..3
        ' and fills checkboxes 8..11.
        For x = 0 To TestRegSize - 1 - 8 '0 indexed, hence -1
            ' Takes the low bit as the check state (0 unchecked, 1 checked), subtracts it and
            ' halves, so the division is always exact. For example, 11 gives bits 1,1,0,1.
            CType(getControlFromName(Me, "chkRegBit" & cindex * 100 + x + 8), CheckBox).CheckState = newval Mod 2
            newval -= CType(getControlFromName(Me, "chkRegBit" & cindex * 100 + x + 8), CheckBox).CheckState
            newval /= 2
        Next
        preventChk = False
    End Sub

    ''' <summary>
    ''' Same decomposition as the MSB handler, but for checkboxes 0..7 and RegVal2D column 0.
    ''' </summary>
    Private Sub txtUpDnRegLSBn_ValueChanged(sender As Object, e As EventArgs)
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, NumericUpDown))
        preventChk = True
        Dim myHead As String
        Dim myAddr As Integer
        myHead = CType(getControlFromName(Me, "RegBox" & cindex), GroupBox).Text
        Dim heads = Regex.Split(myHead, "::")
        myAddr = Val("&H" & heads(1))
        Dim newval As Byte
        newval = Val(CType(getControlFromName(Me, "txtUpDnRegLSBn" & cindex), NumericUpDown).Value)
        RegVal2D(myAddr, 0) = newval
        Dim x As Byte
        For x = 0 To 7
            CType(getControlFromName(Me, "chkRegBit" & cindex * 100 + x), CheckBox).CheckState = newval Mod 2
            newval -= CType(getControlFromName(Me, "chkRegBit" & cindex * 100 + x), CheckBox).CheckState
            newval /= 2
        Next
        preventChk = False
    End Sub

    ''' <summary>
    ''' Rebuilds the LSB, and the MSB for two-byte registers, from the checkbox states and writes
    ''' them back to the numeric boxes. Those boxes then refresh the checkboxes again under
    ''' preventChk.
    ''' </summary>
    Private Sub chkRegBit_CheckedChanged(sender As Object, e As EventArgs)
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, CheckBox))
        Dim x As Integer
        Dim newMSBval As Byte = 0
        Dim newLSBval As Byte = 0
        Dim cidx2 As Byte
        ' Dividing by 100 and assigning to a Byte rounds away the bit number. For example, 312/100
        ' = 3.12 gives group 3. This holds because bit numbers stay well under 50.
        cidx2 = cindex / 100
        ' When a numeric box is driving the checkboxes, nothing is recomputed here; otherwise the
        ' half-updated bits would be written back.
        If preventChk = False Then
            preventInputPause = True
            For x = 0 To 7
                newLSBval += CType(getControlFromName(Me, "chkRegBit" & 100 * cidx2 + x), CheckBox).CheckState * 2 ^ x
            Next
            If TwoByteWrite = True Then
                ' Checkbox x+8 contributes 2^x to the MSB, so the MSB holds only the bits the
                ' register size allows.
                For x = 0 To TestRegSize - 1 - 8 '0 and 8 indexed, hence -1, -8
                    newMSBval += CType(getControlFromName(Me, "chkRegBit" & 100 * cidx2 + x + 8), CheckBox).CheckState * 2 ^ x
                Next
            End If

            If TwoByteWrite = True Then
                CType(getControlFromName(Me, "txtUpDnRegMSBn" & cidx2), NumericUpDown).Value = newMSBval
            End If
            CType(getControlFromName(Me, "txtUpDnRegLSBn" & cidx2), NumericUpDown).Value = newLSBval
        End If
        ' Cleared even when preventChk skipped the update, so later text changes in txtManAddr
        ' pause again.
        preventInputPause = False
    End Sub

    ''' <summary>
    ''' Checks every bit the register size covers. Bit 14 is handled separately because it can lie
    ''' outside TestRegSize and acts as the EE-write flag when UseB14 is set.
    ''' </summary>
    Private Sub btnSetRegn_Click(sender As Object, e As EventArgs)
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, Button))
        Dim x As Byte
        For x = 0 To TestRegSize - 1
            CType(getControlFromName(Me, "chkRegBit" & 100 * cindex + x), CheckBox).CheckState = CheckState.Checked
        Next
        If UseB14 = True Then
            CType(getControlFromName(Me, "chkRegBit" & 100 * cindex + 14), CheckBox).CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnSetRegn_Click: unchecks the register bits and, under UseB14, the bit 14 flag.
    ''' </summary>
    Private Sub btnClearRegn_Click(sender As Object, e As EventArgs)
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, Button))
        Dim x As Byte
        For x = 0 To TestRegSize - 1
            CType(getControlFromName(Me, "chkRegBit" & 100 * cindex + x), CheckBox).CheckState = CheckState.Unchecked
        Next
        If UseB14 = True Then
            CType(getControlFromName(Me, "chkRegBit" & 100 * cindex + 14), CheckBox).CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Writes the group's current MSB/LSB to the device. Checkbox 14 turns on the EE-write path
    ''' only in two-byte mode.
    ''' </summary>
    Private Sub btnWriteTestRegn_Click(sender As Object, e As EventArgs)

        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, Button))
        Dim myAddr As Integer
        Dim myVarMSB As Byte
        Dim myVarLSB As Byte
        Dim myEEwrite As Boolean
        Dim myIgnoreNack As Boolean
        Dim modRegDataMSB(0) As Integer
        Dim modRegDataLSB(0) As Integer

        Try
            If TwoByteWrite = True Then
                If CType(getControlFromName(Me, "chkRegBit" & cindex * 100 + 14), CheckBox).CheckState = CheckState.Checked Then
                    myEEwrite = True
                Else
                    myEEwrite = False
                End If
            Else
                myEEwrite = False
            End If
            myIgnoreNack = False
            Dim head As String
            head = CType(getControlFromName(Me, "RegBox" & cindex), GroupBox).Text
            Dim heads = Regex.Split(head, "::")
            Dim RegAddr As Integer
            RegAddr = Val("&H" & heads(1))
            Dim RegAddrPageIn As Integer
            ' For PMIC parts, the upper part of the caption address is the IO page. For example,
            ' 0x1A3 is page 1, register 0xA3, and it is refused unless cboIOPAGE has index 1
            ' selected.
            RegAddrPageIn = RegAddr \ 256
            If isPMIC = True And RegAddrPageIn <> cboIOPAGE.SelectedIndex Then
                MsgBox("IO_PAGE mismatch, check the selection")
                Exit Sub
            ElseIf isPMIC = True And RegAddrPageIn = cboIOPAGE.SelectedIndex Then
                myAddr = RegAddr And &HFF
            Else
                myAddr = RegAddr
            End If
            If TwoByteWrite = False Then
                myVarMSB = 0
                myVarLSB = Val(CType(getControlFromName(Me, "txtUpDnRegLSBn" & cindex), NumericUpDown).Value)
            Else
                myVarMSB = Val(CType(getControlFromName(Me, "txtUpDnRegMSBn" & cindex), NumericUpDown).Value)
                myVarLSB = Val(CType(getControlFromName(Me, "txtUpDnRegLSBn" & cindex), NumericUpDown).Value)
            End If
            ' Only interface index 0 performs the I2C write through WriteRegEE.
            If frmMain.cboInterfaceSel.SelectedIndex > 0 Then
                modRegDataMSB(0) = myVarMSB
                modRegDataLSB(0) = myVarLSB
                'if used with HW i2c
                If frmMain.cboInterfaceSel.SelectedIndex = 1 Then
                    'if used with HW SPI
                ElseIf frmMain.cboInterfaceSel.SelectedIndex = 2 Then
                End If
            Else
                WriteRegEE(myAddr, myVarMSB, myVarLSB, TwoByteWrite, UseB14, myEEwrite, myIgnoreNack)
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one or two data bytes to register regVal of the device at I2Ctestaddress, logs the
    ''' transfer and then waits. EE writes use myEEdelay and other writes use myWRdelay.
    ''' </summary>
    Private Sub WriteRegEE(ByVal regVal As Integer, ByVal wordMSB As Integer, ByVal wordLSB As Integer, ByVal WriteTwoByte As Boolean, ByVal UseBit14 As Boolean, Optional ByVal EEwrite As Boolean = False, Optional ByVal IgnoreNack As Boolean = False)

        Try


            Dim Addr, aAddr, startAddr, len As Byte
            Dim DataOut() As Integer
            Dim AddrOut() As Integer
            Dim sendEEbyte As Byte

            ' Bit 14 of the word is bit 6 of the MSB, so it is added as 64. For example, MSB 0x07
            ' with EE becomes 0x47.
            If UseBit14 = True And EEwrite = True Then
                sendEEbyte = 64
            Else
                sendEEbyte = 0
            End If

            'i2c slave address
            aAddr = I2Ctestaddress
            ' Shifts the 7-bit address left and leaves bit 0 clear for a write. For example, 0x50
            ' becomes 0xA0. An address above 127 overflows the Byte and ends in the Catch.
            Addr = aAddr * 2 Or 0
            startAddr = 1 '0=slaveaddress, 1=startreg, 2=dataregs
            ' startAddr is the count of register-address bytes, so AddrOut gets exactly one
            ' element holding the low byte of regVal.
            ReDim AddrOut(startAddr - 1)
            AddrOut(0) = regVal And &HFF
            If WriteTwoByte = False Then
                len = 1
            Else : len = 2
            End If
            ' DataOut gets len+1 elements; only the first len are filled and len tells the HID
            ' call how many to send.
            ReDim DataOut(len)
            If WriteTwoByte = False Then
                DataOut(0) = wordLSB
            Else : DataOut(0) = wordMSB Or sendEEbyte
                DataOut(1) = wordLSB
            End If
            status = HID.isilhid_writeI2C(Addr, len, startAddr, DataOut, AddrOut, False)
            If WriteTwoByte = True Then
                ' The log value for two bytes is MSB*256+LSB, including the EE bit. For example,
                ' 0x47,0xFF is logged as 0x47FF. The fourth argument is 0 on every write path in
                ' this form and 1 on every read path.
                listboxobject.setvalues(status, regVal, (DataOut(0) * 256) + DataOut(1), 0, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
            ElseIf WriteTwoByte = False Then
                listboxobject.setvalues(status, regVal, DataOut(0), 0, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
            End If

            If status = 0 Then
                'do nothing
            Else
                ' A status of 1 is tolerated only when IgnoreNack is set. Any other nonzero status
                ' goes to HandleStatus and skips the post-write delay.
                If IgnoreNack = True And status = 1 Then
                    'do nothing
                Else
                    HandleStatus()
                    Exit Sub
                End If

            End If
            If EEwrite = True Then
                Sleep(myEEdelay)
            Else
                Sleep(myWRdelay)
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the register named in the group caption and loads the result into the numeric boxes,
    ''' which in turn refresh the bit checkboxes.
    ''' </summary>
    Private Sub btnReadTestRegn_Click(sender As Object, e As EventArgs)

        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, Button))
        Dim myAdr As Integer
        Dim head As String
        Dim myVar() As Byte
        Try
            head = CType(getControlFromName(Me, "RegBox" & cindex), GroupBox).Text
            Dim heads = Regex.Split(head, "::")
            Dim RegAddr As Integer
            RegAddr = Val("&H" & heads(1))
            Dim RegAddrPageIn As Integer
            RegAddrPageIn = RegAddr \ 256
            If isPMIC = True And RegAddrPageIn <> cboIOPAGE.SelectedIndex Then
                MsgBox("IO_PAGE mismatch, check the selection")
                Exit Sub
            ElseIf isPMIC = True And RegAddrPageIn = cboIOPAGE.SelectedIndex Then
                myAdr = RegAddr And &HFF
            Else
                myAdr = RegAddr
            End If
            ' Only interface index 0 reads the device; other selections return before touching the
            ' controls.
            If frmMain.cboInterfaceSel.SelectedIndex > 0 Then
                Exit Sub
            Else
                myVar = ReadReg(myAdr, TwoByteWrite)
            End If
            If TwoByteWrite = False Then
                CType(getControlFromName(Me, "txtUpDnRegLSBn" & cindex), NumericUpDown).Value = myVar(0)
            Else
                ' Masks the MSB to the register's width. With TestRegSize 12 the mask is 15, which
                ' also drops the 0x40 EE flag, so the flag checkbox is then cleared separately.
                CType(getControlFromName(Me, "txtUpDnRegMSBn" & cindex), NumericUpDown).Value = myVar(0) And CByte((2 ^ (TestRegSize - 8)) - 1)
                CType(getControlFromName(Me, "txtUpDnRegLSBn" & cindex), NumericUpDown).Value = myVar(1)
            End If
            If UseB14 = True Then
                CType(getControlFromName(Me, "chkRegBit" & 100 * cindex + 14), CheckBox).CheckState = CheckState.Unchecked
            End If
            Array.Clear(myVar, 0, myVar.Length)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a Byte array of one or two elements with the register contents. On a nonzero status
    ''' it logs 0xFFFF as the value and returns zeros. On an exception it returns a zero array of
    ''' the same length, so callers can always index it.
    ''' </summary>
    Private Function ReadReg(ByVal regVal As Integer, ByVal WriteTwoByte As Boolean)

        Try
            Dim Addr, startAddr, len As Byte
            Dim DataOut() As Integer
            Dim AddrOut() As Integer
            Dim var(1) As Byte
            Dim aAddr As Byte


            'i2c slave address
            aAddr = I2Ctestaddress
            ' Uses the same address byte as WriteRegEE, with bit 0 clear.
            Addr = aAddr * 2 Or 0
            startAddr = 1 '0=slaveaddress, 1=startreg, 2=dataregs
            ReDim AddrOut(startAddr - 1)
            AddrOut(0) = regVal And &HFF
            If WriteTwoByte = False Then
                len = 1
            Else : len = 2
            End If
            ReDim DataOut(len)
            ' Resizes var to the number of bytes read, replacing the two-element array declared
            ' above.
            ReDim var(0 To len - 1)

            status = HID.isilhid_readI2C(Addr, len, startAddr, DataOut, AddrOut, False)
            If status = 0 Then
                'do nothing
            Else
                listboxobject.setvalues(status, regVal, &HFFFF, 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
                HandleStatus()
                var(0) = 0
                ReadReg = var
                Exit Function
            End If
            If WriteTwoByte = False Then
                var(0) = DataOut(0)
                listboxobject.setvalues(status, regVal, DataOut(0), 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
            Else
                var(0) = DataOut(0)
                var(1) = DataOut(1)
                listboxobject.setvalues(status, regVal, (DataOut(0) * 256) + DataOut(1), 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
            End If

            ReadReg = var
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
            ReadReg = New Byte(If(WriteTwoByte, 1, 0)) {}
        End Try

    End Function
#End Region

#Region "Manual Write"
    ''' <summary>
    ''' Rebuilds the manual MSB/LSB from the 16 chkTestWord checkboxes. Unlike the register panel,
    ''' the width here is fixed at 16 bits.
    ''' </summary>
    Private Sub chkTestWord_CheckedChanged(sender As Object, e As EventArgs)
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, CheckBox))
        Dim x As Integer
        Dim newMSBval As Byte = 0
        Dim newLSBval As Byte = 0
        If preventChk = False Then
            preventInputPause = True
            For x = 0 To 7
                newLSBval += CType(getControlFromName(Me, "chkTestWord" & x), CheckBox).CheckState * 2 ^ x
            Next
            For x = 0 To 7
                newMSBval += CType(getControlFromName(Me, "chkTestWord" & x + 8), CheckBox).CheckState * 2 ^ x
            Next
            txtUpDnManualMSB.Value = newMSBval
            txtUpDnManualLSB.Value = newLSBval
        End If
        preventInputPause = False
    End Sub

    ''' <summary>
    ''' Waits 800 ms unless a checkbox handler is driving the change. It then forces the text to a
    ''' valid hex 7-bit address. Replacing the text raises this event again, and that second pass
    ''' finds the value valid.
    ''' </summary>
    Private Sub txtManAddr_TextChanged(sender As Object, e As EventArgs) Handles txtManAddr.TextChanged
        If preventInputPause = False Then
            Pause(800)
        End If
        If numberIsNotValid("&H" & txtManAddr.Text) = True Then
            txtManAddr.Text = hexpad(0, 8)
        End If
        ' 127 is the largest 7-bit address; it keeps aAddr*2 within a Byte in the write and read
        ' handlers.
        If Val("&H" & txtManAddr.Text) > 127 Then
            txtManAddr.Text = hexpad(127, 8)
        End If
        If Val("&H" & txtManAddr.Text) < 0 Then
            txtManAddr.Text = hexpad(0, 8)
        End If
    End Sub

    ''' <summary>
    ''' Only toggles the visibility of the address box and its label; the write and read handlers
    ''' still read txtManAddr.Text.
    ''' </summary>
    Private Sub chkUseWPmode_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseWPmode.CheckedChanged
        If chkUseWPmode.Checked = False Then
            txtManAddr.Visible = True
            Label3.Visible = True
        Else
            txtManAddr.Visible = False
            Label3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the manual MSB/LSB, or the LSB alone, to the manually entered device and register
    ''' address, logs the result and waits myEEdelay on success.
    ''' </summary>
    Private Sub btnWriteWord_Click(sender As Object, e As EventArgs) Handles btnWriteWord.Click
        Dim slaveaddress, aAddr As Byte
        If txtManAddr.Text = "" Then
            MsgBox("Enter a valid I2C address")
            Exit Sub
        Else
            aAddr = Val("&H" & txtManAddr.Text)
        End If


        ' Bit 0 is left clear to mark a write.
        slaveaddress = aAddr * 2 Or 0

        Dim AddrlenToSend As Byte = 1
        Dim AddrOut(AddrlenToSend - 1) As Integer
        If txtUpDnManualAddr.Text = "" Then
            MsgBox("Please enter a valid register address")
            Exit Sub
        Else
            AddrOut(0) = txtUpDnManualAddr.Value
        End If
        Dim lenToSend As Byte

        If TwoByteWrite = False Then
            lenToSend = 1
        Else : lenToSend = 2
        End If
        ' DataOut has one spare element; lenToSend decides how many bytes the HID call uses.
        Dim DataOut(lenToSend) As Integer
        If TwoByteWrite = False Then
            DataOut(0) = txtUpDnManualLSB.Value
        Else
            DataOut(0) = txtUpDnManualMSB.Value
            DataOut(1) = txtUpDnManualLSB.Value
        End If
        status = HID.isilhid_writeI2C(slaveaddress, lenToSend, AddrlenToSend, DataOut, AddrOut, False)
        If TwoByteWrite = True Then
            listboxobject.setvalues(status, AddrOut(0), (DataOut(0) * 256) + DataOut(1), 0, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
        ElseIf TwoByteWrite = False Then
            listboxobject.setvalues(status, AddrOut(0), DataOut(0), 0, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
        End If
        If status = 0 Then
            'do nothing
        Else
            HandleStatus()
            Exit Sub
        End If
        Sleep(myEEdelay)

    End Sub

    ''' <summary>
    ''' Reads one or two bytes from the manual address into the MSB/LSB boxes. In one-byte mode the
    ''' MSB box is zeroed so the checkboxes show only the byte read.
    ''' </summary>
    Private Sub btnReadWord_Click(sender As Object, e As EventArgs) Handles btnReadWord.Click

        Dim slaveaddress, aAddr As Byte
        If txtManAddr.Text = "" Then
            MsgBox("Enter a valid I2C address")
            Exit Sub
        Else
            aAddr = Val("&H" & txtManAddr.Text)
        End If
        ' Bit 0 is set here, unlike ReadReg, which passes the address with bit 0 clear.
        slaveaddress = aAddr * 2 Or 1

        Dim [AddrlenToSend], [lenToSend] As Byte
        AddrlenToSend = 1
        Dim AddrOut(AddrlenToSend - 1) As Integer

        If TwoByteWrite = False Then
            lenToSend = 1
        Else : lenToSend = 2
        End If
        Dim DataOut(lenToSend) As Integer
        If txtUpDnManualAddr.Text = "" Then
            MsgBox("Please enter a valid register address")
            Exit Sub
        Else
            AddrOut(0) = txtUpDnManualAddr.Value
        End If


        status = HID.isilhid_readI2C(slaveaddress, lenToSend, AddrlenToSend, DataOut, AddrOut, False)
        If status = 0 Then
            'do nothing
        Else
            ' A failed read is logged with 0xFFFF as the value and leaves the boxes unchanged.
            listboxobject.setvalues(status, AddrOut(0), &HFFFF, 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
            HandleStatus()
            Exit Sub
        End If
        If TwoByteWrite = False Then
            txtUpDnManualMSB.Value = 0
            txtUpDnManualLSB.Value = DataOut(0)
            listboxobject.setvalues(status, AddrOut(0), DataOut(0), 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
        Else
            txtUpDnManualMSB.Value = DataOut(0)
            txtUpDnManualLSB.Value = DataOut(1)
            listboxobject.setvalues(status, AddrOut(0), (DataOut(0) * 256) + DataOut(1), 1, SPIaddress, aAddr, frmMain.cboInterfaceSel.SelectedIndex)
        End If

        Sleep(10)


    End Sub

    Private Sub txtUpDnManualAddr_ValueChanged(sender As Object, e As EventArgs) Handles txtUpDnManualAddr.ValueChanged

    End Sub

    ''' <summary>
    ''' Splits the manual MSB over chkTestWord8..15 with the same subtract-and-halve steps as the
    ''' register panel; preventChk stops chkTestWord_CheckedChanged from rebuilding during the loop.
    ''' </summary>
    Private Sub txtUpDnManualMSB_ValueChanged(sender As Object, e As EventArgs) Handles txtUpDnManualMSB.ValueChanged
        preventChk = True
        Dim x As Byte
        Dim newbyteVal As Byte
        newbyteVal = Val(txtUpDnManualMSB.Value)
        For x = 0 To 7
            CType(getControlFromName(Me, "chkTestWord" & x + 8), CheckBox).CheckState = newbyteVal Mod 2
            newbyteVal -= CType(getControlFromName(Me, "chkTestWord" & x + 8), CheckBox).CheckState
            newbyteVal /= 2
        Next
        preventChk = False
    End Sub

    Private Sub txtUpDnManualLSB_ValueChanged(sender As Object, e As EventArgs) Handles txtUpDnManualLSB.ValueChanged
        preventChk = True
        Dim x As Byte
        Dim newbyteVal As Byte
        newbyteVal = Val(txtUpDnManualLSB.Value)
        For x = 0 To 7
            CType(getControlFromName(Me, "chkTestWord" & x), CheckBox).CheckState = newbyteVal Mod 2
            newbyteVal -= CType(getControlFromName(Me, "chkTestWord" & x), CheckBox).CheckState
            newbyteVal /= 2
        Next
        preventChk = False
    End Sub

    ''' <summary>
    ''' Loads fixed patterns by button index: 0 gives 0x0000, 1 gives 0xFFFF, 2 gives 0x07FF (7,
    ''' 255), 3 gives 0x0AAA (10, 170) and 4 gives 0x0555 (5, 85). The ValueChanged handlers then
    ''' update the checkboxes.
    ''' </summary>
    Private Sub btnManQuickSet_Click(sender As Object, e As EventArgs) Handles btnManQuickSet2.Click, btnManQuickSet4.Click, btnManQuickSet3.Click, btnManQuickSet1.Click, btnManQuickSet0.Click
        Dim cindex As Integer
        cindex = getControlIndex(CType(sender, Button))

        'quick set 0's
        If cindex = 0 Then
            txtUpDnManualMSB.Value = 0
            txtUpDnManualLSB.Value = 0
            'quick set FF's
        ElseIf cindex = 1 Then
            txtUpDnManualMSB.Value = 255
            txtUpDnManualLSB.Value = 255
            'quick set 7FF
        ElseIf cindex = 2 Then
            txtUpDnManualMSB.Value = 7
            txtUpDnManualLSB.Value = 255
            'quick set AAA
        ElseIf cindex = 3 Then
            txtUpDnManualMSB.Value = 10
            txtUpDnManualLSB.Value = 170
            'quick set 555
        ElseIf cindex = 4 Then
            txtUpDnManualMSB.Value = 5
            txtUpDnManualLSB.Value = 85
        End If

    End Sub
#End Region

#Region "Search"
    ''' <summary>
    ''' One handler serves both search buttons and picks the search by the sender's Name.
    ''' SearchResult is shared with the search routines, so it is emptied before the search and
    ''' again after the message is shown.
    ''' </summary>
    Private Sub btnSearchBit_Click(sender As Object, e As EventArgs) Handles btnSearchBit.Click, btnSearchReg.Click
        Dim searchPhrase As String
        searchPhrase = CType(sender, Button).Name
        If txtSearchBit.Text = "" Then
            MsgBox("Please enter a search string")
            Exit Sub
        End If
        SearchResult = ""
        If (searchPhrase = "btnSearchBit") Then
            SearchForBitName(tabBank, txtSearchBit.Text)
        End If
        If (searchPhrase = "btnSearchReg") Then
            SearchForRegName(tabBank, txtSearchBit.Text)
        End If
        If String.IsNullOrEmpty(SearchResult) Then
            MsgBox("No Match Found.")
            SearchResult = ""
        Else
            MsgBox(SearchResult)
            SearchResult = ""
        End If

    End Sub

    ''' <summary>
    ''' Walks every control under ctrlContainer recursively and appends a line for each Label whose
    ''' text contains basename, ignoring case. Matches on any nesting depth inside tabBank are
    ''' found.
    ''' </summary>
    Private Sub SearchForBitName(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each childCtrl As Control In ctrlContainer.Controls
            If TypeOf childCtrl Is Label Then
                Dim myCtrl As Label = CType(childCtrl, Label)
                If myCtrl.Text.ToUpper().Contains(basename.ToUpper()) Then
                    Dim myTabContain As Control
                    ' The label's tab is found by climbing its parents; that tab's Text names
                    ' where the bit lives.
                    myTabContain = FindOuterContainerOfType(Of TabPage)(myCtrl)
                    Dim TabName As String
                    TabName = myTabContain.Text
                    SearchResult = SearchResult & "found bit::  " & myCtrl.Text & " ::on tab:: " & TabName & vbCrLf
                End If
            End If
            If childCtrl.HasChildren Then
                SearchForBitName(childCtrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Climbs from ctrl through its parents until it reaches a control of type T or one whose
    ''' parent is the Form. A label not on a TabPage therefore returns its top-level container. Each
    ''' recursive call already meets the loop condition, so the loop body runs at most once per
    ''' level.
    ''' </summary>
    Private Function FindOuterContainerOfType(Of T)(ByVal ctrl As Control) As Control
        If ctrl Is Nothing Then Return Nothing
        While Not TypeOf ctrl.Parent Is Form AndAlso Not TypeOf ctrl Is T
            ctrl = FindOuterContainerOfType(Of T)(ctrl.Parent)
        End While
        Return ctrl
    End Function

#End Region

End Class
