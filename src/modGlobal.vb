''' <summary>
''' Values shared by the forms and modules: addresses, the register set of the GUI, the log
''' objects and the flags that keep one handler from re-triggering another.
''' </summary>
Public Module modGlobal

    ''' <summary>
    ''' Register set of the GUI: one row per register address, column 1 is used only for two-byte
    ''' words.
    ''' </summary>
    Public RegVal2D(255, 1) As Byte
    Public dumpRegVal2D(255, 1) As Byte
    Public wordTemp() As Byte
    Public HIDreports2D(255, 0) As Byte
    Public HIDreportNum As Integer
    Public ReportSize As Integer

    Public I2Caddress As Byte
    Public I2CRTCaddress As Byte
    Public I2CaddrSel As Byte
    Public I2CRTCaddrSel As Byte
    Public I2CaddressSave As Byte
    Public I2CRTCaddressSave As Byte
    Public I2Ctestaddress As Byte
    Public I2CWPaddress As Byte
    Public SPMIaddress As Integer
    Public SPMIaddressSave As Integer
    Public SPMIaddr2try As Integer
    Public SPMIaddrfindClicked As Boolean
    Public SPMIaddrfindloopCounter As Integer
    Public SPMIstatus As Integer
    Public SPIaddress As Integer
    Public numUARTreads As Integer
    Public UARTreadLastID As Byte
    Public tooSkew As Boolean

    Public doSPMI As New SPMI
    Public listboxobject As New ReadWriteLog
    Public HIDreportListBox As New HID_ReadLog

    Public ReadRegClicked As Integer
    Public ReadRegClicked_bytes As Integer
    Public ReadRegClicked_freeze As Integer
    Public ReadRegClicked_bytes_freeze As Integer

    Public preventChk As Boolean
    Public preventChkReadAll As Boolean
    Public preventCombo As Boolean
    Public preventTrkBar As Boolean
    Public preventUART As Boolean
    Public preventMsgBox As Boolean
    Public preventTxtBox As Boolean
    Public preventInputPause As Boolean

    Public isEngineeringMode As Boolean = Environment.GetCommandLineArgs().Contains("/engineering")
    Public isPMIC As Boolean
    Public showEngrForm As Boolean
    Public RepeatStart As Boolean
    Public TwoByteWrite As Boolean
    Public ToLog_Global As Boolean
    Public isPageUsed() As Boolean = {True}
    Public I2Cfreq As Integer = 100

    ''' <summary>
    ''' Test mode access codes and the registers they go to, one byte per register.
    ''' </summary>
    Public IO_KEY() As Byte = {&H8B, &HD3}
    Public IO_KEY_REGADDR() As Byte = {&HF8, &HF9}
    Public CurrentGPIO1 As Byte
    Public CurrentGPIO2 As Byte

    Public myEEdelay As Integer = 30
    Public myWRdelay As Integer = 1
    Public myRegAddrBits As Integer = 8
    Public myRegAddrMax As Integer = 255
    Public REGISTERMAX As Integer = 255
    Public myreg As Integer
    Public ValidRegVal() As Integer
    Public log_counter_HID As Integer

    Public CRCbit1, CRCbit2, CRCbit3, CRCbit4, CRCbit5, CRCbit6, CRCbit7 As Integer
    Public old_seed As Integer

    ''' <summary>
    ''' Lists the registers that Read All, Write All and File Open go through: 0x20 to 0x6C,
    ''' 0x6E to 0x90, the EEPROM ID 0xB0 and 0xB1, chip ID 0xF7, HW revision 0xF8 and 0xFE.
    ''' </summary>
    Public Sub myBuildCases()
        Dim regs As New List(Of Integer)
        For reg As Integer = &H20 To &H90
            If reg <> &H6D Then regs.Add(reg)
        Next
        regs.AddRange({&HB0, &HB1, &HF7, &HF8, &HFE})
        ValidRegVal = regs.ToArray()
    End Sub

End Module
