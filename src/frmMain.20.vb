' Keeps a per-register byte cache, RegVal2D(address, 0), in step with combo boxes that each select
' one bit field of a device register, and moves those bytes over SPMI or I2C. A combo change
' handler rebuilds the whole register byte from the current selections and stores it in the cache.
' A Write button sends the cached byte to the address that getControlIndex returns for the button.
' A Read button either starts an SPMI read, recording the address in ReadRegClicked, or reads one
' byte over I2C, caches it and decodes it back into the combos through an UpdateDisplay routine. A
' write therefore sends whatever the cache holds, so a combo change or a read must fill that entry
' first.
Imports System.Math


Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Writes the cached byte of register &amp;H1116 (4374). The button's index from
    ''' getControlIndex is the register address, so no address is written in this handler.
    ''' </summary>
    Public Sub btnWriteH1116_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        ' The SPMI long write takes an Integer array, so the cached byte is copied into a
        ' one-element array; the I2C call below uses the same element.
        regDataWordArray(0) = RegVal2D(Index, 0)
        ' A selected index above 0 picks SPMI; index 0, and -1 when nothing is selected, fall
        ' through to I2C.
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            ' Only the address and the single data value vary between register handlers; the
            ' remaining I2C arguments are identical in every write handler here.
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads register 4374. Over SPMI the result is not decoded here; over I2C the byte is read,
    ''' cached and shown at once.
    ''' </summary>
    Public Sub btnReadH1116_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            ' The button is disabled and the address and a length of 1 byte are stored before the
            ' SPMI read is issued. These handlers never decode the SPMI reply themselves.
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            ' Reads exactly one byte; element 0 is both cached and passed on for decoding, so the
            ' cache matches what the combos will show.
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4374(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes register 4374 (&amp;H1116): bit 3 selects cboVDDIO_SET, bit 2 selects cboVIN_SET and
    ''' bits 1:0 select cboTSD. For example, &amp;H0D (1101b) gives VDDIO_SET 1, VIN_SET 1 and TSD
    ''' 1.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4374(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        ' Masking then shifting turns a single bit into 0 or 1, so exactly one of the two
        ' following If lines fires.
        mybyte = (RegData(0) And &H8) >> 3
        If mybyte = 0 Then cboVDDIO_SET.SelectedIndex = 0
        If mybyte = 1 Then cboVDDIO_SET.SelectedIndex = 1

        mybyte = (RegData(0) And &H4) >> 2
        If mybyte = 0 Then cboVIN_SET.SelectedIndex = 0
        If mybyte = 1 Then cboVIN_SET.SelectedIndex = 1

        ' The two-bit field is 0..3, so the loop below matches exactly one vIndex and sets cboTSD
        ' to the field value itself.
        mybyte = RegData(0) And &H3
        Dim vIndex As Integer
        For vIndex = 0 To 3
            If mybyte = vIndex Then
                cboTSD.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Routes a UVLO combo to its register by name: VDDA to 4375 (&amp;H1117), VGD to 4376
    ''' (&amp;H1118), VDDIO to 4377 (&amp;H1119). Each register holds only this one field, so the
    ''' new byte replaces the cached entry outright.
    ''' </summary>
    Private Sub cboUVLO_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim index As Integer

        Dim myctrl As ComboBox
        myctrl = sender
        ' String.Contains is case-sensitive, and the checks run in order, so the first matching
        ' substring decides the register.
        If myctrl.Name.Contains("VDDA") Then
            index = 4375
        ElseIf myctrl.Name.Contains("VGD") Then
            index = 4376
        ElseIf myctrl.Name.Contains("VDDIO") Then
            index = 4377
        Else

        End If
        ' ValueSetRegUVLO has no declared return type and returns the one-element byte array as
        ' Object; only element 0 is used.
        wordTemp = ValueSetRegUVLO(myctrl)
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Builds a UVLO register byte from a combo's SelectedIndex. The loop ORs in the index only
    ''' when it is 0..3, so index 2 yields 2, while -1 or any index above 3 yields 0.
    ''' </summary>
    Private Function ValueSetRegUVLO(myctrl As Control)
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        ' Select Case True with a single Case True always runs its only branch; it just scopes the
        ' locals, and the same pattern recurs in every ValueSet function.
        Select Case True
            Case True
                FinalByte = 0
                Dim cboName = myctrl.Name

                Dim i As Integer
                For i = 0 To 3
                    ' The combo is looked up again by its own name through getControlFromName
                    ' rather than by using myctrl directly; both must name the same control for
                    ' the result to follow the sender.
                    If CType(getControlFromName(Me, myctrl.Name), ComboBox).SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached UVLO byte for whichever of 4375..4377 the button maps to. The cache entry
    ''' must already hold a value built by cboUVLO_SelectedIndexChanged or by a read.
    ''' </summary>
    Sub btnWriteUVLO_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads one UVLO register; the I2C path hands the address along so UpdateDisplay_RegUVLO knows
    ''' which combo to update.
    ''' </summary>
    Sub btnReadUVLO_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_RegUVLO(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Shows bits 1:0 of a UVLO register in the combo chosen by address: 4375 updates cboVDDA_UVLO,
    ''' 4376 cboVGD_UVLO, 4377 cboVDDIO_UVLO. Any other address changes no combo.
    ''' </summary>
    Public Sub UpdateDisplay_RegUVLO(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        ' Bits above 1 are discarded, so a read of &H06 selects index 2.
        mybyte = (RegData(0) And &H3)
        Dim vIndex As Integer
        For vIndex = 0 To 3
            If mybyte = vIndex Then
                If index = 4375 Then cboVDDA_UVLO.SelectedIndex = vIndex
                If index = 4376 Then cboVGD_UVLO.SelectedIndex = vIndex
                If index = 4377 Then cboVDDIO_UVLO.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H111C (4380) from both of its combos whenever either changes; this
    ''' handler uses a fixed address rather than the sender's name.
    ''' </summary>
    Private Sub cboRegH111C_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H111C

        wordTemp = ValueSetRegH111C()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register &amp;H111C: cboCLR_MODE at index 1 sets bit 1 and cboTHRTL_CNT_CLR_MODE at
    ''' index 1 sets bit 0; any other index leaves that bit clear. Both at index 1 gives 3.
    ''' </summary>
    Private Function ValueSetRegH111C()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0


                ' Only index 1 counts, so an unselected combo (-1) encodes the same as index 0.
                If (cboCLR_MODE.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (2)
                End If
                If (cboTHRTL_CNT_CLR_MODE.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (1)
                End If
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H111C, for example 3 when both of its combos were last set to
    ''' index 1.
    ''' </summary>
    Sub btnWriteH111C_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H111C; the I2C branch decodes it with UpdateDisplay_Reg4380, the decimal form of
    ''' the same address.
    ''' </summary>
    Sub btnReadH111C_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4380(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Mirrors ValueSetRegH111C: bit 1 goes to cboCLR_MODE and bit 0 to cboTHRTL_CNT_CLR_MODE, so a
    ''' read of 2 shows CLR_MODE 1 and THRTL_CNT_CLR_MODE 0.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4380(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        ' The shift brings bit 1 down to 0 or 1 so that it can serve as a combo index.
        mybyte = (RegData(0) And &H2) >> 1
        If mybyte = 0 Then cboCLR_MODE.SelectedIndex = 0
        If mybyte = 1 Then cboCLR_MODE.SelectedIndex = 1

        mybyte = RegData(0) And &H1
        If mybyte = 0 Then cboTHRTL_CNT_CLR_MODE.SelectedIndex = 0
        If mybyte = 1 Then cboTHRTL_CNT_CLR_MODE.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H111D (4381) from its three pull-down combos whenever one of them
    ''' changes.
    ''' </summary>
    Private Sub cboRegH111D_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H111D

        wordTemp = ValueSetRegH111D()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register &amp;H111D: cboEN_PD sets bit 2, cboSCLK_PD bit 1 and cboSDATA_PD bit 0, each
    ''' only when at index 1. EN_PD and SDATA_PD at 1 with SCLK_PD at 0 gives 4 Or 1 = 5.
    ''' </summary>
    Private Function ValueSetRegH111D()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0


                ' The OR values 4, 2 and 1 are the bit weights that UpdateDisplay_Reg4381 masks
                ' with &H4, &H2 and &H1.
                If (cboEN_PD.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (4)
                End If
                If (cboSCLK_PD.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (2)
                End If
                If (cboSDATA_PD.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (1)
                End If
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H111D, for example 5 for the EN_PD and SDATA_PD case traced
    ''' in ValueSetRegH111D.
    ''' </summary>
    Sub btnWriteH111D_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H111D; the I2C branch decodes it with UpdateDisplay_Reg4381.
    ''' </summary>
    Sub btnReadH111D_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4381(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Splits register 4381 into three single-bit combos; a read of 5 (101b) shows EN_PD 1, SCLK_PD
    ''' 0 and SDATA_PD 1.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4381(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        mybyte = (RegData(0) And &H4) >> 2
        If mybyte = 0 Then cboEN_PD.SelectedIndex = 0
        If mybyte = 1 Then cboEN_PD.SelectedIndex = 1

        mybyte = (RegData(0) And &H2) >> 1
        If mybyte = 0 Then cboSCLK_PD.SelectedIndex = 0
        If mybyte = 1 Then cboSCLK_PD.SelectedIndex = 1

        mybyte = RegData(0) And &H1
        If mybyte = 0 Then cboSDATA_PD.SelectedIndex = 0
        If mybyte = 1 Then cboSDATA_PD.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H111E (4382) from its two early-done combos whenever either changes.
    ''' </summary>
    Private Sub cboRegH111E_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H111E

        wordTemp = ValueSetRegH111E()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register &amp;H111E: cboEarly_Done_UP at index 1 sets bit 1 and cboEarly_Done_DN at
    ''' index 1 sets bit 0, so UP alone gives 2.
    ''' </summary>
    Private Function ValueSetRegH111E()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0


                If (cboEarly_Done_UP.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (2)
                End If
                If (cboEarly_Done_DN.SelectedIndex = 1) Then
                    FinalByte = FinalByte Or (1)
                End If
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H111E built by ValueSetRegH111E or taken from a read.
    ''' </summary>
    Sub btnWriteH111E_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H111E; the I2C branch decodes it with UpdateDisplay_Reg4382.
    ''' </summary>
    Sub btnReadH111E_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4382(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Bit 1 goes to cboEarly_Done_UP and bit 0 to cboEarly_Done_DN; a read of 1 shows UP 0 and DN
    ''' 1.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4382(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        mybyte = (RegData(0) And &H2) >> 1
        If mybyte = 0 Then cboEarly_Done_UP.SelectedIndex = 0
        If mybyte = 1 Then cboEarly_Done_UP.SelectedIndex = 1

        mybyte = RegData(0) And &H1
        If mybyte = 0 Then cboEarly_Done_DN.SelectedIndex = 0
        If mybyte = 1 Then cboEarly_Done_DN.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Maps VIN droop combos to registers by name: DET to 4384 (&amp;H1120), HYS to 4385
    ''' (&amp;H1121), ASRT to 4387 (&amp;H1123). Each register carries only its one field.
    ''' </summary>
    Private Sub cboDROOP_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim index As Integer

        Dim myctrl As ComboBox
        myctrl = sender
        ' The order of checks matters only if a name contains more than one of the keys; the first
        ' match wins.
        If myctrl.Name.Contains("DET") Then
            index = 4384
        ElseIf myctrl.Name.Contains("HYS") Then
            index = 4385
        ElseIf myctrl.Name.Contains("ASRT") Then
            index = 4387
        Else

        End If
        wordTemp = ValueSetRegDROOP(myctrl)
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Encodes a droop combo's SelectedIndex as the register byte. The DET field accepts 0..31,
    ''' five bits, and HYS and ASRT accept 0..7, three bits; an index outside its range, or -1,
    ''' yields 0.
    ''' </summary>
    Private Function ValueSetRegDROOP(myctrl As Control)
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0
                Dim cboName = myctrl.Name

                ' The branch is chosen by name with the same DET test as the caller, so the
                ' accepted range always matches the register chosen there.
                If myctrl.Name.Contains("DET") Then
                    Dim i As Integer
                    For i = 0 To 31
                        If CType(getControlFromName(Me, myctrl.Name), ComboBox).SelectedIndex = i Then
                            FinalByte = FinalByte Or (i)
                        End If
                    Next
                Else
                    Dim i As Integer
                    For i = 0 To 7
                        If CType(getControlFromName(Me, myctrl.Name), ComboBox).SelectedIndex = i Then
                            FinalByte = FinalByte Or (i)
                        End If
                    Next
                End If
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of the droop register the button maps to (4384, 4385 or 4387).
    ''' </summary>
    Sub btnWriteDROOP_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads one droop register; the I2C branch passes the address so UpdateDisplay_RegDROOP can
    ''' choose both the mask and the combo.
    ''' </summary>
    Sub btnReadDROOP_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_RegDROOP(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes a droop register by address: 4384 keeps bits 4:0 for cboVIN_Droop_DET; every other
    ''' address keeps bits 2:0 and updates HYS for 4385 or ASRT for 4387.
    ''' </summary>
    Public Sub UpdateDisplay_RegDROOP(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        ' For 4384 a read of &H35 is masked with &H1F to 21, selecting index 21.
        If index = 4384 Then
            mybyte = (RegData(0) And &H1F)
            Dim vIndex As Integer
            For vIndex = 0 To 31
                If mybyte = vIndex Then
                    cboVIN_Droop_DET.SelectedIndex = vIndex
                End If
            Next
        Else
            ' Any address other than 4384 uses the three-bit mask, but only 4385 and 4387 have a
            ' combo to update below.
            mybyte = (RegData(0) And &H7)
            Dim vIndex As Integer
            For vIndex = 0 To 7
                If mybyte = vIndex Then
                    If index = 4385 Then cboVIN_Droop_HYS.SelectedIndex = vIndex
                    If index = 4387 Then cboVIN_Droop_ASRT.SelectedIndex = vIndex
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H1122 (4386) from cboI2C_Addr whenever it changes.
    ''' </summary>
    Private Sub cboRegH1122_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H1122

        wordTemp = ValueSetRegH1122()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register &amp;H1122: cboI2C_Addr's index 0..7 becomes bits 2:0 unchanged; -1 or an
    ''' index above 7 gives 0.
    ''' </summary>
    Private Function ValueSetRegH1122()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0


                Dim i As Integer
                ' ORing into a byte that starts at 0 is the same as assigning i, since at most one
                ' iteration matches.
                For i = 0 To 7
                    If cboI2C_Addr.SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H1122 to the device over the interface that cboInterfaceSel
    ''' selects.
    ''' </summary>
    Sub btnWriteH1122_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H1122; the I2C branch decodes it with UpdateDisplay_Reg4386.
    ''' </summary>
    Sub btnReadH1122_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4386(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Shows bits 2:0 of register 4386 in cboI2C_Addr; higher bits are ignored, so &amp;H0B selects
    ''' index 3.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4386(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        mybyte = RegData(0) And &H7
        Dim vIndex As Integer
        For vIndex = 0 To 7
            If mybyte = vIndex Then
                cboI2C_Addr.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H1125 (4389) from its two SDATA combos whenever either changes.
    ''' </summary>
    Private Sub cboRegH1125_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H1125

        wordTemp = ValueSetRegH1125()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs two three-bit fields into &amp;H1125: cboSDATA_CAP fills bits 5:3 and cboSDATA_IDRV
    ''' fills bits 2:0. CAP 5 with IDRV 2 gives 40 Or 2 = 42 (&amp;H2A).
    ''' </summary>
    Private Function ValueSetRegH1125()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0

                Dim i As Integer
                For i = 0 To 7
                    If cboSDATA_CAP.SelectedIndex = i Then
                        ' Multiplying by 8 is a left shift by 3, placing the CAP value above the
                        ' IDRV field without overlap for indices 0..7.
                        FinalByte = FinalByte Or (i * 8)
                    End If
                Next

                ' The loop variable i is reused; the IDRV field goes in unshifted at bits 2:0.
                For i = 0 To 7
                    If cboSDATA_IDRV.SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H1125, for example &amp;H2A for CAP 5 with IDRV 2.
    ''' </summary>
    Sub btnWriteH1125_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H1125; the I2C branch decodes it with UpdateDisplay_Reg4389.
    ''' </summary>
    Sub btnReadH1125_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4389(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reverses ValueSetRegH1125: &amp;H2A And &amp;H38 = 40, shifted right 3 gives CAP 5, and
    ''' &amp;H2A And &amp;H7 = 2 gives IDRV 2. Bits 7:6 are ignored.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4389(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        ' The mask &H38 keeps bits 5:3 before the shift, so the value is always 0..7 and matches
        ' one loop iteration.
        mybyte = (RegData(0) And &H38) >> 3
        Dim vIndex As Integer
        For vIndex = 0 To 7
            If mybyte = vIndex Then
                cboSDATA_CAP.SelectedIndex = vIndex
            End If
        Next

        mybyte = RegData(0) And &H7
        For vIndex = 0 To 7
            If mybyte = vIndex Then
                cboSDATA_IDRV.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds register &amp;H1129 (4393) from cboThrottle_CNT whenever it changes.
    ''' </summary>
    Private Sub cboRegH1129_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim myRegister As Integer
        myRegister = &H1129

        wordTemp = ValueSetRegH1129()
        RegVal2D(myRegister, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Uses cboThrottle_CNT's index as the full register byte. Indices 0..255 pass through
    ''' unchanged; -1 or anything larger gives 0.
    ''' </summary>
    Private Function ValueSetRegH1129()
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0


                Dim i As Integer
                ' The loop spans the whole byte range, so the OR never exceeds 255 and fits
                ' FinalByte.
                For i = 0 To 255
                    If cboThrottle_CNT.SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of &amp;H1129, equal to the throttle combo's last index.
    ''' </summary>
    Sub btnWriteH1129_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads &amp;H1129; the I2C branch decodes it with UpdateDisplay_Reg4393.
    ''' </summary>
    Sub btnReadH1129_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_Reg4393(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Selects the combo index equal to the raw byte read from register 4393.
    ''' </summary>
    Public Sub UpdateDisplay_Reg4393(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        mybyte = RegData(0)
        Dim vIndex As Integer
        ' Every byte value is a valid target, so the combo must hold an entry for any value the
        ' device returns; ComboBox.SelectedIndex throws ArgumentOutOfRangeException past its item
        ' count.
        For vIndex = 0 To 255
            If mybyte = vIndex Then
                cboThrottle_CNT.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Maps the single-bit lock combos to registers by name: EVENTmask to 4351 (&amp;H10FF), SYS to
    ''' 4607 (&amp;H11FF), BUBO to 8447 (&amp;H20FF), SPMI to 12543 (&amp;H30FF), LOCK_Lock to 20495
    ''' (&amp;H500F).
    ''' </summary>
    Private Sub cboLOCK_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim index As Integer

        Dim myctrl As ComboBox
        myctrl = sender
        ' Checks are ordered and case-sensitive; cboLOCK_Lock_CTRL reaches its own branch only
        ' because it contains none of the earlier keys.
        If myctrl.Name.Contains("EVENTmask") Then
            index = 4351
        ElseIf myctrl.Name.Contains("SYS") Then
            index = 4607
        ElseIf myctrl.Name.Contains("BUBO") Then
            index = 8447
        ElseIf myctrl.Name.Contains("SPMI") Then
            index = 12543
        ElseIf myctrl.Name.Contains("LOCK_Lock") Then
            index = 20495
        Else

        End If
        wordTemp = ValueSetRegLOCK(myctrl)
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Encodes a lock combo as bit 0 only: index 1 gives 1, and index 0, -1 or anything above 1
    ''' gives 0.
    ''' </summary>
    Private Function ValueSetRegLOCK(myctrl As Control)
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0
                Dim cboName = myctrl.Name

                Dim i As Integer
                For i = 0 To 1
                    ' Uses the cboName copy of the sender's name; the lookup must return the same
                    ' control that raised the event.
                    If CType(getControlFromName(Me, cboName), ComboBox).SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached lock byte for whichever of the five lock registers the button maps to.
    ''' </summary>
    Sub btnWriteLOCK_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads one lock register; the I2C branch passes the address so UpdateDisplay_RegLOCK can pick
    ''' the combo.
    ''' </summary>
    Sub btnReadLOCK_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        If cboInterfaceSel.SelectedIndex > 0 Then
            CType(sender, Button).Enabled = False
            ReadRegClicked = RegAddr
            ReadRegClicked_bytes = 1
            Call doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegAddr, 0, 0, 0, 0)
        Else
            Dim dataArray() As Byte = ReadI2C(I2Caddress, 0, Index, False, 1, False, False, False)
            RegVal2D(Index, 0) = dataArray(0)
            Call UpdateDisplay_RegLOCK(dataArray, Index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Shows bit 0 of a lock register in the combo chosen by address; only the five addresses used
    ''' by cboLOCK_SelectedIndexChanged update a combo.
    ''' </summary>
    Public Sub UpdateDisplay_RegLOCK(data_bytes() As Byte, index As Integer)
        Dim RegData() As Byte
        RegData = data_bytes

        Dim mybyte As Byte
        mybyte = (RegData(0) And &H1)
        Dim vIndex As Integer
        For vIndex = 0 To 1
            If mybyte = vIndex Then
                ' All five address tests run on each match, but at most one equals index, so a
                ' single combo changes.
                If index = 4351 Then cboEVENTmask_Lock_CTRL.SelectedIndex = vIndex
                If index = 4607 Then cboSYS_Lock_CTRL.SelectedIndex = vIndex
                If index = 8447 Then cboBUBO_Lock_CTRL.SelectedIndex = vIndex
                If index = 12543 Then cboSPMI_Lock_CTRL.SelectedIndex = vIndex
                If index = 20495 Then cboLOCK_Lock_CTRL.SelectedIndex = vIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Maps GM combos to the register shared by a pair: VOUTBB and VOUTBK go to 8197 (&amp;H2005),
    ''' VINBK and VOUTBST to 8217 (&amp;H2019), VINBST and VINBB to 8218 (&amp;H201A). A change to
    ''' either partner rebuilds the whole shared byte.
    ''' </summary>
    Private Sub cboGM_SelectedIndexChanged(sender As Object, e As EventArgs)
        wordTemp = New Byte(0) {}

        Dim index As Integer

        Dim myctrl As ComboBox
        myctrl = sender
        ' The Or operator evaluates both Contains calls; either substring selects the same
        ' register.
        If myctrl.Name.Contains("VOUTBB") Or myctrl.Name.Contains("VOUTBK") Then
            index = 8197
        ElseIf myctrl.Name.Contains("VINBK") Or myctrl.Name.Contains("VOUTBST") Then
            index = 8217
        ElseIf myctrl.Name.Contains("VINBST") Or myctrl.Name.Contains("VINBB") Then
            index = 8218
        Else

        End If
        wordTemp = ValueSetRegGM(myctrl)
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs a GM register from both combos of its pair: the first name in BuckNames fills bits 5:3
    ''' (index times 8) and the second fills bits 2:0. VOUTBB 3 with VOUTBK 6 gives 24 Or 6 = 30
    ''' (&amp;H1E).
    ''' </summary>
    Private Function ValueSetRegGM(myctrl As Control)
        Dim FinalByte As Byte
        Dim NewByteArray(0) As Byte

        Select Case True
            Case True
                FinalByte = 0
                Dim cboName = myctrl.Name
                Dim BuckNames() As String
                ReDim BuckNames(-1)

                ' The pair is fixed by the sender's name but the values come from both partners,
                ' so the partner's current selection is re-encoded unchanged.
                If myctrl.Name.Contains("VOUTBB") Or myctrl.Name.Contains("VOUTBK") Then
                    ReDim BuckNames(1)
                    BuckNames(0) = "VOUTBB"
                    BuckNames(1) = "VOUTBK"
                ElseIf myctrl.Name.Contains("VINBK") Or myctrl.Name.Contains("VOUTBST") Then
                    ReDim BuckNames(1)
                    BuckNames(0) = "VINBK"
                    BuckNames(1) = "VOUTBST"
                ElseIf myctrl.Name.Contains("VINBST") Or myctrl.Name.Contains("VINBB") Then
                    ReDim BuckNames(1)
                    BuckNames(0) = "VINBST"
                    BuckNames(1) = "VINBB"
                Else

                End If

                Dim i As Integer
                For i = 0 To 7
                    ' Partner combos are found by building the name "cboGM_" plus the field name;
                    ' a control renamed away from that pattern breaks the lookup.
                    If CType(getControlFromName(Me, "cboGM_" & BuckNames(0)), ComboBox).SelectedIndex = i Then
                        FinalByte = FinalByte Or (i * 8)
                    End If
                Next

                For i = 0 To 7
                    ' The second field goes unshifted into bits 2:0, beside the first field's bits
                    ' 5:3.
                    If CType(getControlFromName(Me, "cboGM_" & BuckNames(1)), ComboBox).SelectedIndex = i Then
                        FinalByte = FinalByte Or (i)
                    End If
                Next
        End Select

        NewByteArray(0) = FinalByte
        Return NewByteArray
    End Function

    ''' <summary>
    ''' Writes the cached byte of the GM register the button maps to, holding both fields of the
    ''' pair.
    ''' </summary>
    Sub btnWriteGM_Click(sender As Object, e As EventArgs)
        Dim Index = getControlIndex(sender)
        Dim RegAddr = Index

        Dim regDataWordArray(0) As Integer
        regDataWordArray(0) = RegVal2D(Index, 0)
        If cboInterfaceSel.SelectedIndex > 0 Then
            Call doSPMI.CMD_ext_reg_write_long(SPMIaddress, Index, regDataWordArray, 0, 0, 0)
        Else
            Call WriteI2C(I2Caddress, 0, 0, Index, 0, regDataWordArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub
End Class
