''' <summary>
''' Shared helpers for the forms: fixed-width hex formatting, keypress filters for hex and decimal
''' text boxes, message-box wrappers, a hex-to-binary string converter, and the I2C register write
''' and read routines that drive the device through the HID object. WriteI2C and ReadI2C both build
''' a register-address array and a data array and call the HID object. They store its result in the
''' module-wide status field, log the transfer through listboxobject.setvalues, and hand a non-zero
''' status to HandleStatus, with opt-outs for a NACK or for the handler in some paths. Slave
''' addresses are shifted left one bit before each call, so callers pass the 7-bit address.
''' </summary>
Module modGlobalSub
    ''' <summary>
    ''' Formats value as upper-case hex with leading zeros to the digit count of the bit width: four
    ''' digits for 16 and 13, three for 12 down to 9, two for 8, one for 4. Values above the width's
    ''' maximum are clamped to that width's all-ones pattern. For example, hexpad(3000, 11) returns
    ''' 7FF because 3000 exceeds 2047, while hexpad(26, 11) builds "0" + "1A" = 01A.
    ''' </summary>
    Public Function hexpad(ByVal value As Integer, Optional ByVal bits As Byte = 11) As String

        Select Case bits
            Case 16
                ' Anything at or above 0x10000 cannot fit in four digits, so it is reported as
                ' FFFF rather than widened.
                If (value > (&H10000I - 1)) Then
                    hexpad = "FFFF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "000" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H1000I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "0000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            Case 13
                ' Thirteen bits still need four hex digits, but the top digit can only reach 1,
                ' hence the 1FFF ceiling.
                If (value > (&H2000I - 1)) Then
                    hexpad = "1FFF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "000" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H1000I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "0000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            ' From 12 down to 9 bits, three digits suffice, so only values below 0x100 get padding
            ' and larger ones pass straight to Hex.
            Case (12)
                If (value > (&H1000) - 1) Then
                    hexpad = "FFF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            Case (11)
                If (value > (&H800I) - 1) Then
                    hexpad = "7FF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            Case (10)
                If (value > (&H400I) - 1) Then
                    hexpad = "3FF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            Case (9)
                If (value > (&H200I) - 1) Then
                    hexpad = "1FF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "00" + Hex(value)
                ElseIf (value < (&H100I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function
            Case (8)
                ' Eight bits make two digits, so only values below 0x10 need a single leading
                ' zero.
                If (value > (&H100I) - 1) Then
                    hexpad = "FF"
                    Exit Function
                End If

                If (value < (&H10I)) Then
                    hexpad = "0" + Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If
                Exit Function

            Case (4)
                ' A 4-bit value is one digit, so 0 to 15 goes to Hex unpadded.
                If (value > 15I) Then
                    hexpad = "F"
                    Exit Function
                End If
                If (value < (&H10I)) Then
                    hexpad = Hex(value)
                ElseIf (value < (&H0I)) Then
                    hexpad = "000"
                Else
                    hexpad = Hex(value)
                End If

                Exit Function
            Case Else
                ' Unsupported widths such as 5 or 32 give "0" whatever the value.
                hexpad = "0"
        End Select
    End Function


    ''' <summary>
    ''' KeyPress handler for hex text boxes: setting e.Handled drops the keystroke, so only 0-9,
    ''' A-F, Enter and Backspace reach the box. Upper-casing first lets lowercase a-f through.
    ''' Control characters other than Enter and Backspace, such as the Ctrl+C or Ctrl+V codes, are
    ''' also suppressed.
    ''' </summary>
    Public Sub CheckValidEntryHEX(ByVal sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs)
        'if key input is not a hex number
        If e.KeyChar <> ChrW(Keys.Enter) And e.KeyChar <> ChrW(Keys.Back) Then
            If Not "1234567890ABCDEF".Contains(Char.ToUpper(e.KeyChar)) Then e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter for decimal entry: only digits, Enter and Backspace pass.
    ''' </summary>
    Public Sub CheckValidEntryDEC(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'if key input is not a decimal number
        If e.KeyChar <> ChrW(Keys.Enter) And e.KeyChar <> ChrW(Keys.Back) Then
            If Not "1234567890".Contains(Char.ToUpper(e.KeyChar)) Then e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Turns a percentage into a fraction, e.g. 25 becomes 0.25; there is no range check, so 150
    ''' gives 1.5.
    ''' </summary>
    Public Function ToPercent(ByVal Percentage As Double) As Double
        Return Percentage / 100
    End Function

    ''' <summary>
    ''' Asks whether to store in DAC plus EEPROM or in the DAC only, and maps the answer to 0 for
    ''' Yes, 1 for No and 2 otherwise. AbortRetryIgnore (2) Or YesNoCancel (3) is 3, the YesNoCancel
    ''' value, so the box shows Yes, No and Cancel with the question icon.
    ''' </summary>
    Public Function DACorEE()
        Dim message As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult
        Dim title As String

        ' Define message.
        message = "Store the selection to EEPROM?" & vbCrLf _
            & vbCrLf & "Press <Yes> to store selection in DAC+EEPROM (non-volatile)" & vbCrLf _
            & "Press <No> to store selection in DAC only (volatile)" & vbCrLf _
            & "Press <Cancel> to abort"

        ' Define buttons.
        style = MsgBoxStyle.AbortRetryIgnore Or _
            MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question

        ' Define title.
        title = "Elmerex"    ' Define title.
        ' Display message.
        response = MsgBox(message, style, title)
        If response = MsgBoxResult.Yes Then    ' User chose Yes.
            Return 0
        ElseIf response = MsgBoxResult.No Then    ' User chose No.
            Return 1
        Else    ' User chose Cancel.
            ' With these buttons, any result other than Yes or No is Cancel.
            Return 2
        End If
    End Function

    ''' <summary>
    ''' Shows a message box with the given text, title and style and returns the MsgBoxResult as
    ''' Object, since the function declares no return type.
    ''' </summary>
    Public Function myMsgBox(ByVal boxMessage As String, ByVal boxTitle As String, ByVal boxStyle As MsgBoxStyle)
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult
        Dim title As String
        style = boxStyle
        ' Display message.

        response = MsgBox(boxMessage, style, boxTitle)
        Return response
    End Function

    Friend Function PasswordVerification()
        Dim everythingInline As Boolean = False

        Return everythingInline
    End Function

    ''' <summary>
    ''' Expands a hex string into 0/1 characters, four per hex digit, most significant bit first.
    ''' The input is first left-padded with zeros to PadSize digits, so "A" becomes 000A and then
    ''' 0000000000001010. With separate_bytes set, the bits are cut into groups of eight joined by
    ''' single spaces.
    ''' </summary>
    Public Function HexToBinary(ByVal hex_value As String, Optional ByVal separate_bytes As Boolean = False, Optional ByVal PadSize As Byte = 4) As String
        'https://introcs.cs.princeton.edu/java/n
        Dim num As String
        num = hex_value
        ' PadLeft never truncates, so input longer than PadSize keeps all its digits.
        num = num.PadLeft(PadSize, "0")
        Dim ret As String = ""
        ' Each character is parsed as one hex digit; a character that is not hex makes
        ' Integer.Parse throw a FormatException.
        For i = 0 To num.Length - 1
            ' for each hex character
            '       Integer with value of given hex character
            ' current bit mask
            '          Hex character with 0/1 characters for bits
            Dim value As Integer = Integer.Parse(num.Substring(i, 1), Globalization.NumberStyles.HexNumber)
            ' The mask starts at 8 and halves each pass (8, 4, 2, 1), so bits come out high to
            ' low; digit C (12) yields 1100.
            Dim bit_mask As Integer = &H8 ' 2^3
            Dim hex_character As String = ""
            For hch = 0 To 3
                ' if the current bit mask bitwise anded with the current
                ' hex char shows a bit as on 
                If (value And bit_mask) <> 0 Then
                    ' add a 1 to the hex_character
                    hex_character += "1"
                Else
                    ' else add a 0
                    hex_character += "0"
                End If

                ' go to next bit
                bit_mask = bit_mask \ 2
            Next
            ' add the hex_character to the return value
            ret += hex_character
        Next
        ' Separate Bytes with space
        If separate_bytes = True Then
            Dim temp As String = ""
            ' Steps through whole bytes only: 16 bits split as 00000000 00001010, and trailing
            ' bits short of eight are not copied.
            For k = 0 To ret.Length - 8 Step 8
                temp += ret.Substring(k, 8) & " "
            Next
            ' Removes the space left after the last group.
            ret = temp.Substring(0, temp.Length - 1)
        End If
        ' return Hex in binary
        Return ret
    End Function

    ''' <summary>
    ''' Writes one or two data bytes to a register of an I2C slave through the HID object. Without
    ''' WPactive it sends one transaction. With WPactive it first writes regVal as data to register
    ''' 226 of the WPSlaveAddr device, then does the register write to SlaveAddr. With WriteTwoByte,
    ''' wordMSB goes first and wordLSB second; otherwise only wordLSB is sent. Afterwards it calls
    ''' Sleep with EEdly when UseBit14 and EEwrite are both set, then with WRdly.
    ''' </summary>
    Public Sub WriteI2C(ByVal SlaveAddr As Byte, ByVal WPSlaveAddr As Byte, ByVal TestSlaveAddr As Byte, ByVal regVal As Integer, _
                        ByVal wordMSB As Integer, ByVal wordLSB As Integer, ByVal WPactive As Boolean, _
                       Optional ByVal WriteTwoByte As Boolean = False, Optional ByVal UseBit14 As Boolean = False, _
                        Optional ByVal EEwrite As Boolean = False, Optional ByVal IgnoreNack As Boolean = False, _
                        Optional ByVal WRdly As Integer = 0, Optional ByVal EEdly As Integer = 30, _
                        Optional ByVal TwoByteRegAddr As Boolean = False, Optional ByVal preventStatusHandler As Boolean = False)
        Dim myRes As Integer
        Dim wrNumBytes As Byte = 1 'default
        Dim SAW As Byte
        Dim SAW_corrected As Byte
        Dim SAWWP As Byte
        Dim SAWWP_corrected As Byte
        Dim SAR As Byte
        Dim numRegbytes As Byte
        Dim regAddr() As Integer
        Dim dataBytes() As Integer
        ' With UseBit14 and EEwrite, bit 6 of the high data byte is set. That is bit 14 of the
        ' 16-bit word, so wordMSB 0x12 becomes 0x52. Only two-byte writes use the mask.
        Dim mask As Byte = 0 'default no bit14
        If UseBit14 Then
            If EEwrite Then mask = 1 << 6
        End If

        If WPactive = False Then
            SAW = SlaveAddr
            ' The 7-bit address is shifted left one place with the R/W bit at 0 for a write, e.g.
            ' 0x50 becomes 0xA0.
            SAW_corrected = (SAW * 2) Or 0 'write
            'write only

            If TwoByteRegAddr Then
                numRegbytes = 2
                ReDim regAddr(numRegbytes - 1)
                ' A 16-bit register address goes high byte first, so 0x1234 is sent as 0x12 then
                ' 0x34.
                regAddr(0) = regVal \ 256
                regAddr(1) = regVal And 255
            Else
                numRegbytes = 1
                ReDim regAddr(numRegbytes - 1)
                regAddr(0) = regVal
            End If

            If WriteTwoByte = False Then
                wrNumBytes = 1
            Else
                wrNumBytes = 2 ' or code change to 3 for passwords
            End If
            ' ReDim takes the upper bound, so the array has wrNumBytes + 1 elements; only the
            ' first wrNumBytes are filled, and the count is passed separately to the HID call.
            ReDim dataBytes(wrNumBytes)
            If WriteTwoByte = False Then
                dataBytes(0) = wordLSB
            Else
                dataBytes(0) = wordMSB Or mask
                dataBytes(1) = wordLSB
            End If
            myRes = HID.isilhid_writeI2C(SAW_corrected, wrNumBytes, numRegbytes, dataBytes, regAddr, False)
            ' The result goes into the module-wide status field, which HandleStatus reads.
            status = myRes
            If WriteTwoByte Then
                ' The two data bytes are logged as one value, MSB * 256 + LSB, so 0x12 and 0x34
                ' log 0x1234 (4660). The fourth argument is 0 here, where reads pass 1.
                listboxobject.setvalues(status, regVal, dataBytes(0) * 256 + dataBytes(1), 0, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            Else
                If WriteTwoByte = False Then listboxobject.setvalues(status, regVal, dataBytes(0), 0, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            End If

            If (status = 0) Then
            Else
                ' A NACK (status 1) with IgnoreNack set falls through to the delays as if the
                ' write had succeeded.
                If IgnoreNack = True AndAlso status = 1 Then
                    'don't want to handle i2cErr
                Else
                    ' With preventStatusHandler, any other error returns silently and skips the
                    ' delays.
                    If preventStatusHandler = True Then
                        'don't want to handle status
                        Exit Sub
                    End If
                    HandleStatus()
                    Exit Sub
                End If
            End If

            If UseBit14 Then
                If EEwrite Then
                    Sleep(EEdly)
                End If
            End If

            ' The WRdly pause follows every write that reaches this point, after any EEPROM delay.
            Sleep(WRdly)


        ElseIf WPactive = True Then

            SAW = SlaveAddr
            SAWWP = WPSlaveAddr
            SAW_corrected = (SAW * 2) Or 0 'write
            SAWWP_corrected = (SAWWP * 2) Or 0 'write
            SAR = (SAR * 2) Or 0

            'Alternative WP unenrypted
            numRegbytes = 1
            ' This branch always uses a one-byte register address; TwoByteRegAddr has no effect
            ' here.
            ReDim regAddr(numRegbytes - 1)
            If WriteTwoByte = False Then
                wrNumBytes = 1
            Else
                wrNumBytes = 2 ' or code change to 3 for passwords
            End If
            ReDim dataBytes(wrNumBytes)
            regAddr(0) = 226 'write 8 bytes
            If WriteTwoByte = False Then
                dataBytes(0) = regVal
            Else
                ' In two-byte mode the pre-write data is 0 followed by regVal.
                dataBytes(0) = 0
                dataBytes(1) = regVal
            End If
            myRes = HID.isilhid_writeI2C(SAWWP_corrected, wrNumBytes, numRegbytes, dataBytes, regAddr, False)
            status = myRes
            If (status = 0) Then
            Else
                ' A failed pre-write is reported but does not stop the main write, and IgnoreNack
                ' and preventStatusHandler are not consulted in this branch.
                HandleStatus()
            End If
            ' The same arrays are reused: regAddr(0) switches to the target register and the data
            ' bytes are overwritten before the second call.
            regAddr(0) = regVal
            If WriteTwoByte = False Then
                dataBytes(0) = wordLSB
            Else
                dataBytes(0) = wordMSB Or mask
                dataBytes(1) = wordLSB
            End If
            myRes = HID.isilhid_writeI2C(SAW_corrected, wrNumBytes, numRegbytes, dataBytes, regAddr, False)
            status = myRes
            If WriteTwoByte Then
                listboxobject.setvalues(status, regVal, dataBytes(0) * 256 + dataBytes(1), 0, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            Else
                If WriteTwoByte = False Then listboxobject.setvalues(status, regVal, dataBytes(0), 0, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
            End If
            If (status = 0) Then
            Else
                HandleStatus()
            End If
            ' The delays run even after a failed main write, since the status check above does not
            ' exit.
            If UseBit14 Then
                If EEwrite Then
                    Sleep(EEdly)
                End If
            End If
            Sleep(WRdly)

        End If
    End Sub

    ''' <summary>
    ''' Reads NumBytes bytes starting at register regVal and returns them as a Byte array, boxed as
    ''' Object, logging each byte or byte pair. Address and register setup mirror WriteI2C. On an
    ''' error that is not ignored it logs 65535 as the value, calls HandleStatus unless
    ''' preventStatusHandler is set, and returns the array, which ReDim left all zero.
    ''' </summary>
    Public Function ReadI2C(ByVal SlaveAddr As Byte, ByVal TestSlaveAddr As Byte, ByVal regVal As Integer,
                            ByVal WriteTwoByte As Boolean, ByVal NumBytes As Byte, Optional ByVal IgnoreNack As Boolean = False,
                            Optional ByVal TwoByteRegAddr As Boolean = False, Optional ByVal preventStatusHandler As Boolean = False)
        Dim myRes As Integer
        Dim SAR As Byte
        Dim SAR_corrected As Byte
        Dim rdNumbytes As Byte
        Dim numRegbytes As Byte = 2
        Dim regAddr() As Integer
        Dim dataBytes() As Integer
        Dim returnValues() As Byte

        SAR = SlaveAddr
        ' The R/W bit is left at 0 here, the same value a write uses; the read bytes are taken
        ' from dataBytes after the HID call.
        SAR_corrected = (SAR * 2) Or 0 'write


        If TwoByteRegAddr Then
            numRegbytes = 2
            ReDim regAddr(numRegbytes - 1)
            regAddr(0) = regVal \ 256
            regAddr(1) = regVal And 255
        Else
            numRegbytes = 1
            ReDim regAddr(numRegbytes - 1)
            regAddr(0) = regVal
        End If

        rdNumbytes = NumBytes
        ' dataBytes gets one spare element past NumBytes, while returnValues is sized to exactly
        ' NumBytes.
        ReDim dataBytes(rdNumbytes)

        ReDim returnValues(rdNumbytes - 1)

        myRes = HID.isilhid_readI2C(SAR_corrected, rdNumbytes, numRegbytes, dataBytes, regAddr, False)
        status = myRes

        If (status = 0) Then
        Else
            ' With IgnoreNack, a NACK falls through and copies dataBytes as the call left them.
            If IgnoreNack = True AndAlso status = 1 Then
                'don't want to handle i2cErr
            Else
                listboxobject.setvalues(status, regVal, 65535, 1, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
                If preventStatusHandler = True Then
                    'don't want to handle status
                Else
                    HandleStatus()
                End If
                returnValues(0) = 0
                Return returnValues
            End If
        End If

        If WriteTwoByte = False Then
            ' In one-byte mode each byte is logged against its own register, so 3 bytes from 0x10
            ' log registers 0x10, 0x11 and 0x12.
            For i = 0 To (rdNumbytes - 1)
                returnValues(i) = dataBytes(i)
                listboxobject.setvalues(status, regVal, dataBytes(i), 1, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
                regVal += 1
            Next
        Else
            ' In two-byte mode bytes are taken in pairs and logged as MSB * 256 + LSB, one
            ' register per pair, so 4 bytes from 0x10 log two words at 0x10 and 0x11.
            For i = 0 To (rdNumbytes - 1) Step 2
                returnValues(i) = dataBytes(i)
                returnValues(i + 1) = dataBytes(i + 1)
                listboxobject.setvalues(status, regVal, dataBytes(i) * 256 + dataBytes(i + 1), 1, SPIaddress, SlaveAddr, frmMain.cboInterfaceSel.SelectedIndex)
                regVal += 1
            Next
        End If
        Return returnValues
    End Function

    ''' <summary>
    ''' True for an empty string or for text IsNumeric rejects: "" and "12a" give True, while "12"
    ''' gives False.
    ''' </summary>
    Public Function numberIsNotValid(ByVal Num As String) As Boolean
        Return Num = "" Or Not IsNumeric(Num)
    End Function

End Module
