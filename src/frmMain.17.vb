' Maps single-byte device registers onto form controls and keeps each register's pending value in
' RegVal2D(register, 0). A control's change event calls a ValueSet function that packs all the
' related controls into one byte, and the handler stores that byte in RegVal2D. The Write button
' sends the cached byte through WriteI2C without looking at the controls again. The Read button
' fetches one byte through ReadI2C, caches it in the same slot and calls an UpdateDisplay routine
' that unpacks the bit fields back into the controls. Setting SelectedIndex or Value raises the
' change events, so a display update can run the encoder again.
Option Explicit On


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "       REG 0X87"

    ''' <summary>
    ''' Unpacks register 0x87 into four 2-bit fields, from the top pair (BUCK4) down to the bottom
    ''' pair (BUCK1). Each masked value is 0 to 3, so exactly one loop pass matches for each combo.
    ''' Example: 0xB4 gives BUCK4 = 2 (0x80 &gt;&gt; 6), BUCK3 = 3 (0x30 &gt;&gt; 4), BUCK2 = 1
    ''' (0x04 &gt;&gt; 2) and BUCK1 = 0.
    ''' </summary>
    Public Sub UpdateDisplay_Reg135(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte

        data_byte = (data_bytes(0) And &HC0) >> 6
        For i = 0 To 3
            If data_byte = i Then cboSS_PFMAM_BUCK4.SelectedIndex = i
        Next i

        data_byte = (data_bytes(0) And &H30) >> 4
        For i = 0 To 3
            If data_byte = i Then cboSS_PFMAM_BUCK3.SelectedIndex = i
        Next i

        data_byte = (data_bytes(0) And &HC) >> 2
        For i = 0 To 3
            If data_byte = i Then cboSS_PFMAM_BUCK2.SelectedIndex = i
        Next i

        data_byte = data_bytes(0) And &H3
        For i = 0 To 3
            If data_byte = i Then cboSS_PFMAM_BUCK1.SelectedIndex = i
        Next i
    End Sub

#End Region

#Region "       REG 0X88"

    ''' <summary>
    ''' This handler serves only cboSS_PWM_MOD, so the PWM_MOD name test passes every time.
    ''' SpreadSpectrum_PWM_AM_Setup(False) therefore runs before each re-encode of register 0x88
    ''' (row 136).
    ''' </summary>
    Private Sub cboRegH88_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboSS_PWM_MOD.SelectedIndexChanged
        Dim index As Integer
        ' wordTemp is form-level state, not a local. Every encode handler in this file overwrites
        ' it, so it holds only the most recently packed byte.
        wordTemp = New Byte(0) {}
        index = 136

        Dim myctrl As ComboBox = DirectCast(sender, ComboBox)

        If myctrl.Name.Contains("PWM_MOD") Then SpreadSpectrum_PWM_AM_Setup(False)
        ' ValueSetRegH88 returns Object. CType unboxes it as the one-element Byte array the
        ' function builds.
        wordTemp = CType(ValueSetRegH88(), Byte())
        RegVal2D(index, 0) = wordTemp(0)

    End Sub


    ''' <summary>
    ''' Packs register 0x88 using only bit 0, which is set when cboSS_PWM_MOD shows entry 1. Entry 0
    ''' or no selection (-1) yields 0x00.
    ''' </summary>
    Private Function ValueSetRegH88() As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0

        If cboSS_PWM_MOD.SelectedIndex = 1 Then data_byte = data_byte Or &H1

        data_bytes(0) = data_byte
        Return data_bytes
    End Function


    ''' <summary>
    ''' Sends the cached RegVal2D byte, not the current state of the controls. A change event or a
    ''' read must therefore have filled that slot before this click, or the cache's earlier contents
    ''' go out. The same rule holds for every Write handler in this file.
    ''' </summary>
    Public Sub btnWriteH88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite136.Click
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        ' The index that getControlIndex returns for the clicked button serves both as the
        ' RegVal2D row and as the register argument to WriteI2C.
        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        ' Every Write handler in this file passes this same argument list; only the register index
        ' and the data byte differ.
        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads register 0x88 back and caches the raw byte in RegVal2D before decoding it into
    ''' cboSS_PWM_MOD.
    ''' </summary>
    Public Sub btnReadH88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead136.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        ' ReadI2C returns Object. The CType expects a Byte array with at least one element.
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_Reg136(data_bytes, index)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Decodes only bit 0. If SelectedIndex actually changes, cboRegH88_SelectedIndexChanged fires
    ''' and rewrites RegVal2D(136, 0) with just that bit, so a read of 0xFF with the combo
    ''' previously at 0 leaves 0x01 cached. If the selection does not change, the raw 0xFF stays
    ''' cached.
    ''' </summary>
    Public Sub UpdateDisplay_Reg136(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte

        data_byte = data_bytes(0) And &H1

        If data_byte = &H0 Then cboSS_PWM_MOD.SelectedIndex = 0
        If data_byte = &H1 Then cboSS_PWM_MOD.SelectedIndex = 1
    End Sub

#End Region

#Region "       REG 0X89"

    ''' <summary>
    ''' Either shutdown combo re-encodes the whole of register 0x89 (row 137) from both combos.
    ''' Changing one field therefore keeps the other field's current value.
    ''' </summary>
    Private Sub cboRegH89_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboShtDnOption_BUCK.SelectedIndexChanged, _
                                                                 cboShtDnOption_LDO.SelectedIndexChanged
        Dim index As Integer
        wordTemp = New Byte(0) {}
        index = 137

        wordTemp = CType(ValueSetRegH89(), Byte())
        RegVal2D(index, 0) = wordTemp(0)
    End Sub


    ''' <summary>
    ''' Packs register 0x89. Bit 2 is set when cboShtDnOption_LDO shows entry 1, and bits 1-0 take
    ''' the cboShtDnOption_BUCK entry from 0 to 3. Example: BUCK entry 2 with LDO entry 1 gives 0x04
    ''' Or 0x02 = 0x06. A BUCK entry outside 0 to 3 adds nothing.
    ''' </summary>
    Private Function ValueSetRegH89() As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0

        If cboShtDnOption_LDO.SelectedIndex = 1 Then data_byte = data_byte Or (1 << 2)

        For i = 0 To 3
            If cboShtDnOption_BUCK.SelectedIndex = i Then data_byte = data_byte Or i
        Next i

        data_bytes(0) = data_byte
        Return data_bytes
    End Function


    Public Sub btnWriteH89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite137.Click
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadH89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead137.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_Reg137(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reverses ValueSetRegH89. The byte 0x06 decodes to LDO entry 1 ((0x06 And 0x04) &gt;&gt; 2)
    ''' and BUCK entry 2 (0x06 And 0x03). Bits 7-3 are ignored.
    ''' </summary>
    Public Sub UpdateDisplay_Reg137(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim ShtDnOption_LDO, data_byte As Byte

        ShtDnOption_LDO = (data_bytes(0) And (1 << 2)) >> 2

        If ShtDnOption_LDO = 0 Then cboShtDnOption_LDO.SelectedIndex = 0
        If ShtDnOption_LDO = 1 Then cboShtDnOption_LDO.SelectedIndex = 1

        data_byte = data_bytes(0) And &H3
        For i = 0 To 3
            If data_byte = i Then cboShtDnOption_BUCK.SelectedIndex = i
        Next i
    End Sub


#End Region

#Region "       REG 0X90"

    ''' <summary>
    ''' Row 144 is the decimal form of register 0x90, so the row numbers keep matching the register
    ''' numbers.
    ''' </summary>
    Private Sub cboRegH90_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboPWRON_POL.SelectedIndexChanged
        Dim index As Integer
        wordTemp = New Byte(0) {}
        index = 144

        wordTemp = CType(ValueSetRegH90(), Byte())
        RegVal2D(index, 0) = wordTemp(0)
    End Sub


    ''' <summary>
    ''' Packs register 0x90. Bit 0 is set only when cboPWRON_POL shows entry 1, and all other bits
    ''' are 0.
    ''' </summary>
    Private Function ValueSetRegH90() As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0

        If cboPWRON_POL.SelectedIndex = 1 Then data_byte = data_byte Or &H1

        data_bytes(0) = data_byte
        Return data_bytes
    End Function


    Public Sub btnWriteH90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite144.Click
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadH90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead144.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_Reg144(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Only bit 0 selects cboPWRON_POL's entry. The other bits of the byte just read stay in the
    ''' RegVal2D cache only until a selection change re-encodes the register.
    ''' </summary>
    Public Sub UpdateDisplay_Reg144(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte

        data_byte = data_bytes(0) And &H1

        If data_byte = &H0 Then cboPWRON_POL.SelectedIndex = 0
        If data_byte = &H1 Then cboPWRON_POL.SelectedIndex = 1
    End Sub

#End Region

#Region "       REG 0XB0 0XB1 (EEPROM ID)"

    ''' <summary>
    ''' Both ID spinners share this handler. getControlIndex on the sender is expected to give 1 or
    ''' 2, which map to rows 176 (0xB0) and 177 (0xB1).
    ''' </summary>
    Private Sub numUpDnEEPROMID_ValueChanged(ByVal sender As System.Object, _
                                                    ByVal e As System.EventArgs) Handles _
                                                     numUpDnEE_ID_1.ValueChanged, _
                                                     numUpDnEE_ID_2.ValueChanged
        Dim index_num As Integer
        Dim index As Integer

        index_num = getControlIndex(CType(sender, NumericUpDown))

        ' Any other index_num leaves index at 0, so the value would be cached in row 0.
        If index_num = 1 Then index = 176
        If index_num = 2 Then index = 177

        ' The spinner is looked up again by name instead of being taken from sender. CByte rounds
        ' a fractional Value and throws OverflowException outside 0 to 255, so the spinners' range
        ' limits what can reach the cache.
        RegVal2D(index, 0) = CByte(CType(getControlFromName(Me, "numUpDnEE_ID_" & index_num), NumericUpDown).Value)

    End Sub

    ''' <summary>
    ''' One handler serves both ID bytes, and each click sends a single byte, so changing both IDs
    ''' takes both Write buttons.
    ''' </summary>
    Public Sub btnWriteEEPROMID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite176.Click, btnWrite177.Click
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadEEPROMID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead176.Click, btnRead177.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        ' The same handler reads either ID byte. UpdateDisplay_RegEEPROMID needs index to be 0xB0
        ' or 0xB1 to pick a spinner.
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_RegEEPROMID(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' The whole byte is the ID, with no bit fields. Setting Value raises ValueChanged when the
    ''' value differs, which caches the same byte again through numUpDnEEPROMID_ValueChanged.
    ''' NumericUpDown throws ArgumentOutOfRangeException if the byte exceeds the spinner's Maximum.
    ''' </summary>
    Public Sub UpdateDisplay_RegEEPROMID(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte

        data_byte = data_bytes(0)

        If index = &HB0 Then
            numUpDnEE_ID_1.Value = data_byte
        End If

        If index = &HB1 Then
            numUpDnEE_ID_2.Value = data_byte
        End If

    End Sub


#End Region

#Region "       REG 0X8A-0X8F"

    ''' <summary>
    ''' Eighteen combos, three per MPIO channel, share this handler. The channel digit in the
    ''' sender's name picks register 0x8A to 0x8F (rows 138 to 143).
    ''' </summary>
    Private Sub cboMPIOConfiguration_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboType_MPIO0.SelectedIndexChanged, _
                                                                 cboType_MPIO1.SelectedIndexChanged, _
                                                                 cboType_MPIO2.SelectedIndexChanged, _
                                                                 cboType_MPIO3.SelectedIndexChanged, _
                                                                 cboType_MPIO4.SelectedIndexChanged, _
                                                                 cboType_MPIO5.SelectedIndexChanged, _
                                                                 cboInvert_MPIO0.SelectedIndexChanged, _
                                                                 cboInvert_MPIO1.SelectedIndexChanged, _
                                                                 cboInvert_MPIO2.SelectedIndexChanged, _
                                                                 cboInvert_MPIO3.SelectedIndexChanged, _
                                                                 cboInvert_MPIO4.SelectedIndexChanged, _
                                                                 cboInvert_MPIO5.SelectedIndexChanged, _
                                                                 cboFunction_MPIO0.SelectedIndexChanged, _
                                                                 cboFunction_MPIO1.SelectedIndexChanged, _
                                                                 cboFunction_MPIO2.SelectedIndexChanged, _
                                                                 cboFunction_MPIO3.SelectedIndexChanged, _
                                                                 cboFunction_MPIO4.SelectedIndexChanged, _
                                                                 cboFunction_MPIO5.SelectedIndexChanged


        Dim index As Integer
        wordTemp = New Byte(0) {}

        Dim myctrl As ComboBox = DirectCast(sender, ComboBox)

        If myctrl.Name.Contains("MPIO0") Then index = 138 '0X8A
        If myctrl.Name.Contains("MPIO1") Then index = 139 '0X8B
        If myctrl.Name.Contains("MPIO2") Then index = 140 '0X8C
        If myctrl.Name.Contains("MPIO3") Then index = 141 '0X8D
        If myctrl.Name.Contains("MPIO4") Then index = 142 '0X8E
        If myctrl.Name.Contains("MPIO5") Then index = 143 '0X8F


        ' A Function change calls MPIOPwrOnOff_Setup(False) before packing. Type and Invert
        ' changes skip that call.
        If myctrl.Name.Contains("Function") Then MPIOPwrOnOff_Setup(False)
        ' The byte is rebuilt from all three combos of the channel, not only from the sender.
        wordTemp = CType(ValueSetMPIOConfiguration(myctrl), Byte())
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs one MPIO configuration register. Bit 5 comes from Invert entry 1, bits 4-3 from the
    ''' Type entry 0 to 3 and bits 2-0 from the Function entry 0 to 7, so bits 7-6 stay 0. Example:
    ''' Invert 1, Type 2 and Function 5 give 0x20 Or 0x10 Or 0x05 = 0x35.
    ''' </summary>
    Private Function ValueSetMPIOConfiguration(ByVal myctrl As Control) As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0
        Dim mpio_index As String = ""

        If myctrl.Name.Contains("MPIO0") Then mpio_index = "0"
        If myctrl.Name.Contains("MPIO1") Then mpio_index = "1"
        If myctrl.Name.Contains("MPIO2") Then mpio_index = "2"
        If myctrl.Name.Contains("MPIO3") Then mpio_index = "3"
        If myctrl.Name.Contains("MPIO4") Then mpio_index = "4"
        If myctrl.Name.Contains("MPIO5") Then mpio_index = "5"

        If CType(getControlFromName(Me, "cboInvert_MPIO" & mpio_index), ComboBox).SelectedIndex = 1 Then data_byte = data_byte Or (1 << 5)
        For i = 0 To 3
            ' In Visual Basic a shift binds tighter than Or, so this ORs in i << 3 rather than
            ' shifting the whole result.
            If CType(getControlFromName(Me, "cboType_MPIO" & mpio_index), ComboBox).SelectedIndex = i Then data_byte = data_byte Or i << 3
        Next i

        For i = 0 To 7
            If CType(getControlFromName(Me, "cboFunction_MPIO" & mpio_index), ComboBox).SelectedIndex = i Then data_byte = data_byte Or i
        Next i

        data_bytes(0) = data_byte
        Return data_bytes
    End Function


    ''' <summary>
    ''' The six MPIO configuration registers share this handler, and each button sends only its own
    ''' cached byte.
    ''' </summary>
    Public Sub btnWriteMPIOConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                             btnWrite138.Click, _
                                                             btnWrite139.Click, _
                                                             btnWrite140.Click, _
                                                             btnWrite141.Click, _
                                                             btnWrite142.Click, _
                                                             btnWrite143.Click
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadMPIOConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                  btnRead138.Click, _
                                                                  btnRead139.Click, _
                                                                  btnRead140.Click, _
                                                                  btnRead141.Click, _
                                                                  btnRead142.Click, _
                                                                  btnRead143.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        ' The index must be 0x8A to 0x8F for UpdateDisplay_MPIOConfiguration to find the channel's
        ' combos by name.
        UpdateDisplay_MPIOConfiguration(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reverses ValueSetMPIOConfiguration. The byte 0x35 gives Invert entry 1 (bit 5), Type entry 2
    ''' ((0x35 And 0x18) &gt;&gt; 3) and Function entry 5 (0x35 And 0x07). The register number picks
    ''' the channel digit used in the name lookups.
    ''' </summary>
    Public Sub UpdateDisplay_MPIOConfiguration(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte
        Dim mpio_index As String = ""

        If index = &H8A Then mpio_index = "0"
        If index = &H8B Then mpio_index = "1"
        If index = &H8C Then mpio_index = "2"
        If index = &H8D Then mpio_index = "3"
        If index = &H8E Then mpio_index = "4"
        If index = &H8F Then mpio_index = "5"

        data_byte = (data_bytes(0) And (1 << 5)) >> 5

        If data_byte = 1 Then CType(getControlFromName(Me, "cboInvert_MPIO" & mpio_index), ComboBox).SelectedIndex = 1
        If data_byte = 0 Then CType(getControlFromName(Me, "cboInvert_MPIO" & mpio_index), ComboBox).SelectedIndex = 0

        data_byte = (data_bytes(0) And (&H18)) >> 3
        For i = 0 To 3
            If data_byte = i Then CType(getControlFromName(Me, "cboType_MPIO" & mpio_index), ComboBox).SelectedIndex = i
        Next i
        data_byte = (data_bytes(0) And (&H7)) >> 0
        For i = 0 To 7
            If data_byte = i Then CType(getControlFromName(Me, "cboFunction_MPIO" & mpio_index), ComboBox).SelectedIndex = i
        Next i
    End Sub
#End Region

#Region "       REG 0X72-0X7D"

    ''' <summary>
    ''' Twelve combos share this handler, and the registers alternate PwrOn and PwrOff for each
    ''' channel. PwrOn_MPIOn goes to row 114 + 2n and PwrOff_MPIOn to 115 + 2n, so PwrOff_MPIO2
    ''' lands in row 119 (0x77).
    ''' </summary>
    Private Sub cboMPIOPwrOnOff_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboPwrOn_MPIO0.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO0.SelectedIndexChanged, _
                                                                 cboPwrOn_MPIO1.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO1.SelectedIndexChanged, _
                                                                 cboPwrOn_MPIO2.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO2.SelectedIndexChanged, _
                                                                 cboPwrOn_MPIO3.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO3.SelectedIndexChanged, _
                                                                 cboPwrOn_MPIO4.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO4.SelectedIndexChanged, _
                                                                 cboPwrOn_MPIO5.SelectedIndexChanged, _
                                                                 cboPwrOff_MPIO5.SelectedIndexChanged


        Dim index As Integer
        wordTemp = New Byte(0) {}

        Dim myctrl As ComboBox = DirectCast(sender, ComboBox)

        ' Each test includes the PwrOn_ or PwrOff_ prefix, so an On name can never match an Off
        ' register.
        If myctrl.Name.Contains("PwrOn_MPIO0") Then index = 114 '0x72
        If myctrl.Name.Contains("PwrOff_MPIO0") Then index = 115 '0x73
        If myctrl.Name.Contains("PwrOn_MPIO1") Then index = 116 '0x74
        If myctrl.Name.Contains("PwrOff_MPIO1") Then index = 117 '0x75
        If myctrl.Name.Contains("PwrOn_MPIO2") Then index = 118 '0x76
        If myctrl.Name.Contains("PwrOff_MPIO2") Then index = 119 '0x77
        If myctrl.Name.Contains("PwrOn_MPIO3") Then index = 120 '0x78
        If myctrl.Name.Contains("PwrOff_MPIO3") Then index = 121 '0x79
        If myctrl.Name.Contains("PwrOn_MPIO4") Then index = 122 '0x7A
        If myctrl.Name.Contains("PwrOff_MPIO4") Then index = 123 '0x7B
        If myctrl.Name.Contains("PwrOn_MPIO5") Then index = 124 '0x7C
        If myctrl.Name.Contains("PwrOff_MPIO5") Then index = 125 '0x7D


        wordTemp = CType(ValueSetMPIOPwrOnOff(myctrl), Byte())
        RegVal2D(index, 0) = wordTemp(0)
    End Sub


    ''' <summary>
    ''' The byte is simply the selected entry: the loop ORs in i only when i equals SelectedIndex,
    ''' so entry 37 gives 0x25. An entry above 0x7F or no selection leaves 0, and bit 7 is never
    ''' set.
    ''' </summary>
    Private Function ValueSetMPIOPwrOnOff(ByVal myctrl As Control) As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0
        Dim mpio_index As String = ""
        Dim pwronoff As String = ""

        If myctrl.Name.Contains("MPIO0") Then mpio_index = "0"
        If myctrl.Name.Contains("MPIO1") Then mpio_index = "1"
        If myctrl.Name.Contains("MPIO2") Then mpio_index = "2"
        If myctrl.Name.Contains("MPIO3") Then mpio_index = "3"
        If myctrl.Name.Contains("MPIO4") Then mpio_index = "4"
        If myctrl.Name.Contains("MPIO5") Then mpio_index = "5"

        For i = 0 To &H7F
            If myctrl.Name.Contains("PwrOn") Then pwronoff = "cboPwrOn_MPIO" Else pwronoff = "cboPwrOff_MPIO"
            If CType(getControlFromName(Me, pwronoff & mpio_index), ComboBox).SelectedIndex = i Then data_byte = data_byte Or i
        Next i

        data_bytes(0) = data_byte
        Return data_bytes
    End Function


    Public Sub btnWriteMPIOPwrOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                          btnWrite114.Click, _
                                                          btnWrite115.Click, _
                                                          btnWrite116.Click, _
                                                          btnWrite117.Click, _
                                                          btnWrite118.Click, _
                                                          btnWrite119.Click, _
                                                          btnWrite120.Click, _
                                                          btnWrite121.Click, _
                                                          btnWrite122.Click, _
                                                          btnWrite123.Click, _
                                                          btnWrite124.Click, _
                                                          btnWrite125.Click

        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadMPIOPwrOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                          btnRead114.Click, _
                                                          btnRead115.Click, _
                                                          btnRead116.Click, _
                                                          btnRead117.Click, _
                                                          btnRead118.Click, _
                                                          btnRead119.Click, _
                                                          btnRead120.Click, _
                                                          btnRead121.Click, _
                                                          btnRead122.Click, _
                                                          btnRead123.Click, _
                                                          btnRead124.Click, _
                                                          btnRead125.Click
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_MPIOPwrOnOff(data_bytes, index)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Maps register 0x72 to 0x7D back to its combo name, then selects the entry equal to the
    ''' byte's low 7 bits. Setting SelectedIndex past the last item throws
    ''' ArgumentOutOfRangeException, so the combo needs an entry for every value the register can
    ''' return.
    ''' </summary>
    Public Sub UpdateDisplay_MPIOPwrOnOff(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data_byte As Byte
        Dim cboName As String = ""

        If index = &H72 Then cboName = "cboPwrOn_MPIO0"
        If index = &H73 Then cboName = "cboPwrOff_MPIO0"
        If index = &H74 Then cboName = "cboPwrOn_MPIO1"
        If index = &H75 Then cboName = "cboPwrOff_MPIO1"
        If index = &H76 Then cboName = "cboPwrOn_MPIO2"
        If index = &H77 Then cboName = "cboPwrOff_MPIO2"
        If index = &H78 Then cboName = "cboPwrOn_MPIO3"
        If index = &H79 Then cboName = "cboPwrOff_MPIO3"
        If index = &H7A Then cboName = "cboPwrOn_MPIO4"
        If index = &H7B Then cboName = "cboPwrOff_MPIO4"
        If index = &H7C Then cboName = "cboPwrOn_MPIO5"
        If index = &H7D Then cboName = "cboPwrOff_MPIO5"

        ' Bit 7 is masked off, so a read of 0xA5 selects entry 0x25 (37).
        data_byte = (data_bytes(0) And (&H7F)) >> 0
        For i = 0 To &H7F
            If data_byte = i Then CType(getControlFromName(Me, cboName), ComboBox).SelectedIndex = i
        Next i

    End Sub

#End Region

#Region "       MPIO ASSERTION 0X80"

    ''' <summary>
    ''' All six assertion combos feed one register, 0x80 (row 128), so any change re-packs every
    ''' channel.
    ''' </summary>
    Private Sub cboMPIOAssertion_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles _
                                                                 cboAssertion_MPIO0.SelectedIndexChanged, _
                                                                 cboAssertion_MPIO1.SelectedIndexChanged, _
                                                                 cboAssertion_MPIO2.SelectedIndexChanged, _
                                                                 cboAssertion_MPIO3.SelectedIndexChanged, _
                                                                 cboAssertion_MPIO4.SelectedIndexChanged, _
                                                                 cboAssertion_MPIO5.SelectedIndexChanged

        Dim index As Integer
        wordTemp = New Byte(0) {}
        index = 128

        wordTemp = CType(ValueSetRegH80(), Byte())
        RegVal2D(index, 0) = wordTemp(0)

    End Sub

    ''' <summary>
    ''' Bit i is set when cboAssertion_MPIOi shows entry 1, and bits 7-6 stay 0. Example: with MPIO0
    ''' and MPIO3 asserted, the byte is 0x01 Or 0x08 = 0x09.
    ''' </summary>
    Private Function ValueSetRegH80() As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0

        For i = 0 To 5
            If CType(getControlFromName(Me, "cboAssertion_MPIO" & i), ComboBox).SelectedIndex = 1 Then data_byte = data_byte Or (1 << i)
        Next i

        data_bytes(0) = data_byte
        Return data_bytes
    End Function

    Public Sub btnWriteH80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite128.Click
        Dim myCtrl As Button = CType(sender, Button)
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadH80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead128.Click
        Dim myCtrl As Button = CType(sender, Button)
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_Reg128(data_bytes, index)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Decodes by searching gboxMPIO_Assertion for the combos instead of naming them directly.
    ''' </summary>
    Public Sub UpdateDisplay_Reg128(ByVal data_bytes() As Byte, ByVal index As Integer)
        ProcessControlsRecrurse128(gboxMPIO_Assertion, data_bytes)
    End Sub


    ''' <summary>
    ''' Searches the container depth first. Each cboAssertion_MPIO combo is tested against the bit
    ''' at the position getControlIndex gives for it and shows entry 1 when that bit is set, 0 when
    ''' it is clear. If that position is the channel number, 0x09 puts MPIO0 and MPIO3 at entry 1.
    ''' </summary>
    Private Sub ProcessControlsRecrurse128(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                With DirectCast(ctrl, ComboBox)
                    If .Name.Contains("cboAssertion_MPIO") Then
                        Dim idx As Integer, bw As Byte
                        idx = getControlIndex(DirectCast(ctrl, ComboBox))
                        ' bw is a one-bit mask, so the masked byte is either 0 or bw, and one of
                        ' the two branches matches.
                        bw = 1 << idx
                        If (data_bytes(0) And bw) = &H0 Then
                            .SelectedIndex = 0
                        ElseIf (data_bytes(0) And bw) = bw Then
                            .SelectedIndex = 1
                        Else
                        End If
                    End If
                End With
            End If
            'continue to iterate this function until no child controls exist
            If ctrl.HasChildren Then ProcessControlsRecrurse128(ctrl, data_bytes)
        Next ctrl
    End Sub

#End Region

#Region "       FAULT LATCH REGISTER 0X59-0X5E"

    ''' <summary>
    ''' Each click flips both the HIGH/LOW text and the red/lime colour from any of the four valid
    ''' pairs. A button in any other state is left unchanged but is still re-encoded.
    ''' ValueSetRegLatch reads only the colour.
    ''' </summary>
    Private Sub btnRegLatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim index As Integer
        wordTemp = New Byte(0) {}

        Dim myctrl As Button = DirectCast(sender, Button)

        If myctrl.BackColor = Color.Red AndAlso myctrl.Text = "HIGH" Then
            myctrl.Text = "LOW"
            myctrl.BackColor = Color.Lime
        ElseIf myctrl.BackColor = Color.Lime AndAlso myctrl.Text = "LOW" Then
            myctrl.Text = "HIGH"
            myctrl.BackColor = Color.Red
        ElseIf myctrl.BackColor = Color.Red AndAlso myctrl.Text = "LOW" Then
            myctrl.Text = "HIGH"
            myctrl.BackColor = Color.Lime
        ElseIf myctrl.BackColor = Color.Lime AndAlso myctrl.Text = "HIGH" Then
            myctrl.Text = "LOW"
            myctrl.BackColor = Color.Red
        Else
        End If

        ' The group word in the button name picks register 0x59 to 0x5E (rows 89 to 94). A name
        ' matching none of them leaves index at 0.
        If myctrl.Name.Contains("one") Then index = 89 '0X59
        If myctrl.Name.Contains("two") Then index = 90 '0X5A
        If myctrl.Name.Contains("three") Then index = 91 '0X5B
        If myctrl.Name.Contains("four") Then index = 92 '0X5C
        If myctrl.Name.Contains("five") Then index = 93 '0X5D
        If myctrl.Name.Contains("six") Then index = 94 '0X5E


        ' The whole register is rebuilt from all eight buttons of the group, not just from the
        ' clicked one.
        wordTemp = CType(ValueSetRegLatch(myctrl), Byte())
        RegVal2D(index, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs one fault latch register from its eight buttons. Example: in group one, with only
    ''' buttons 1 and 6 red, the byte is 0x02 Or 0x40 = 0x42. In group five, a lime button 0 and no
    ''' red buttons give 0x01.
    ''' </summary>
    Private Function ValueSetRegLatch(ByVal myctrl As Control) As Object
        Dim data_bytes As Byte() = New Byte(0) {}
        Dim data_byte As Byte = 0
        Dim btn_cnt As String = ""

        If myctrl.Name.Contains("one") Then btn_cnt = "one"
        If myctrl.Name.Contains("two") Then btn_cnt = "two"
        If myctrl.Name.Contains("three") Then btn_cnt = "three"
        If myctrl.Name.Contains("four") Then btn_cnt = "four"
        If myctrl.Name.Contains("five") Then btn_cnt = "five"
        If myctrl.Name.Contains("six") Then btn_cnt = "six"

        For i = 0 To 7
            ' Only the color is read; red sets bit i, except FAULT5 bit 0, where lime sets it. Names follow btnFAULT, the group word,
            ' _LATCH_ and the bit; btnFAULTthree_LATCH_4, for example, is bit 4 of 0x5B. All eight
            ' buttons of the group must exist.
            If CType(getControlFromName(Me, "btnFAULT" & btn_cnt & "_LATCH_" & i), Button).BackColor = If(btn_cnt = "five" AndAlso i = 0, Color.Lime, Color.Red) Then data_byte = data_byte Or (1 << i)
        Next i

        data_bytes(0) = data_byte
        Return data_bytes
    End Function

    ''' <summary>
    ''' Sends the cached latch byte for the register that getControlIndex gives for the clicked
    ''' button.
    ''' </summary>
    Public Sub btnWriteLatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCtrl As Button = CType(sender, Button)
        Dim index, read_index As Integer
        Dim data_bytes(0) As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes(0) = RegVal2D(read_index, 0)

        WriteI2C(I2Caddress, 0, 0, read_index, 0, data_bytes(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub

    Public Sub btnReadLatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCtrl As Button = CType(sender, Button)
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_RegLatch(data_bytes, index)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Registers 0x59 to 0x5E map to gboxFAULT1 to gboxFAULT6. Any other index updates nothing.
    ''' </summary>
    Public Sub UpdateDisplay_RegLatch(ByVal data_bytes() As Byte, ByVal index As Integer)
        If index = &H59 Then ProcessControlsRecrurseLatch(gboxFAULT1, data_bytes)
        If index = &H5A Then ProcessControlsRecrurseLatch(gboxFAULT2, data_bytes)
        If index = &H5B Then ProcessControlsRecrurseLatch(gboxFAULT3, data_bytes)
        If index = &H5C Then ProcessControlsRecrurseLatch(gboxFAULT4, data_bytes)
        If index = &H5D Then ProcessControlsRecrurseLatch(gboxFAULT5, data_bytes)
        If index = &H5E Then ProcessControlsRecrurseLatch(gboxFAULT6, data_bytes)

    End Sub

    ''' <summary>
    ''' Repaints every btnFAULT..._LATCH_ button inside the box. A clear bit shows LOW on lime and a
    ''' set bit shows HIGH on red, except FAULT five bit 0, whose colours are swapped. These are the
    ''' colours ValueSetRegLatch tests, so if getControlIndex returns the bit number, a read
    ''' followed by a write sends the same byte back.
    ''' </summary>
    Private Sub ProcessControlsRecrurseLatch(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is Button Then
                With DirectCast(ctrl, Button)

                    If .Name.Contains("btnFAULT") AndAlso .Name.Contains("_LATCH_") Then
                        Dim idx As Integer, bw As Byte
                        idx = getControlIndex(DirectCast(ctrl, Button))
                        bw = 1 << idx
                        If (data_bytes(0) And bw) = &H0 Then
                            If .Name.Contains("five_LATCH_0") Then
                                .Text = "LOW"
                                .BackColor = Color.Red
                            Else
                                .Text = "LOW"
                                .BackColor = Color.Lime
                            End If
                        ElseIf (data_bytes(0) And bw) = bw Then
                            If .Name.Contains("five_LATCH_0") Then
                                .Text = "HIGH"
                                .BackColor = Color.Lime
                            Else
                                .Text = "HIGH"
                                .BackColor = Color.Red
                            End If
                        Else
                        End If

                    End If

                End With
            End If
            'continue to iterate this function until no child controls exist
            If ctrl.HasChildren Then ProcessControlsRecrurseLatch(ctrl, data_bytes)
        Next ctrl

    End Sub

#End Region

#Region "       FAULT LIVE REGISTER 0X5F-0X63"

    ''' <summary>
    ''' Reading is the only operation on the live registers in this region. The byte is cached in
    ''' RegVal2D and painted onto the group's _LIVE_ buttons.
    ''' </summary>
    Public Sub btnReadLive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCtrl As Button = CType(sender, Button)
        Dim data_bytes() As Byte
        Dim index, read_index As Integer

        index = getControlIndex(CType(sender, Button))
        read_index = index
        data_bytes = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
        RegVal2D(index, 0) = data_bytes(0)

        UpdateDisplay_RegLive(data_bytes, index)
        Sleep(10)
    End Sub


    ''' <summary>
    ''' Registers 0x5F to 0x63 cover five groups: gboxFAULT1 to gboxFAULT4, then gboxFAULT6.
    ''' gboxFAULT5 gets no live update here, and any other index updates nothing.
    ''' </summary>
    Public Sub UpdateDisplay_RegLive(ByVal data_bytes() As Byte, ByVal index As Integer)
        If index = &H5F Then ProcessControlsRecrurseLive(gboxFAULT1, data_bytes)
        If index = &H60 Then ProcessControlsRecrurseLive(gboxFAULT2, data_bytes)
        If index = &H61 Then ProcessControlsRecrurseLive(gboxFAULT3, data_bytes)
        If index = &H62 Then ProcessControlsRecrurseLive(gboxFAULT4, data_bytes)
        If index = &H63 Then ProcessControlsRecrurseLive(gboxFAULT6, data_bytes)

    End Sub

    ''' <summary>
    ''' Walks the container like the latch version but matches _LIVE_ buttons and has no FAULT5
    ''' exception: a clear bit shows LOW on lime and a set bit HIGH on red. Latch and live buttons
    ''' share the group boxes and are told apart only by name.
    ''' </summary>
    Private Sub ProcessControlsRecrurseLive(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is Button Then
                With DirectCast(ctrl, Button)

                    If .Name.Contains("btnFAULT") AndAlso .Name.Contains("_LIVE_") Then
                        Dim idx As Integer, bw As Byte
                        idx = getControlIndex(DirectCast(ctrl, Button))
                        bw = 1 << idx
                        If (data_bytes(0) And bw) = &H0 Then
                            .Text = "LOW"
                            .BackColor = Color.Lime
                        ElseIf (data_bytes(0) And bw) = bw Then
                            .Text = "HIGH"
                            .BackColor = Color.Red
                        Else
                        End If

                    End If

                End With
            End If
            'continue to iterate this function until no child controls exist
            If ctrl.HasChildren Then ProcessControlsRecrurseLive(ctrl, data_bytes)
        Next ctrl

    End Sub

#End Region

End Class
