Option Explicit On

''' <summary>
''' Builds byte-per-element command frames for the bus commands and hands them to WriteUART. Every
''' command shows a message box on failure and then rethrows, so the caller still gets the
''' exception.
''' </summary>
Public Class SPMI
    ''' <summary>
    ''' These fields are overwritten by each call and keep only the latest command's arguments. A
    ''' command that doesn't set a field leaves the previous command's value in it.
    ''' </summary>
    Protected CMD_SPMIclass As Byte
    Protected Space_SPMIclass As Byte
    Protected RegAddr_SPMIclass As Integer
    Protected RegAddr_MSB As Byte
    Protected RegAddr_LSB As Byte
    Protected RegData_SPMIclass() As Integer
    Protected numSPMIbytes_SPMIclass As Byte
    Protected ArbCtrl_SPMIclass As Byte
    Protected SlaveAddr_SPMIclass As Integer
    Protected MasterAddr_SPMIclass As Byte
    Protected ErrorType_SPMIclass As Byte
    Protected ErrorIndex_SPMIclass As Byte
    Protected ErrorValue_SPMIclass As Byte

    Protected Sub SPMI_masterInit()

        Try

        Catch ex As Exception
            MsgBox("SPMI: SPMImasterInit exception")
            Throw ex
        End Try
    End Sub

    Public Sub SPMI_freq(ByVal SCLKfreq() As Integer)

        RegAddr_SPMIclass = modGeneric.SPMIclass_enum.AHBSCLKcounter
        Space_SPMIclass = 0
        Dim var(0) As Integer

        Try
            ' Only the first element of SCLKfreq is used. An empty array throws inside the Try and
            ' shows the message box.
            var(0) = SCLKfreq(0)

            ' The enum value is narrowed with CByte, so it must fit in 0..255.
            CMD_set_config(CByte(RegAddr_SPMIclass), var, Space_SPMIclass, 0, 0)

        Catch ex As Exception
            MsgBox("SPMI: SPMI_freq exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_set_config(ByVal RegAddr As Byte, ByVal RegData() As Integer, ByVal Space As Byte, Optional ByVal DA As Byte = CByte(&H0S), Optional ByVal SA As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_SET_CONFIG
        RegAddr_SPMIclass = RegAddr
        RegData_SPMIclass = RegData
        Space_SPMIclass = Space
        Dim var(3) As Integer

        Try
            'populate the command arguments in LSB-first mode
            var(0) = CMD_SPMIclass
            var(1) = RegAddr_SPMIclass
            var(2) = RegData_SPMIclass(0)
            var(3) = Space_SPMIclass

            ' This is the only place the caller's DA and SA reach the frame. Only RegData(0) is
            ' sent, and an empty array throws here and is reported as a config failure.
            WriteUART(var, modGeneric.UartSOFValue, modGeneric.UartEOFValue, DA, SA, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_set_config exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_get_config(ByVal RegAddr As Byte, ByVal Space As Byte, Optional ByVal DA As Byte = CByte(&H0S), Optional ByVal SA As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_GET_CONFIG
        RegAddr_SPMIclass = RegAddr
        Space_SPMIclass = Space
        Dim var(3) As Integer

        Try
            'populate the command arguments in LSB-first mode
            var(0) = CMD_SPMIclass
            var(1) = RegAddr_SPMIclass
            var(2) = Space_SPMIclass
            var(3) = 0

            WriteUART(var, modGeneric.UartSOFValue, modGeneric.UartEOFValue, DA, SA, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_get_config exception")
            Throw ex
        End Try
    End Sub
    'Reg 0 write using an address of 0x0 (general data register)
    Public Sub CMD_reg_0_write(ByVal SlaveAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_REG_0_WRITE
        SlaveAddr_SPMIclass = SlaveAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(6) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' Masking keeps only the low 4 bits, so larger addresses wrap silently. Example: &H13
            ' is sent as 3.
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits, UA is dependent on number of Data bytes
            var(2) = 0 'place holder for WR_data (RegAddr replaced w/ 0x0)
            'define Err fields
            var(3) = ErrorType_SPMIclass
            var(4) = ErrorIndex_SPMIclass
            var(5) = ErrorValue_SPMIclass
            var(6) = 0

            ' The bus commands use fixed framing values and zero DA/SA here, not the modGeneric
            ' values used by the config commands. Changing those modGeneric values does not affect
            ' these frames.
            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_reg0_write exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_reg_write(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_REG_WRITE
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits, UA is dependent on number of Data bytes
            var(2) = RegAddr_SPMIclass
            ' Only the first data byte is sent. Extra elements are ignored, and an empty WR_Data
            ' throws here.
            var(3) = RegData_SPMIclass(0)
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_reg_write exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_reg_read(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_REG_READ
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits, UA is dependent on number of Data bytes
            var(2) = RegAddr_SPMIclass
            var(3) = 0

            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_reg_read exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_ext_reg_write(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))
        Dim numPadBytes As Integer
        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_EXT_REG_WRITE
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        'pad to the next multiple of a word
        If WR_Data.Length Mod 4 = 0 Then
            numPadBytes = 0
        Else
            numPadBytes = 4 - (WR_Data.Length Mod 4)
        End If
        'account for number of data bytes plus SID, CMD, RegAddr, Length, plus the Err fields (3)
        Dim var(WR_Data.Length - 1 + 8 + numPadBytes) As Integer

        ' The frame is 4 header elements, then the data, then 0 to 3 zero pads, then 4 trailing
        ' elements, so its length is always a multiple of 4. Example: 5 data bytes give 3 pads and
        ' 16 elements: header 0..3, data 4..8, pads 9..11, error fields 12..15.
        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' Bits 4..7 carry the data length minus one, so WR_Data should hold 1 to 16 bytes to
            ' fit the nibble. SlaveAddr is not masked here, so it must stay within 0..15 or it
            ' overlaps the length bits.
            var(1) = SlaveAddr_SPMIclass Or (WR_Data.Length - 1) * 16
            var(2) = RegAddr_SPMIclass
            var(3) = 0
            'add on the data bytes
            Dim i As Integer
            ' The upper bound is the index of the last data element. In the 5-byte example it is
            ' 16 - 5 - 3 = 8, which copies RegData(0..4).
            For i = 4 To var.Length - 5 - numPadBytes
                var(i) = RegData_SPMIclass(i - 4)
            Next
            'add on the pad bytes
            Dim j As Integer
            ' This writes the pads just before the error fields. With 3 pads in a 16-element frame
            ' it clears 9, 10 and 11, and with no pads it does nothing.
            For j = numPadBytes To 1 Step -1
                var(var.Length - 4 - j) = 0
            Next
            'define Err fields
            var(var.Length - 4) = ErrorType_SPMIclass
            var(var.Length - 3) = ErrorIndex_SPMIclass
            var(var.Length - 2) = ErrorValue_SPMIclass
            var(var.Length - 1) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_ext_reg_write exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_ext_reg_read(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, Optional ByVal numSPMIbytes As Byte = CByte(&H0S), Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_EXT_REG_READ
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        ' numSPMIbytes is kept in a Byte field, so the shift by 16 is done in Integer arithmetic
        ' and cannot overflow the field.
        numSPMIbytes_SPMIclass = numSPMIbytes
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' numSPMIbytes goes into bits 4..7 as given, with no adjustment. It must be 0..15 to
            ' stay inside the element's upper nibble, and the default 0 leaves only the slave
            ' address.
            var(1) = SlaveAddr_SPMIclass Or numSPMIbytes_SPMIclass * 16
            var(2) = RegAddr_SPMIclass
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_ext_reg_read exception")
            Throw ex
        End Try
    End Sub

    'NOTE: LUX->HCT cap. This function is identical to ext_reg_write except for populating Listbox
    Public Sub CMD_ext_reg_write_long(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))
        Dim numPadBytes As Integer
        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_EXT_REG_WRITE_LONG
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        'pad to the next multiple of a word
        If WR_Data.Length Mod 4 = 0 Then
            numPadBytes = 0
        Else
            numPadBytes = 4 - (WR_Data.Length Mod 4)
        End If
        'account for number of data bytes plus SID, CMD, RegAddr, Length, plus the Err fields (3)
        Dim var(WR_Data.Length - 1 + 8 + numPadBytes) As Integer
        ' The address is split into two bytes, low byte first. Example: &H1234 gives LSB &H34 in
        ' var(2) and MSB &H12 in var(3). The Byte conversion throws for addresses outside
        ' 0..&HFFFF, and because this runs before the Try, that exception skips the message box.
        RegAddr_MSB = RegAddr_SPMIclass \ 256
        RegAddr_LSB = RegAddr_SPMIclass And &HFFS
        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' This uses the same length nibble as CMD_ext_reg_write, and the same 1 to 16 byte
            ' limit applies. Unlike the short form, the second address byte takes the slot that
            ' holds 0 there.
            var(1) = SlaveAddr_SPMIclass Or (WR_Data.Length - 1) * 16
            var(2) = RegAddr_LSB
            var(3) = RegAddr_MSB

            'add on the data bytes
            Dim i As Integer
            For i = 4 To var.Length - 5 - numPadBytes
                var(i) = RegData_SPMIclass(i - 4)
            Next
            'add on the pad bytes
            Dim j As Integer
            For j = numPadBytes To 1 Step -1
                var(var.Length - 4 - j) = 0
            Next
            'define Err fields
            var(var.Length - 4) = ErrorType_SPMIclass
            var(var.Length - 3) = ErrorIndex_SPMIclass
            var(var.Length - 2) = ErrorValue_SPMIclass
            var(var.Length - 1) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

            'update the listbox data value
            Dim tmp As Integer = RegAddr_SPMIclass
            Dim wdata(0) As Integer

            wdata(0) = RegData_SPMIclass(0)
            ' The list is updated only after WriteUART returns, so a send that throws leaves no
            ' entry. Only the first data byte is logged, however many were sent.
            listboxobject.setvalues(status, tmp, wdata(0), CBAD_enum.write, SlaveAddr_SPMIclass, SlaveAddr, CBAD_strobe_enum.SPMI)

        Catch ex As Exception
            MsgBox("SPMI: CMD_ext_reg_write_long exception")
            Throw ex
        End Try
    End Sub

    'NOTE: LUX->HCT cap. This function is identical to ext_reg_read except for populating Listbox
    Public Sub CMD_ext_reg_read_long(ByVal SlaveAddr As Integer, ByVal RegAddr As Integer, Optional ByVal numSPMIbytes As Byte = CByte(&H0S), Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_EXT_REG_READ_LONG
        SlaveAddr_SPMIclass = SlaveAddr
        RegAddr_SPMIclass = RegAddr
        numSPMIbytes_SPMIclass = numSPMIbytes
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer
        ' This is the same split as in CMD_ext_reg_write_long: low byte in var(2), high byte in
        ' var(3). It runs outside the Try, so an out-of-range address throws without the message
        ' box.
        RegAddr_MSB = RegAddr_SPMIclass \ 256
        RegAddr_LSB = RegAddr_SPMIclass And &HFFS
        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' This uses the same nibble rule as CMD_ext_reg_read: numSPMIbytes must be 0..15.
            var(1) = SlaveAddr_SPMIclass Or numSPMIbytes_SPMIclass * 16
            var(2) = RegAddr_LSB
            var(3) = RegAddr_MSB

            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

            'update the listbox data value
            Dim tmp As Integer = RegAddr_SPMIclass
            Dim wdata(0) As Integer
            wdata(0) = RegAddr_SPMIclass
            ' The list is updated only after the frame is sent. It logs 0 as the data value
            ' because a read has nothing to report at send time.
            listboxobject.setvalues(status, tmp, 0, 1, SlaveAddr_SPMIclass, SlaveAddr, CBAD_strobe_enum.SPMI)

        Catch ex As Exception
            MsgBox("SPMI: CMD_ext_reg_read_long exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_sleep(ByVal SlaveAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_SLEEP
        SlaveAddr_SPMIclass = SlaveAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' Sleep, shutdown, wakeup and reset share this 8-element layout. Only the command
            ' value and the masked address change it.
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(2) = 0
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_sleep exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_shutdown(ByVal SlaveAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_SHUTDOWN
        SlaveAddr_SPMIclass = SlaveAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(2) = 0
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_shutdown exception")
            Throw ex
        End Try
    End Sub
    Public Sub CMD_wakeup(ByVal SlaveAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_WAKEUP
        SlaveAddr_SPMIclass = SlaveAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(2) = 0
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_wakeup exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_reset(ByVal SlaveAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_RESET
        SlaveAddr_SPMIclass = SlaveAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(2) = 0
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_reset exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_master_read(ByVal MasterAddr As Integer, ByVal RegAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_MASTER_READ
        ' MasterAddr is stored in a Byte field. Values outside 0..255 throw before the Try, so no
        ' message box appears. It is also sent unmasked, unlike the slave-addressed commands.
        MasterAddr_SPMIclass = MasterAddr
        RegAddr_SPMIclass = RegAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = MasterAddr_SPMIclass
            var(2) = RegAddr_SPMIclass
            var(3) = 0
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_master_read exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_master_write(ByVal MasterAddr As Integer, ByVal RegAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_MASTER_WRITE
        ' The same Byte narrowing applies here: MasterAddr must be 0..255, or the call throws
        ' before the Try.
        MasterAddr_SPMIclass = MasterAddr
        RegAddr_SPMIclass = RegAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        Dim var(7) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = MasterAddr_SPMIclass
            var(2) = RegAddr_SPMIclass
            ' Only WR_Data(0) is sent.
            var(3) = RegData_SPMIclass(0)
            'define Err fields
            var(4) = ErrorType_SPMIclass
            var(5) = ErrorIndex_SPMIclass
            var(6) = ErrorValue_SPMIclass
            var(7) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_master_write exception")
            Throw ex
        End Try
    End Sub

    Protected Sub CMD_bus_connect()

    End Sub

    Public Sub CMD_authenticate(ByVal SlaveAddr As Integer, ByVal WR_Data() As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_AUTHENTICATE
        SlaveAddr_SPMIclass = SlaveAddr
        RegData_SPMIclass = WR_Data
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        'account for number of data bytes plus SID, CMD, plus the Err fields (3)
        Dim var(WR_Data.Length - 1 + 5) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits, UA is dependent on number of Data bytes
            'add on the data bytes
            Dim i As Integer
            ' This frame has no padding and no trailing zero element. It is CMD, SID, the data,
            ' then the three error fields. Example: 4 data bytes give 9 elements, and the loop
            ' runs 2 to 5. An empty WR_Data skips the loop and sends a 5-element frame.
            For i = 2 To var.Length - 4
                var(i) = RegData_SPMIclass(i - 2)
            Next
            'define Err fields
            var(var.Length - 3) = ErrorType_SPMIclass
            var(var.Length - 2) = ErrorIndex_SPMIclass
            var(var.Length - 1) = ErrorValue_SPMIclass

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_authenticate exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_master_ddb_read(ByVal MasterAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_MASTER_DDB_READ
        MasterAddr_SPMIclass = MasterAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        ' This frame has five elements with no trailing zero and no padding. The master address
        ' goes in unmasked.
        Dim var(4) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = MasterAddr_SPMIclass
            'define Err fields
            var(2) = ErrorType_SPMIclass
            var(3) = ErrorIndex_SPMIclass
            var(4) = ErrorValue_SPMIclass

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_master_read exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_slave_ddb_read(ByVal SlaveAddr As Integer, Optional ByVal ErrType As Byte = CByte(&H0S), Optional ByVal ErrIndex As Byte = CByte(&H0S), Optional ByVal ErrVal As Byte = CByte(&H0S))

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_SLAVE_DDB_READ
        SlaveAddr_SPMIclass = SlaveAddr
        ErrorType_SPMIclass = ErrType
        ErrorIndex_SPMIclass = ErrIndex
        ErrorValue_SPMIclass = ErrVal

        ' This is the same five-element layout as the master variant, but the address is masked to
        ' 4 bits.
        Dim var(4) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(2) = ErrorType_SPMIclass
            var(3) = ErrorIndex_SPMIclass
            var(4) = ErrorValue_SPMIclass

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_slave_ddb_read exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_transfer_bus_owner()

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_TRANSFER_BUS_OWNER

        ' This command takes no arguments. Everything after the command value is zero, and the
        ' stored address and error fields are left from the previous call.
        Dim var(3) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            var(1) = 0
            var(2) = 0
            var(3) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_transfer_bus_owner exception")
            Throw ex
        End Try
    End Sub

    Public Sub CMD_arb_sync(ByVal SlaveAddr As Integer, ByVal ArbCtrl As Byte)

        'Write the CMD enum class value corresponding to the desired command
        CMD_SPMIclass = modGeneric.CMD_SPMI_enum.SPMI_ARB_SYNC
        SlaveAddr_SPMIclass = SlaveAddr
        ArbCtrl_SPMIclass = ArbCtrl

        Dim var(3) As Integer

        Try
            'populate the command arguments in LSB-first mode

            var(0) = CMD_SPMIclass
            ' The order differs from the other commands: the arbitration control comes before the
            ' slave address.
            var(1) = ArbCtrl
            var(2) = SlaveAddr_SPMIclass And &HFS 'force to lowest 4 bits
            var(3) = 0

            WriteUART(var, &H7E, &H7E, 0, 0, False)

        Catch ex As Exception
            MsgBox("SPMI: CMD_arb_sync exception")
            Throw ex
        End Try
    End Sub

End Class
