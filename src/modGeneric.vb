''' <summary>
''' Command codes and framing shared by the SPMI and UART paths, and the codes the transaction
''' log takes for direction and interface.
''' </summary>
Public Module modGeneric

    Public Enum CMD_SPMI_enum As Byte
        SPMI_SET_CONFIG
        SPMI_GET_CONFIG
        SPMI_REG_0_WRITE
        SPMI_REG_WRITE
        SPMI_REG_READ
        SPMI_EXT_REG_WRITE
        SPMI_EXT_REG_READ
        SPMI_EXT_REG_WRITE_LONG
        SPMI_EXT_REG_READ_LONG
        SPMI_SLEEP
        SPMI_SHUTDOWN
        SPMI_WAKEUP
        SPMI_RESET
        SPMI_MASTER_READ
        SPMI_MASTER_WRITE
        SPMI_AUTHENTICATE
        SPMI_MASTER_DDB_READ
        SPMI_SLAVE_DDB_READ
        SPMI_TRANSFER_BUS_OWNER
        SPMI_ARB_SYNC
    End Enum

    Public Enum SPMIclass_enum
        AHBSCLKcounter = 0
    End Enum

    Public Const UartSOFValue As Byte = &H7E
    Public Const UartEOFValue As Byte = &H7E

    Public Enum CBAD_enum
        write = 0
        read = 1
    End Enum

    ''' <summary>
    ''' The interface, as cboInterfaceSel indexes it.
    ''' </summary>
    Public Enum CBAD_strobe_enum
        I2C = 0
        SPMI = 1
    End Enum

End Module
