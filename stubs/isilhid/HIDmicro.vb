' Stand-in for the USB HID bridge library (isilhid, a COM DLL that can't be had here) and for the
' power-management chip behind it. The bridge and its I2C slaves are kept in memory: the main chip
' (7-bit 0x12), the RTC (7-bit 0x6F) and, once unlocked, the test registers. GPIO and settings are
' stored and handed back. Status values: 0 = ok, 1 = I2C NACK, 9 = no input report waiting.
Option Strict Off
Option Explicit On

Namespace isilhid

    Public Interface _HIDmicro
        Function isilhid_connect(ByVal index As Integer) As Integer
        Function isilhid_isConnected(ByVal index As Integer) As Boolean
        Sub isilhid_close()
        Function isilhid_getNumDevices() As Integer
        Sub isilhid_setLED(ByVal led As Integer, ByVal state As Integer)
        Sub isilhid_getDLLVersion(ByRef str As String, ByRef v2 As Byte, ByRef v3 As Byte, ByRef L7 As Long, ByRef v5 As Byte, ByRef v6 As Byte)
        Function isilhid_getFirmwareVersion(ByRef str As String, ByRef v2 As Byte, ByRef v3 As Byte, ByRef L7 As Long, ByRef v5 As Byte, ByRef v6 As Byte) As Integer
        Sub isilhid_setVid(ByVal vid As Integer)
        Function isilhid_getVid() As Integer
        Sub isilhid_setPid(ByVal pid As Integer)
        Function isilhid_getPid() As Integer
        Function isilhid_getReportSize() As Integer
        Sub isilhid_setNumInputBuffers(ByVal n As Integer)
        Sub isilhid_getNumInputBuffers(ByRef n As Integer)
        Sub isilhid_setTimeout(ByVal ms As Integer)
        Sub isilhid_setExclusiveAccess(ByVal exclusive As Boolean)
        Sub isilhid_registerForDeviceNotifications(ByVal hwnd As Integer)
        Sub isilhid_stopReceivingDeviceNotifications()
        Function isilhid_systemHIDchanged(ByVal wParam As Long, ByVal lParam As Long) As Boolean
        Sub isilhid_setGPIOvalue(ByVal portA As Integer, ByVal portB As Integer)
        Function isilhid_getGPIOvalue(ByVal port As Integer, ByRef portA As Byte, ByRef portB As Byte) As Integer
        Sub isilhid_setGPIOconfig(ByVal c0 As Integer, ByVal c1 As Integer, ByVal c2 As Integer)
        Function isilhid_setI2Cfrequency(ByVal kHz As Integer) As Integer
        Sub isilhid_setI2Cconfig(ByVal c0 As Integer, ByVal c1 As Integer, ByVal c2 As Integer)
        Sub isilhid_setSPIconfig(ByVal polarity As Integer, ByVal phase As Integer, ByVal slaveSelect As Integer)
        Function isilhid_writeI2C(ByVal addr8 As Integer, ByVal nData As Integer, ByVal nRegBytes As Integer, ByRef data As Object, ByRef regAddr As Object, ByVal flag As Boolean) As Integer
        Function isilhid_readI2C(ByVal addr8 As Integer, ByVal nData As Integer, ByVal nRegBytes As Integer, ByRef data As Object, ByRef regAddr As Object, ByVal flag As Boolean) As Integer
        Function isilhid_write(ByVal length As Integer, ByVal buffer As Object) As Integer
        Function isilhid_read(ByVal length As Integer, ByRef buffer As Object) As Integer
    End Interface

    Public Class HIDmicro
        Implements _HIDmicro

        ' One I2C slave: a 7-bit address and 256 byte registers.
        Private Class Slave
            Public Addr As Integer
            Public Present As Boolean = True
            Public Regs(255) As Byte
            Public Sub New(ByVal a As Integer)
                Addr = a
            End Sub
        End Class

        Private Const ChipId As Byte = &H15
        Private Const HwRev As Byte = &H1

        Private ReadOnly lockObj As New Object()
        Private ReadOnly mainChip As New Slave(&H12)
        Private ReadOnly rtc As New Slave(&H6F)
        Private ReadOnly testRegs As New Slave(0)
        Private keyStep As Integer        ' progress through the 0xBD key: 0, 1 after 0x8B, 2 after 0xD3

        Private connected As Boolean
        Private vid As Integer, pid As Integer
        Private numInputBuffers As Integer = 32
        Private timeoutMs As Integer = 1000
        Private exclusiveAccess As Boolean
        Private notifyHwnd As Integer
        Private gpioA As Integer, gpioB As Integer
        Private gpioConfig(2) As Integer
        Private i2cKHz As Integer = 100
        Private i2cConfig(2) As Integer
        Private spiConfig(2) As Integer
        Private led(1) As Integer

        Public Sub New()
            mainChip.Regs(&HF7) = ChipId
            mainChip.Regs(&HF8) = HwRev
            mainChip.Regs(&H1E) = CByte(mainChip.Addr)
            mainChip.Regs(&H1F) = CByte(rtc.Addr)
            testRegs.Present = False
        End Sub

        ' ---- connection and settings ----

        Public Function isilhid_connect(ByVal index As Integer) As Integer Implements _HIDmicro.isilhid_connect
            connected = True
            Return 0
        End Function

        Public Function isilhid_isConnected(ByVal index As Integer) As Boolean Implements _HIDmicro.isilhid_isConnected
            Return connected
        End Function

        Public Sub isilhid_close() Implements _HIDmicro.isilhid_close
            connected = False
        End Sub

        Public Function isilhid_getNumDevices() As Integer Implements _HIDmicro.isilhid_getNumDevices
            Return 1
        End Function

        Public Sub isilhid_setLED(ByVal ledNo As Integer, ByVal state As Integer) Implements _HIDmicro.isilhid_setLED
            led(0) = ledNo : led(1) = state
        End Sub

        ' v2/v3 = major/minor, L7 = length of the string, v5/v6 = 0.
        Public Sub isilhid_getDLLVersion(ByRef str As String, ByRef v2 As Byte, ByRef v3 As Byte, ByRef L7 As Long, ByRef v5 As Byte, ByRef v6 As Byte) Implements _HIDmicro.isilhid_getDLLVersion
            str = "isilhid stand-in 1.0"
            v2 = 1 : v3 = 0 : L7 = str.Length : v5 = 0 : v6 = 0
        End Sub

        Public Function isilhid_getFirmwareVersion(ByRef str As String, ByRef v2 As Byte, ByRef v3 As Byte, ByRef L7 As Long, ByRef v5 As Byte, ByRef v6 As Byte) As Integer Implements _HIDmicro.isilhid_getFirmwareVersion
            str = "HIDmicro stand-in FW 1.0"
            v2 = 1 : v3 = 0 : L7 = str.Length : v5 = 0 : v6 = 0
            Return 0
        End Function

        Public Sub isilhid_setVid(ByVal value As Integer) Implements _HIDmicro.isilhid_setVid
            vid = value
        End Sub

        Public Function isilhid_getVid() As Integer Implements _HIDmicro.isilhid_getVid
            Return vid
        End Function

        Public Sub isilhid_setPid(ByVal value As Integer) Implements _HIDmicro.isilhid_setPid
            pid = value
        End Sub

        Public Function isilhid_getPid() As Integer Implements _HIDmicro.isilhid_getPid
            Return pid
        End Function

        Public Function isilhid_getReportSize() As Integer Implements _HIDmicro.isilhid_getReportSize
            Return 64
        End Function

        Public Sub isilhid_setNumInputBuffers(ByVal n As Integer) Implements _HIDmicro.isilhid_setNumInputBuffers
            numInputBuffers = n
        End Sub

        Public Sub isilhid_getNumInputBuffers(ByRef n As Integer) Implements _HIDmicro.isilhid_getNumInputBuffers
            n = numInputBuffers
        End Sub

        Public Sub isilhid_setTimeout(ByVal ms As Integer) Implements _HIDmicro.isilhid_setTimeout
            timeoutMs = ms
        End Sub

        Public Sub isilhid_setExclusiveAccess(ByVal exclusive As Boolean) Implements _HIDmicro.isilhid_setExclusiveAccess
            exclusiveAccess = exclusive
        End Sub

        Public Sub isilhid_registerForDeviceNotifications(ByVal hwnd As Integer) Implements _HIDmicro.isilhid_registerForDeviceNotifications
            notifyHwnd = hwnd
        End Sub

        Public Sub isilhid_stopReceivingDeviceNotifications() Implements _HIDmicro.isilhid_stopReceivingDeviceNotifications
            notifyHwnd = 0
        End Sub

        ' No real device comes or goes, so no change is ever ours.
        Public Function isilhid_systemHIDchanged(ByVal wParam As Long, ByVal lParam As Long) As Boolean Implements _HIDmicro.isilhid_systemHIDchanged
            Return False
        End Function

        ' ---- GPIO ----

        Public Sub isilhid_setGPIOvalue(ByVal portA As Integer, ByVal portB As Integer) Implements _HIDmicro.isilhid_setGPIOvalue
            SyncLock lockObj
                gpioA = portA And &HFF
                gpioB = portB And &HFF
            End SyncLock
        End Sub

        Public Function isilhid_getGPIOvalue(ByVal port As Integer, ByRef portA As Byte, ByRef portB As Byte) As Integer Implements _HIDmicro.isilhid_getGPIOvalue
            SyncLock lockObj
                portA = CByte(gpioA)
                portB = CByte(gpioB)
            End SyncLock
            Return 0
        End Function

        Public Sub isilhid_setGPIOconfig(ByVal c0 As Integer, ByVal c1 As Integer, ByVal c2 As Integer) Implements _HIDmicro.isilhid_setGPIOconfig
            gpioConfig(0) = c0 : gpioConfig(1) = c1 : gpioConfig(2) = c2
        End Sub

        ' ---- I2C / SPI settings ----

        Public Function isilhid_setI2Cfrequency(ByVal kHz As Integer) As Integer Implements _HIDmicro.isilhid_setI2Cfrequency
            i2cKHz = kHz
            Return 0
        End Function

        Public Sub isilhid_setI2Cconfig(ByVal c0 As Integer, ByVal c1 As Integer, ByVal c2 As Integer) Implements _HIDmicro.isilhid_setI2Cconfig
            i2cConfig(0) = c0 : i2cConfig(1) = c1 : i2cConfig(2) = c2
        End Sub

        Public Sub isilhid_setSPIconfig(ByVal polarity As Integer, ByVal phase As Integer, ByVal slaveSelect As Integer) Implements _HIDmicro.isilhid_setSPIconfig
            spiConfig(0) = polarity : spiConfig(1) = phase : spiConfig(2) = slaveSelect
        End Sub

        ' ---- I2C transfers ----

        ' Every call site passes: 8-bit address, data byte count, register-address byte count,
        ' data array, register-address array (big-endian), flag.
        Public Function isilhid_writeI2C(ByVal addr8 As Integer, ByVal nData As Integer, ByVal nRegBytes As Integer, ByRef data As Object, ByRef regAddr As Object, ByVal flag As Boolean) As Integer Implements _HIDmicro.isilhid_writeI2C
            SyncLock lockObj
                Dim s As Slave = FindSlave(addr8)
                If s Is Nothing Then Return 1
                Dim src As Array = TryCast(data, Array)
                Dim n As Integer = Math.Min(nData, If(src Is Nothing, 0, src.Length))
                Dim reg As Integer = RegisterOf(regAddr, nRegBytes)
                Dim keyWrite As Boolean = (s Is mainChip AndAlso reg = &HBD)
                For i As Integer = 0 To n - 1
                    WriteReg(s, reg, CInt(src.GetValue(i)) And &HFF)
                    ' Bytes written to the key register 0xBD all go to 0xBD.
                    If Not keyWrite Then reg = (reg + 1) And &HFF
                Next
            End SyncLock
            Return 0
        End Function

        Public Function isilhid_readI2C(ByVal addr8 As Integer, ByVal nData As Integer, ByVal nRegBytes As Integer, ByRef data As Object, ByRef regAddr As Object, ByVal flag As Boolean) As Integer Implements _HIDmicro.isilhid_readI2C
            SyncLock lockObj
                Dim s As Slave = FindSlave(addr8)
                If s Is Nothing Then Return 1
                Dim dst As Array = TryCast(data, Array)
                If dst Is Nothing Then Return 0
                Dim n As Integer = Math.Min(nData, dst.Length)
                Dim reg As Integer = RegisterOf(regAddr, nRegBytes)
                Dim elemType As Type = dst.GetType().GetElementType()
                For i As Integer = 0 To n - 1
                    Dim v As Integer = s.Regs(reg)
                    If elemType Is GetType(Object) Then
                        dst.SetValue(v, i)
                    Else
                        dst.SetValue(Convert.ChangeType(v, elemType), i)
                    End If
                    reg = (reg + 1) And &HFF
                Next
            End SyncLock
            Return 0
        End Function

        ' The slave answering at an 8-bit address (R/W bit ignored), or Nothing.
        Private Function FindSlave(ByVal addr8 As Integer) As Slave
            Dim a As Integer = (addr8 >> 1) And &H7F
            For Each s As Slave In New Slave() {mainChip, rtc, testRegs}
                If s.Present AndAlso s.Addr = a Then Return s
            Next
            Return Nothing
        End Function

        ' Register address from the first nRegBytes entries, big-endian, low 8 bits kept.
        Private Function RegisterOf(ByVal regAddr As Object, ByVal nRegBytes As Integer) As Integer
            Dim arr As Array = TryCast(regAddr, Array)
            If arr Is Nothing Then Return 0
            Dim reg As Integer = 0
            For i As Integer = 0 To Math.Min(nRegBytes, arr.Length) - 1
                reg = (reg << 8) Or (CInt(arr.GetValue(i)) And &HFF)
            Next
            Return reg And &HFF
        End Function

        ' One byte into a slave register, with the main chip's special registers.
        Private Sub WriteReg(ByVal s As Slave, ByVal reg As Integer, ByVal v As Integer)
            If s IsNot mainChip Then
                s.Regs(reg) = CByte(v)
                Return
            End If
            Select Case reg
                Case &HF7, &HF8
                    Return                                  ' chip ID and HW revision are read only
                Case &H1E
                    mainChip.Addr = If((v And &H7F) = 0, &H12, v And &H7F)   ' main chip moves; 0 is its default 0x12
                Case &H1F
                    rtc.Addr = If((v And &H7F) = 0, &H6F, v And &H7F)        ' RTC moves; 0 is its default 0x6F
                Case &HBD
                    FeedKey(v)
                Case &HBF
                    testRegs.Present = False                ' closes the test registers
                    keyStep = 0
            End Select
            mainChip.Regs(reg) = CByte(v)
        End Sub

        ' Key sequence on 0xBD: 0x8B, 0xD3, then 0x80 Or A opens the test registers at A.
        Private Sub FeedKey(ByVal v As Integer)
            If keyStep = 0 AndAlso v = &H8B Then
                keyStep = 1
            ElseIf keyStep = 1 AndAlso v = &HD3 Then
                keyStep = 2
            ElseIf keyStep = 2 AndAlso (v And &H80) <> 0 Then
                testRegs.Addr = v And &H7F
                testRegs.Present = True
                keyStep = 0
            Else
                keyStep = If(v = &H8B, 1, 0)
            End If
        End Sub

        ' ---- raw HID reports (only the removed SPMI/UART pages use these) ----

        Public Function isilhid_write(ByVal length As Integer, ByVal buffer As Object) As Integer Implements _HIDmicro.isilhid_write
            Return 0
        End Function

        ' Nothing is ever waiting: the buffer is cleared and 9 (no input report) is returned.
        Public Function isilhid_read(ByVal length As Integer, ByRef buffer As Object) As Integer Implements _HIDmicro.isilhid_read
            Dim arr As Array = TryCast(buffer, Array)
            If arr IsNot Nothing Then Array.Clear(arr, 0, arr.Length)
            Return 9
        End Function

    End Class

    Public Class HIDmicroClass
        Inherits HIDmicro
    End Class

End Namespace
