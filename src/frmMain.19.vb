' Maps single-byte device registers onto form controls and moves those bytes over I2C or SPMI. For
' each register, a change handler packs the current combo-box or button states into one byte
' through its ValueSetRegH function and caches it in RegVal2D under the register address. The
' matching Write button later sends that cached byte, so a choice reaches the device only after
' Write is clicked. A Read button either fetches the byte over I2C, caches it and unpacks it into
' the controls through an UpdateDisplay routine named by the register's decimal address, or
' disables itself and issues an SPMI read after recording the request in ReadRegClicked.
' cboInterfaceSel picks the bus on every access, and preventCombo suppresses the cascading control
' updates made by the quick-set and VIN_SET handlers.
Option Explicit On

Imports RAA215300.modGeneric
Imports System.IO.Ports
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '++++++++++++++++++++ Function UpdateDisplay_Reg321 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg321(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Unpacks one byte into cboGSIDen (bit 4) and cboGroupSlaveID (bits 3:0). Bits 7:5 and the
        ' index argument are not used. Only data_bytes(0) is read, so the array must hold at least
        ' one element.
        With Me
            Dim temp_byte As Byte
            Dim i As Integer

            'BIT 7         ''''''RESERVE
            'BIT 6         ''''''RESERVE
            'BIT 5         ''''''RESERVE
            'BIT 4      Register 146h[7]-GSIDen          
            'BIT[3:0]    GroupSlaveID
            temp_byte = CByte((data_bytes(0) And &H10) >> 4)
            ' Masking with &H10 and shifting right by 4 always leaves 0 or 1, so exactly one of
            ' the two tests fires. For a byte of &H1A, (&H1A And &H10) >> 4 = 1, which selects
            ' item 1.
            If temp_byte = 0 Then
                .cboGSIDen.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboGSIDen.SelectedIndex = 1
            End If

            ' The low nibble is used directly as the item position: &H1A And &HF = 10 selects item
            ' 10. cboGroupSlaveID therefore needs sixteen items, because assigning a SelectedIndex
            ' past the item count throws.
            temp_byte = CByte(data_bytes(0) And &HF)
            For i = 0 To &HF
                If (temp_byte = i) Then
                    .cboGroupSlaveID.SelectedIndex = i
                End If
            Next
        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0142_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0142_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Recomputes the byte for register &H142 from its controls and caches it in RegVal2D row
        ' &H142, column 0. Nothing is sent to the device here.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H142
            ' ValueSetRegH0142 is declared without a return type, so it hands back an Object
            ' holding a one-element Byte array; the CType restores the array type before element 0
            ' is cached.
            wordTemp = CType(ValueSetRegH0142(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0142 ++++++++++++++++++++
    Private Function ValueSetRegH0142() 'As Byte()
        ' Packs cboARB_TOen into bit 4 and cboARB_MON_TO into bits 3:0, and leaves bits 7:5 at
        ' zero.
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT 7         RESEVRVE
            'BIT 6         RESEVRVE
            'BIT 5         RESEVRVE
            'BIT 4      Register H1442[4]-CLOCK_STRETCH_EN          Register H0142[4]-ARB_TOen          
            'BIT[3:0]    Register H1442[3:0]-CLOCK_STRETCH_SCL_LOW          Register H0142[3:0]-ARB_MON_TO
            If (.cboARB_TOen.SelectedIndex = 1) Then temp_byte = temp_byte Or &H10
            ' The selected index is ORed in only when it is 0 to 15, so an empty selection (-1)
            ' leaves the low nibble at zero. With the enable on item 1 and item 5 chosen, the
            ' result is &H10 Or 5 = &H15.
            For i = 0 To &HF
                If (.cboARB_MON_TO.SelectedIndex = i) Then temp_byte = temp_byte Or i
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0142_Click ++++++++++++++++++++
    Public Sub btnWriteH0142_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends the cached RegVal2D byte rather than reading the controls, so the register's
        ' SelectedIndexChanged handler must already have run for the current choices to go out.
        With Me
            Dim index As Integer
            ' The value getControlIndex returns for the clicked button is used as the register
            ' address, both as the RegVal2D row and on the bus.
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            ' Any interface selection above 0 goes over SPMI through doSPMI. Index 0, or no
            ' selection at all (-1), falls through to I2C.
            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                ' The I2C path passes only the single value bytesToSend(0), while the SPMI call
                ' receives the whole one-element array.
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            ' This fixed pause follows every write on either bus, before the handler returns.
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0142_Click ++++++++++++++++++++
    Public Sub btnReadH0142_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reads the register back. Only the I2C path refreshes the controls from inside this
        ' handler.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            ' On SPMI the button is disabled, and ReadRegClicked and ReadRegClicked_bytes record
            ' the register address and a one-byte length before the read is issued. This branch
            ' neither caches a reply nor re-enables the button.
            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                ' The I2C read returns at once, and its first byte is cached in RegVal2D before it
                ' is decoded into the controls, so the cache and the display both reflect the
                ' device value.
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                ' UpdateDisplay_Reg322 carries the register address in decimal: &H142 = 322.
                Call UpdateDisplay_Reg322(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg322 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg322(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Decodes register &H142. A read of &H1F puts cboARB_TOen on item 1 and cboARB_MON_TO on
        ' item 15. Bits 7:5 are ignored.
        With Me
            Dim temp_byte As Byte
            Dim i As Integer

            'BIT 7         RESEVRVE
            'BIT 6         RESEVRVE
            'BIT 5         RESEVRVE
            'BIT 4      Register H1442[4]-CLOCK_STRETCH_EN          Register H0142[4]-ARB_TOen
            'BIT[3:0]    Register H1442[3:0]-CLOCK_STRETCH_SCL_LOW          Register H0142[3:0]-ARB_MON_TO
            temp_byte = CByte((data_bytes(0) And &H10) >> 4)
            If temp_byte = 0 Then
                .cboARB_TOen.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboARB_TOen.SelectedIndex = 1
            End If

            ' The mask keeps values 0 to 15, so the loop always finds a match, and cboARB_MON_TO
            ' must have sixteen items.
            temp_byte = CByte(data_bytes(0) And &HF)
            For i = 0 To &HF
                If (temp_byte = i) Then
                    .cboARB_MON_TO.SelectedIndex = i
                End If
            Next

        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0143_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0143_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same caching step as for &H142, here for register &H143 and its CMD_TOen and CMD_SEQ_TO
        ' controls.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H143
            wordTemp = CType(ValueSetRegH0143(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0143 ++++++++++++++++++++
    Private Function ValueSetRegH0143() 'As Byte()
        ' Packs cboCMD_TOen into bit 4 and cboCMD_SEQ_TO into bits 3:0. With the enable on item 0
        ' and item 12 chosen, the result is &H0C.
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT 7         RESEVRVE
            'BIT 6         RESEVRVE
            'BIT 5         RESEVRVE
            'BIT 4      Register H1442[4]-CLOCK_STRETCH_EN          Register H0143[4]-CMD_TOen
            'BIT[3:0]    Register H1442[3:0]-CLOCK_STRETCH_SCL_LOW          Register H0143[3:0]-CMD_SEQ_TO
            If (.cboCMD_TOen.SelectedIndex = 1) Then temp_byte = temp_byte Or &H10
            ' A selection outside 0 to 15, including -1, contributes no low bits.
            For i = 0 To &HF
                If (.cboCMD_SEQ_TO.SelectedIndex = i) Then temp_byte = temp_byte Or i
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0143_Click ++++++++++++++++++++
    Public Sub btnWriteH0143_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H143. It sends whatever byte the change handler last cached, over
        ' the bus chosen by cboInterfaceSel.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0143_Click ++++++++++++++++++++
    Public Sub btnReadH0143_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H143. The SPMI path leaves the button disabled, and the I2C path
        ' caches the byte and decodes it through UpdateDisplay_Reg323 (&H143 = 323).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg323(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg323 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg323(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Decodes register &H143 into cboCMD_TOen (bit 4) and cboCMD_SEQ_TO (bits 3:0). For
        ' example, &H0C gives items 0 and 12.
        With Me
            Dim temp_byte As Byte
            Dim i As Integer

            'BIT 7         RESEVRVE
            'BIT 6         RESEVRVE
            'BIT 5         RESEVRVE
            'BIT 4      Register H1442[4]-CLOCK_STRETCH_EN          Register H0143[4]-CMD_TOen
            'BIT[3:0]    Register H1442[3:0]-CLOCK_STRETCH_SCL_LOW          Register H0143[3:0]-CMD_SEQ_TO
            temp_byte = CByte((data_bytes(0) And &H10) >> 4)
            If temp_byte = 0 Then
                .cboCMD_TOen.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboCMD_TOen.SelectedIndex = 1
            End If

            temp_byte = CByte(data_bytes(0) And &HF)
            For i = 0 To &HF
                If (temp_byte = i) Then
                    .cboCMD_SEQ_TO.SelectedIndex = i
                End If
            Next

        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0160_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0160_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Caches the byte for register &H160, built from the two hold-enable selectors.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H160
            wordTemp = CType(ValueSetRegH0160(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0160 ++++++++++++++++++++
    Private Function ValueSetRegH0160() 'As Byte()
        ' Packs cboA_HOLDen into bit 1 and cboSR_HOLDen into bit 0, with bits 7:2 zero. Only item
        ' 1 sets a bit, so item 0 and an empty selection both give 0. Both enabled gives &H03.
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT[7:2]    RESEVRVE
            'BIT 1         Register H0166[1]-A_HOLDen
            'BIT 0         Register H0166[0]-SR_HOLDen
            If (.cboA_HOLDen.SelectedIndex = 1) Then temp_byte = temp_byte Or &H2
            If (.cboSR_HOLDen.SelectedIndex = 1) Then temp_byte = temp_byte Or &H1
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0160_Click ++++++++++++++++++++
    Public Sub btnWriteH0160_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H160, sending the cached RegVal2D byte unchanged.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0160_Click ++++++++++++++++++++
    Public Sub btnReadH0160_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H160. The I2C path decodes through UpdateDisplay_Reg352 (&H160 =
        ' 352).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg352(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg352 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg352(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Decodes register &H160. Bit 1 drives cboA_HOLDen and bit 0 drives cboSR_HOLDen; a byte
        ' of &H02 sets them to items 1 and 0.
        With Me
            Dim temp_byte As Byte

            'BIT[7:2]    RESEVRVE
            'BIT 1         Register H0166[1]-A_HOLDen
            'BIT 0         Register H0166[0]-SR_HOLDen
            temp_byte = CByte((data_bytes(0) And &H2) >> 1)
            If temp_byte = 0 Then
                .cboA_HOLDen.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboA_HOLDen.SelectedIndex = 1
            End If

            temp_byte = CByte(data_bytes(0) And &H1)
            If temp_byte = 0 Then
                .cboSR_HOLDen.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboSR_HOLDen.SelectedIndex = 1
            End If

        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0161_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0161_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Caches the byte for register &H161, built from the retry count and the two crash
        ' enables.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H161
            wordTemp = CType(ValueSetRegH0161(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0161 ++++++++++++++++++++
    Private Function ValueSetRegH0161() 'As Byte()
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT[7:4]    RESERVE
            'BIT[3:2]    Register H0096[3:2]-NACK_RetryCNT
            'BIT 1         NACK_CrashEn
            'BIT 0         TO_CrashEn
            For i = 0 To 3
                ' The retry-count item (0 to 3) is multiplied by 4 to shift it into bits 3:2. Item
                ' 2 with NACK_CrashEn on and TO_CrashEn off gives &H08 Or &H02 = &H0A.
                If (.cboNACK_RetryCNT.SelectedIndex = i) Then temp_byte = temp_byte Or (i * &H4)
            Next
            If (.cboNACK_CrashEn.SelectedIndex = 1) Then temp_byte = temp_byte Or &H2
            If (.cboTO_CrashEn.SelectedIndex = 1) Then temp_byte = temp_byte Or &H1
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0161_Click ++++++++++++++++++++
    Public Sub btnWriteH0161_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H161 from the cached byte.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0161_Click ++++++++++++++++++++
    Public Sub btnReadH0161_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H161. The I2C path decodes through UpdateDisplay_Reg353 (&H161 =
        ' 353).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg353(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg353 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg353(ByVal data_bytes() As Byte, ByVal index As Integer)
        With Me
            Dim i As Integer
            Dim temp_byte As Byte

            'BIT[7:4]    RESERVE
            'BIT[3:2]    Register H0096[3:2]-NACK_RetryCNT
            'BIT 1         NACK_CrashEn
            'BIT 0         TO_CrashEn
            temp_byte = CByte((data_bytes(0) And &HC) >> 2)
            ' (byte And &HC) >> 2 recovers the retry count 0 to 3; for &H0A it gives 2. Bits 1 and
            ' 0 then drive the two crash-enable selectors.
            For i = 0 To 3
                If (temp_byte = i) Then
                    .cboNACK_RetryCNT.SelectedIndex = i
                End If
            Next
            temp_byte = CByte((data_bytes(0) And &H2) >> 1)
            If temp_byte = 0 Then
                .cboNACK_CrashEn.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboNACK_CrashEn.SelectedIndex = 1
            End If

            temp_byte = CByte(data_bytes(0) And &H1)
            If temp_byte = 0 Then
                .cboTO_CrashEn.SelectedIndex = 0
            End If
            If temp_byte = 1 Then
                .cboTO_CrashEn.SelectedIndex = 1
            End If

        End With
    End Sub

    '++++++++++++++++++++ Function btnREGH0162_Click ++++++++++++++++++++
    Private Sub btnRegH0162_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Toggles the clicked status button and then recomputes the byte for register &H162 from
        ' all eight buttons.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            Dim btn As Button = CType(sender, Button)
            ' Only the two consistent states toggle: HIGH on red becomes LOW on lime, and LOW on
            ' lime becomes HIGH on red. Any other text and colour pair is left as it is, but the
            ' byte is still recomputed below.
            If btn.BackColor = Color.Red AndAlso btn.Text = "HIGH" Then
                btn.Text = "LOW"
                btn.BackColor = Color.Lime
            ElseIf btn.BackColor = Color.Lime AndAlso btn.Text = "LOW" Then
                btn.Text = "HIGH"
                btn.BackColor = Color.Red
            Else
            End If

            i = &H162
            wordTemp = CType(ValueSetRegH0162(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0162 ++++++++++++++++++++
    Private Function ValueSetRegH0162() 'As Byte()
        ' The byte comes from button colour alone, not text: each btnSPMIerror_STATUS_n shown in
        ' red sets bit n. With STATUS_7 and STATUS_0 red, the result is &H80 Or &H01 = &H81.
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT 7         Register H0162[7]-STATUS_7
            'BIT 6         Register H0162[6]-STATUS_6
            'BIT 5         Register H0162[5]-STATUS_5
            'BIT 4         Register H0162[4]-STATUS_4
            'BIT 3         Register H0162[3]-STATUS_3
            'BIT 2         Register H0162[2]-STATUS_2
            'BIT 1         Register H0162[1]-STATUS_1
            'BIT 0         Register H0162[01-STATUS_0
            If (.btnSPMIerror_STATUS_7.BackColor = Color.Red) Then temp_byte = temp_byte Or &H80
            If (.btnSPMIerror_STATUS_6.BackColor = Color.Red) Then temp_byte = temp_byte Or &H40
            If (.btnSPMIerror_STATUS_5.BackColor = Color.Red) Then temp_byte = temp_byte Or &H20
            If (.btnSPMIerror_STATUS_4.BackColor = Color.Red) Then temp_byte = temp_byte Or &H10
            If (.btnSPMIerror_STATUS_3.BackColor = Color.Red) Then temp_byte = temp_byte Or &H8
            If (.btnSPMIerror_STATUS_2.BackColor = Color.Red) Then temp_byte = temp_byte Or &H4
            If (.btnSPMIerror_STATUS_1.BackColor = Color.Red) Then temp_byte = temp_byte Or &H2
            If (.btnSPMIerror_STATUS_0.BackColor = Color.Red) Then temp_byte = temp_byte Or &H1
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0162_Click ++++++++++++++++++++
    Public Sub btnWriteH0162_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H162, sending the colour-derived byte cached by the toggle handler.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0162_Click ++++++++++++++++++++
    Public Sub btnReadH0162_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H162. The I2C path decodes through UpdateDisplay_Reg354 (&H162 =
        ' 354).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg354(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg354 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg354(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Hands the byte to a recursive walk of gboxSPMIevent instead of naming the eight buttons.
        ' Each button's bit position therefore comes from getControlIndex, not from this code.
        With Me
            Dim i As Integer
            Dim temp_byte As Byte

            'BIT 7      Register H0162[7]-STATUS_7
            'BIT 6      Register H0162[6]-STATUS_6
            'BIT 5      Register H0162[5]-STATUS_5
            'BIT 4      Register H0162[4]-STATUS_4
            'BIT 3      Register H0162[3]-STATUS_3
            'BIT 2      Register H0162[2]-STATUS_2
            'BIT 1      Register H0162[1]-STATUS_1
            'BIT 0      Register H0162[0]-STATUS_0
            ProcessControlsRecrurse354(.gboxSPMIevent, data_bytes)

        End With
    End Sub
    ''' <summary>
    ''' Walks the control tree under ctrlContainer depth first, so status buttons nested inside
    ''' inner containers of the group box are still reached.
    ''' </summary>
    Private Sub ProcessControlsRecrurse354(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        With Me
            Dim temp_byte As Byte
            For Each ctrl As Control In ctrlContainer.Controls
                If TypeOf ctrl Is Button Then
                    Dim btnCtrl As Button = CType(ctrl, Button)
                    If btnCtrl.Name.Contains("btnSPMIerror_STATUS_") Then
                        ' 2 ^ index is a Double that CByte converts, so the bit index must stay
                        ' between 0 and 7, because 2 ^ 8 = 256 overflows a Byte. For index 2 and
                        ' data &H05, the mask 4 is set, so the button shows HIGH on red.
                        Dim index As Integer = getControlIndex(btnCtrl)
                        temp_byte = CByte(2 ^ index)
                        ' The mask holds a single bit, so the AND yields either 0 or the mask
                        ' itself, and one of the two branches always runs.
                        If (data_bytes(0) And temp_byte) = 0 Then
                            With btnCtrl
                                .Text = "LOW"
                                .BackColor = Color.Lime
                            End With
                        ElseIf (data_bytes(0) And temp_byte) = temp_byte Then
                            With btnCtrl
                                .Text = "HIGH"
                                .BackColor = Color.Red
                            End With
                        Else
                        End If
                    End If
                End If
                ' Any control with children is descended into after it has been checked itself.
                If (ctrl.HasChildren) Then
                    ProcessControlsRecrurse354(ctrl, data_bytes)
                End If
            Next ctrl
        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0163_QuickSet_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0163_QuickSet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Quick-set for the eight mask selectors. Item 0 or item 1 is copied to all eight, and any
        ' other selection, including -1, clears all eight. When preventCombo is True, nothing is
        ' changed.
        With Me

            Dim cboCtrl As ComboBox = CType(sender, ComboBox)
            Dim _ctrlString As String = "cboSPMIerror_MASK_"

            If preventCombo = False Then
                If cboCtrl.SelectedIndex = 0 Then
                    For index1 As Integer = 0 To 7
                        ' Each selector is looked up by the name "cboSPMIerror_MASK_" plus its bit
                        ' number, and the CType cast requires every one of the eight names to
                        ' resolve to a ComboBox.
                        CType(getControlFromName(Me, _ctrlString & CStr(index1)), ComboBox).SelectedIndex = 0
                    Next
                ElseIf cboCtrl.SelectedIndex = 1 Then
                    For index1 As Integer = 0 To 7
                        CType(getControlFromName(Me, _ctrlString & CStr(index1)), ComboBox).SelectedIndex = 1
                    Next
                Else
                    For index1 As Integer = 0 To 7
                        CType(getControlFromName(Me, _ctrlString & CStr(index1)), ComboBox).SelectedIndex = -1
                    Next
                End If
            Else
            End If

        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0163_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0163_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Caches the byte for register &H163, built from the eight mask selectors.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H163
            wordTemp = CType(ValueSetRegH0163(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0163 ++++++++++++++++++++
    Private Function ValueSetRegH0163() 'As Byte()
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT 7         Register H0163[7]-MASK_7
            'BIT 6         Register H0163[6]-MASK_6
            'BIT 5         Register H0163[5]-MASK_5
            'BIT 4         Register H0163[4]-MASK_4
            'BIT 3         Register H0163[3]-MASK_3
            'BIT 2         Register H0163[2]-MASK_2
            'BIT 1         Register H0163[1]-MASK_1
            'BIT 0         Register H0163[01-MASK_0
            For i = 0 To 7
                ' A selector on item 1 sets bit i through 2 ^ i, which is converted back to Byte
                ' on assignment. MASK_0 and MASK_3 on item 1 give 1 Or 8 = &H09.
                If ((CType(getControlFromName(Me, "cboSPMIerror_MASK_" & CStr(i)), ComboBox)).SelectedIndex = 1) Then temp_byte = temp_byte Or (2 ^ i)
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0163_Click ++++++++++++++++++++
    Public Sub btnWriteH0163_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H163 from the cached mask byte.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0163_Click ++++++++++++++++++++
    Public Sub btnReadH0163_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H163. The I2C path decodes through UpdateDisplay_Reg355 (&H163 =
        ' 355).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg355(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg355 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg355(ByVal data_bytes() As Byte, ByVal index As Integer)
        ' Delegates to a recursive walk of gboxSPMIevent that sets each mask selector from its own
        ' bit.
        With Me
            Dim i As Integer
            Dim temp_byte As Byte

            'BIT 7      Register H0163[7]-MASK_7
            'BIT 6      Register H0163[6]-MASK_6
            'BIT 5      Register H0163[5]-MASK_5
            'BIT 4      Register H0163[4]-MASK_4
            'BIT 3      Register H0163[3]-MASK_3
            'BIT 2      Register H0163[2]-MASK_2
            'BIT 1      Register H0163[1]-MASK_1
            'BIT 0      Register H0163[0]-MASK_0
            ProcessControlsRecrurse355(.gboxSPMIevent, data_bytes)

        End With
    End Sub
    ''' <summary>
    ''' Works like the status-button walk but for combo boxes. Names containing "_quickset" are
    ''' skipped, so the quick-set selector is never treated as a mask bit.
    ''' </summary>
    Private Sub ProcessControlsRecrurse355(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        With Me
            Dim temp_byte As Byte
           For Each ctrl As Control In ctrlContainer.Controls
               If TypeOf ctrl Is ComboBox Then
                   Dim cboCtrl As ComboBox = CType(ctrl, ComboBox)
                   If cboCtrl.Name.Contains("cboSPMIerror_MASK_") AndAlso cboCtrl.Name.Contains("_quickset") = False Then
                        Dim index As Integer = getControlIndex(cboCtrl)
                        ' The bit comes from getControlIndex, so it must be 0 to 7 for CByte. Data
                        ' of &H09 puts MASK_0 and MASK_3 on item 1 and the other six on item 0.
                        temp_byte = CByte(2 ^ index)
                        If (data_bytes(0) And temp_byte) = 0 Then
                            With cboCtrl
                                .SelectedIndex = 0
                            End With
                        ElseIf (data_bytes(0) And temp_byte) = temp_byte Then
                            With cboCtrl
                                .SelectedIndex = 1
                            End With
                        Else
                        End If
                   End If
               End If
               If (ctrl.HasChildren) Then
                   ProcessControlsRecrurse355(ctrl, data_bytes)
               End If
           Next ctrl
        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH0170_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH0170_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Caches the byte for register &H170, built from the IRQ enable.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H170
            wordTemp = CType(ValueSetRegH0170(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH0170 ++++++++++++++++++++
    Private Function ValueSetRegH0170() 'As Byte()
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT[7:1]    RESEVRVE
            'BIT 0         Register H0160[0]-IRQen
            For i = 0 To 1
                ' ORing in item 0 adds nothing, so only item 1 sets bit 0. cboIRQen on item 1
                ' gives &H01, and any other state gives &H00.
                If (.cboIRQen.SelectedIndex = i) Then temp_byte = temp_byte Or i
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH0170_Click ++++++++++++++++++++
    Public Sub btnWriteH0170_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H170 from the cached byte.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH0170_Click ++++++++++++++++++++
    Public Sub btnReadH0170_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H170. The I2C path decodes through UpdateDisplay_Reg368 (&H170 =
        ' 368).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg368(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg368 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg368(ByVal data_bytes() As Byte, ByVal index As Integer)
        With Me
            Dim temp_byte As Byte
            Dim i As Integer

            'BIT[7:1]    RESEVRVE
            'BIT 0         Register H0160[0]-IRQen
            temp_byte = CByte(data_bytes(0) And &H1)
            ' Only bit 0 is kept, so cboIRQen is only ever set to item 0 or item 1.
            For i = 0 To 1
                If (temp_byte = i) Then
                    .cboIRQen.SelectedIndex = i
                End If
            Next

        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH1114_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH1114_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Caches the byte for register &H1114, built from the modulation-depth and frequency
        ' selectors.
        With Me
            Dim i As Integer
            ReDim wordTemp(0)

            i = &H1114
            wordTemp = CType(ValueSetRegH1114(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH1114 ++++++++++++++++++++
    Private Function ValueSetRegH1114() 'As Byte()
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT[7:4]    RESERVE
            'BIT[3:2]    Register H1264[3:2]-MOD_DPT
            'BIT[1:0]    Register H1264[1:0]-FREQ_SS
            For i = 0 To 3
                ' The MOD_DPT item (0 to 3) is multiplied by 4 to land in bits 3:2. MOD_DPT item 3
                ' with FREQ_SS item 1 gives &H0C Or 1 = &H0D.
                If (.cboMOD_DPT.SelectedIndex = i) Then temp_byte = temp_byte Or (i * &H4)
            Next
            For i = 0 To 3
                If (.cboFREQ_SS.SelectedIndex = i) Then temp_byte = temp_byte Or i
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

    '++++++++++++++++++++ Function btnWriteH1114_Click ++++++++++++++++++++
    Public Sub btnWriteH1114_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Write for register &H1114 from the cached byte.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = RegVal2D(i, 0)

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
            Else
                Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
            End If
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function btnReadH1114_Click ++++++++++++++++++++
    Public Sub btnReadH1114_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Read for register &H1114. The I2C path decodes through UpdateDisplay_Reg4372 (&H1114 =
        ' 4372).
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim readbytes() As Byte
            Dim i As Integer
            Dim num_ReadFail As Integer
            i = index

            If (.cboInterfaceSel.SelectedIndex > 0) Then
                CType(sender, Button).Enabled = False
                ReadRegClicked = i
                ReadRegClicked_bytes = 1
                doSPMI.CMD_ext_reg_read_long(SPMIaddress, i, 0, 0, 0, 0)
            Else
                readbytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
                RegVal2D(i, 0) = readbytes(0)
                Call UpdateDisplay_Reg4372(readbytes, index)
            End If
            Call Sleep(10)
        End With
    End Sub


    '++++++++++++++++++++ Function UpdateDisplay_Reg4372 ++++++++++++++++++++
    Public Sub UpdateDisplay_Reg4372(ByVal data_bytes() As Byte, ByVal index As Integer)
        With Me
            Dim i As Integer
            Dim temp_byte As Byte

            'BIT[7:4]    RESERVE
            'BIT[3:2]    MOD_DPT
            'BIT[1:0]    FREQ_SS
            temp_byte = CByte((data_bytes(0) And &HC) >> 2)
            ' After masking with &HC and shifting right by 2, the value is at most 3, so only the
            ' first four passes of this loop can match. Decoding &H0D gives MOD_DPT item 3.
            For i = 0 To 7
                If (temp_byte = i) Then
                    .cboMOD_DPT.SelectedIndex = i
                End If
            Next
            ' The two low bits select the FREQ_SS item; &H0D And &H3 = 1.
            temp_byte = CByte(data_bytes(0) And &H3)
            For i = 0 To 3
                If (temp_byte = i) Then
                    .cboFREQ_SS.SelectedIndex = i
                End If
            Next

        End With
    End Sub

    '++++++++++++++++++++ Function btnWriteH1115_Click ++++++++++++++++++++
    Public Sub btnWriteH1115_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends a fixed value of 1, not a cached byte, to the register given by getControlIndex,
        ' and only after the user answers Yes to the reset prompt. Answering No sends nothing.
        With Me
            Dim index As Integer
            index = getControlIndex(CType(sender, Button))
            Dim box As MsgBoxResult = CType(myMsgBox("Ok to send software reset command?" & vbNewLine & vbNewLine &
                "Press <Yes> to send Software Reset" & vbNewLine &
                "Press <No> to cancel", "Elmerex", MsgBoxStyle.Question Or MsgBoxStyle.YesNo), MsgBoxResult)
            Dim bytesToSend(0) As Integer
            Dim i As Integer
            i = index
            bytesToSend(0) = 1

            If box = MsgBoxResult.Yes Then
                If (.cboInterfaceSel.SelectedIndex > 0) Then
                    doSPMI.CMD_ext_reg_write_long(SPMIaddress, i, bytesToSend, 0, 0, 0)
                Else
                    Call WriteI2C(I2Caddress, 0, 0, i, 0, bytesToSend(0), False, False, False, False, False, 0, 30, False, False)
                End If
            End If
            ' The pause runs whether or not the reset was sent.
            Call Sleep(10)
        End With
    End Sub

    '++++++++++++++++++++ Function cboRegH1116_SelectedIndexChanged ++++++++++++++++++++
    Private Sub cboRegH1116_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Recomputes and caches register &H1116 first. Then, only when the sender's name contains
        ' VIN_SET and preventCombo is False, it rebuilds the labels of cboISH_OC and cboISL_OC.
        With Me
            Dim cboCtrl As ComboBox
            Dim altIndex As Integer
            Dim i As Integer
            Dim j As Integer
            ReDim wordTemp(0)

            i = &H1116
            wordTemp = CType(ValueSetRegH1116(), Byte())
            RegVal2D(i, 0) = wordTemp(0)
            cboCtrl = CType(sender, ComboBox)
            If cboCtrl.Name.Contains("ISH_OC") Then
                altIndex = &H2008
            ElseIf cboCtrl.Name.Contains("ISH_STOP") Then
                altIndex = &H2009
            ElseIf cboCtrl.Name.Contains("ISL_OC") Then
                altIndex = &H200C
            Else
            End If

            If cboCtrl.Name.Contains("VIN_SET") Then
                If preventCombo = False Then
                    ' VIN_SET item 0 selects one set of four labels, and any other item selects
                    ' the other set. Both sets have four entries, so each position keeps its index
                    ' and only its displayed text changes.
                    If .cboVIN_SET.SelectedIndex = 0 Then
                        ' Items.Clear resets SelectedIndex to -1, so the old index is saved in j
                        ' and restored after the new labels are added. A previous -1 stays -1.
                        j = .cboISH_OC.SelectedIndex
                        With .cboISH_OC
                            .Items.Clear()
                            .Items.Add("115mV")
                            .Items.Add("125mV")
                            .Items.Add("135mV")
                            .Items.Add("145mV")
                            .SelectedIndex = j
                        End With

                        j = .cboISL_OC.SelectedIndex
                        With .cboISL_OC
                            .Items.Clear()
                            .Items.Add("95mV")
                            .Items.Add("105mV")
                            .Items.Add("115mV")
                            .Items.Add("125mV")
                            .SelectedIndex = j
                        End With
                    Else
                        ' Same save, clear, refill and restore sequence, using the alternate label
                        ' set.
                        j = .cboISH_OC.SelectedIndex
                        With .cboISH_OC
                            .Items.Clear()
                            .Items.Add("75mV")
                            .Items.Add("85mV")
                            .Items.Add("95mV")
                            .Items.Add("105mV")
                            .SelectedIndex = j
                        End With

                        ' cboISL_OC is handled after cboISH_OC with its own saved index, so the
                        ' two selectors keep their positions independently.
                        j = .cboISL_OC.SelectedIndex
                        With .cboISL_OC
                            .Items.Clear()
                            .Items.Add("55mV")
                            .Items.Add("65mV")
                            .Items.Add("75mV")
                            .Items.Add("85mV")
                            .SelectedIndex = j
                        End With
                    End If
                Else
                End If
            Else
            End If

        End With
    End Sub

    '++++++++++++++++++++ Function ValueSetRegH1116 ++++++++++++++++++++
    Private Function ValueSetRegH1116() 'As Byte()
        ' Packs cboVDDIO_SET into bit 3, cboVIN_SET into bit 2 and cboTSD into bits 1:0, leaving
        ' bits 7:4 zero. VDDIO item 1, VIN item 0 and TSD item 2 give &H08 Or 2 = &H0A.
        With Me
            Dim temp_byte As Byte
            Dim data_bytes(0) As Byte
            Dim i As Integer

            temp_byte = 0
            'BIT[7:4]    RESEVRVE
            'BIT 3         Register H1276[3]-VDDIO_SET
            'BIT 2         Register H1276[2]-VIN_SET
            'BIT[1:0]    Register H1276[1:0]-TSD
            If (.cboVDDIO_SET.SelectedIndex = 1) Then temp_byte = temp_byte Or &H8
            If (.cboVIN_SET.SelectedIndex = 1) Then temp_byte = temp_byte Or &H4
            For i = 0 To &H3
                ' A TSD selection outside 0 to 3, including -1, contributes no bits.
                If (.cboTSD.SelectedIndex = i) Then temp_byte = temp_byte Or i
            Next
            data_bytes(0) = CByte(temp_byte)

            Return data_bytes

        End With
    End Function

End Class
