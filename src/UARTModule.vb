' Builds the reports sent through HID.isilhid_write to configure a UART, request a message and
' transmit data, each starting with 0x01 followed by a command byte (0x40, 0x43 or 0x41).
' WriteUART frames a payload and hands it to WriteUARTHID, which wraps it in the 0x41 report. Each
' routine that writes resets the shared status to 0 first and calls HandleStatus only when the
' write leaves it nonzero. wait1 and bit_extract are standalone helpers.
Option Explicit On
Option Infer On

Module UARTModule

    Public Sub wait1(ByVal interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        ' Busy-waits while pumping the message loop, so the UI stays responsive; an interval of
        ' zero or less returns at once.
        Do While sw.ElapsedMilliseconds < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub

    Public Function bit_extract(ByVal number As Integer, ByVal place As Integer) As Integer
        ' place must be 0 to 30, since 2^31 does not fit in an Integer and CInt throws. Example:
        ' number 10 (1010b), place 1 gives factor 2, and 10 And 2 = 2 is nonzero, so the result is
        ' 1.
        Dim factor As Integer = CInt(2 ^ place)
        If (number And factor) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    Public Sub UARTConfiguration(ByVal MCE As UInt16,
                                 ByVal ParType As UInt16,
                                 ByVal ParEn As Byte,
                                 ByVal DataLen As UInt16,
                                 ByVal XBE As Byte,
                                 ByVal SBL As Byte,
                                 ByVal Baud As UInt32,
                                 ByVal Mode As UInt16,
                                 ByVal ReadMode As UInt16,
                                 Optional ByVal UART_SOF As UInt16 = 126,
                                 Optional ByVal UART_EOF As UInt16 = 126
                                 )
        Dim device_configuration_length As Long = 6
        Dim data_to_send(device_configuration_length - 1) As Integer
        Dim param0 As Byte = 0
        Dim param1 As Byte = 0
        status = 0
        ' param0 holds the baud code in bits 0 to 2. Any baud rate not listed leaves the code at
        ' 0, the same code as 1200.
        If Baud = 1200 Then param0 = param0 Or &H0
        If Baud = 2400 Then param0 = param0 Or &H1
        If Baud = 9600 Then param0 = param0 Or &H2
        If Baud = 14400 Then param0 = param0 Or &H3
        If Baud = 28800 Then param0 = param0 Or &H4
        If Baud = 57600 Then param0 = param0 Or &H5
        If Baud = 115200 Then param0 = param0 Or &H6
        If Baud = 230400 Then param0 = param0 Or &H7

        ' Mode sets bit 3 and ReadMode sets bit 4. Example: 115200 with Mode 1 and ReadMode 0
        ' gives 0x06 Or 0x08 = 0x0E.
        If Mode = 0 Then param0 = param0 Or &H0
        If Mode = 1 Then param0 = param0 Or &H8

        If ReadMode = 0 Then param0 = param0 Or &H0
        If ReadMode = 1 Then param0 = param0 Or &H10

        ' param1 packs MCE in bit 7, ParType in bits 5 to 6, ParEn in bit 4, DataLen (5 to 8 maps
        ' to 0 to 3) in bits 2 to 3, XBE in bit 1 and SBL in bit 0. Example: 8 data bits with SBL
        ' 1 and everything else 0 gives 0x0C Or 0x01 = 0x0D.
        If MCE = 0 Then param1 = param1 Or &H0
        If MCE = 1 Then param1 = param1 Or &H80

        If ParType = 0 Then param1 = param1 Or &H0
        If ParType = 1 Then param1 = param1 Or &H20
        If ParType = 2 Then param1 = param1 Or &H40
        If ParType = 3 Then param1 = param1 Or &H60

        If ParEn = 0 Then param1 = param1 Or &H0
        If ParEn = 1 Then param1 = param1 Or &H10

        If DataLen = 5 Then param1 = param1 Or &H0
        If DataLen = 6 Then param1 = param1 Or &H4
        If DataLen = 7 Then param1 = param1 Or &H8
        If DataLen = 8 Then param1 = param1 Or &HC

        If XBE = 0 Then param1 = param1 Or &H0
        If XBE = 1 Then param1 = param1 Or &H2

        If SBL = 0 Then param1 = param1 Or &H0
        If SBL = 1 Then param1 = param1 Or &H1

        data_to_send(0) = &H1
        data_to_send(1) = &H40
        data_to_send(2) = param0
        data_to_send(3) = param1
        data_to_send(4) = UART_SOF
        data_to_send(5) = UART_EOF

        HID.isilhid_write(device_configuration_length, data_to_send)
        If status = 0 Then
            Exit Sub
        End If
        Call HandleStatus()
    End Sub

    Public Sub UARTRequestMessage(ByVal msgTag As UInt16)
        Dim device_configuration_length As Long = 3
        Dim data_to_send(device_configuration_length - 1) As Integer
        status = 0
        data_to_send(0) = &H1
        data_to_send(1) = &H43
        data_to_send(2) = msgTag

        HID.isilhid_write(device_configuration_length, data_to_send)
        If status = 0 Then
            Exit Sub
        End If
        Call HandleStatus()
    End Sub

    Public Sub WriteUART(ByVal DataArray() As Integer,
                         Optional ByVal SOF As Byte = UartSOFValue,
                         Optional ByVal EOF As Byte = UartEOFValue,
                         Optional ByVal DesAddr As Byte = &H0,
                         Optional ByVal SrcAddr As Byte = &H0,
                         Optional ByVal CRCenable As Boolean = False
                         )
        Dim CRC As Integer = &H0
        ' size is the last index of uart_message, not its length. It adds 5 header slots plus EOF
        ' to the data count, and one more when a CRC is appended.
        Dim size As Integer = 3
        If CRCenable = True Then
            size = DataArray.Length + 3 + 3
        ElseIf CRCenable = False Then
            size = DataArray.Length + 2 + 3
        End If
        Dim uart_message(size) As Integer
        ' The frame is SOF, destination, source, length, 0x00, data, an optional CRC, then EOF.
        ' Example: 2 data bytes without CRC gives size 7, data at indices 5 and 6, and EOF at 7.
        uart_message(0) = SOF
        uart_message(1) = DesAddr
        uart_message(2) = SrcAddr
        If CRCenable = False Then
            uart_message(3) = DataArray.Length
        ElseIf CRCenable = True Then
            uart_message(3) = DataArray.Length + 1
        End If
        uart_message(4) = &H0
        For i = 5 To DataArray.Length + 1 + 3
            uart_message(i) = DataArray(i - 5)
        Next
        If CRCenable = True Then
            ' The CRC covers only DataArray, not the header. It is placed just before EOF, and the
            ' length byte counts it.
            Dim crc_calc As New RAA215300.seedgeneration(&HFF, &H0, DataArray, DataArray.Length - 1)
            CRC = crc_calc.calculate_CRC_loop()
            uart_message(size - 1) = CRC
        ElseIf CRCenable = False Then

        End If
        uart_message(size) = EOF
        ' Passes size + 1 because the array holds indices 0 through size.
        Call WriteUARTHID(size + 1, uart_message)
    End Sub

    Public Sub WriteUARTHID(ByVal totalBytes As Integer, ByVal UartTxBuffer() As Integer)
        Dim i As Integer
        Dim entry As Integer
        status = 0
        entry = 0
        ' Two extra slots make room for the 0x01 and 0x41 prefix. The report then holds totalBytes
        ' + 3 elements: the prefix, a count byte equal to the original totalBytes, and that many
        ' elements copied from UartTxBuffer, which must be at least that long.
        totalBytes = totalBytes + 2
        Dim data_to_send(totalBytes) As Integer
        data_to_send(0) = &H1
        data_to_send(1) = &H41
        data_to_send(2) = totalBytes - 2
        For i = 3 To totalBytes
            data_to_send(i) = UartTxBuffer(i - 3)
        Next

        HID.isilhid_write(totalBytes + 1, data_to_send)
        If status = 0 Then
            Exit Sub
        End If
        Call HandleStatus()
    End Sub

End Module
