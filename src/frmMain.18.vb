' Links a device's one-byte registers to form controls, using RegVal2D(register, 0) as a
' per-register byte cache between the controls and the bus. Change handlers pack the control
' states into one byte and store it in the cache. Write buttons send the cached byte for the
' register given by the button's getControlIndex, so a write sends whatever the controls last
' stored. Read buttons fetch one byte, cache it and unpack its bits back into the controls. When
' cboInterfaceSel has an index above 0, doSPMI commands replace I2C and reads only start the
' request, leaving the register and byte count in ReadRegClicked and ReadRegClicked_bytes; every
' Write and Read handler ends with Sleep(10).
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies a quickset choice to the eight per-bit combos of the same group: index 0 sets all
    ''' eight to 0, index 1 sets all eight to 1, and any other index, including -1, clears them to
    ''' -1. The group prefix comes from the sender's name: for example cboFAULTtwo_MASK_quickset
    ''' gives cboFAULTtwo_MASK_, and the targets are that prefix plus 0 through 7.
    ''' </summary>
    Private Sub cboRegSetups_QuickSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles _
            cboFAULTone_MASK_quickset.SelectedIndexChanged, cboFAULTone_CONFIG_quickset.SelectedIndexChanged,
            cboFAULTtwo_MASK_quickset.SelectedIndexChanged,
            cboFAULTtwo_CONFIG_quickset.SelectedIndexChanged, cboFAULTthree_MASK_quickset.SelectedIndexChanged,
            cboFAULTthree_CONFIG_quickset.SelectedIndexChanged, cboFAULTsix_MASK_quickset.SelectedIndexChanged
        ' sender is taken to be a ComboBox; the implicit conversion fails for any other control
        ' type.
        Dim cbo As ComboBox = sender
        Dim cbo_wildcard As String = ""

        If cbo.Name.Contains("CONFIG") Then
            If cbo.Name.Contains("one") Then cbo_wildcard = "cboFAULTone_CONFIG_"
            If cbo.Name.Contains("two") Then cbo_wildcard = "cboFAULTtwo_CONFIG_"
            If cbo.Name.Contains("three") Then cbo_wildcard = "cboFAULTthree_CONFIG_"

        ElseIf cbo.Name.Contains("MASK") Then
            If cbo.Name.Contains("one") Then cbo_wildcard = "cboFAULTone_MASK_"
            If cbo.Name.Contains("two") Then cbo_wildcard = "cboFAULTtwo_MASK_"
            If cbo.Name.Contains("three") Then cbo_wildcard = "cboFAULTthree_MASK_"
            If cbo.Name.Contains("four") Then cbo_wildcard = "cboFAULTfour_MASK_"
            If cbo.Name.Contains("six") Then cbo_wildcard = "cboFAULTsix_MASK_"
        Else
        End If


        ' When preventCombo is True nothing changes, so a quickset combo set while that flag is on
        ' leaves the eight bit combos as they are.
        If preventCombo = False Then
            If cbo.SelectedIndex = 0 Then
                For x As Integer = 0 To 7
                    ' DirectCast expects getControlFromName to return a ComboBox for each of the
                    ' eight names. Setting SelectedIndex raises that combo's own
                    ' SelectedIndexChanged whenever the index actually changes.
                    DirectCast(getControlFromName(Me, cbo_wildcard & x), ComboBox).SelectedIndex = 0
                Next
            ElseIf cbo.SelectedIndex = 1 Then
                For x As Integer = 0 To 7
                    DirectCast(getControlFromName(Me, cbo_wildcard & x), ComboBox).SelectedIndex = 1
                Next
            Else
                For x As Integer = 0 To 7
                    DirectCast(getControlFromName(Me, cbo_wildcard & x), ComboBox).SelectedIndex = -1
                Next
            End If
        Else
            'do nothing
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for one fault register from its eight bit combos. The register is
    ''' chosen from the sender's name: CONFIG one/two/three map to &amp;H69/&amp;H6A/&amp;H6B, and
    ''' MASK one/two/three/four/six map to &amp;H64 through &amp;H68. For example, a change on
    ''' cboFAULTtwo_MASK_3 picks &amp;H65 and stores the packed value of cboFAULTtwo_MASK_0..7 in
    ''' RegVal2D(&amp;H65, 0).
    ''' </summary>
    Private Sub cboRegSetups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        wordTemp = New Byte(0) {}
        Dim _Reg As Integer
        Dim cbo As ComboBox = sender

        If cbo.Name.Contains("CONFIG") Then
            If cbo.Name.Contains("one") Then _Reg = &H69 'REG105
            If cbo.Name.Contains("two") Then _Reg = &H6A 'REG106
            If cbo.Name.Contains("three") Then _Reg = &H6B 'REG107
        ElseIf cbo.Name.Contains("MASK") Then
            If cbo.Name.Contains("one") Then _Reg = &H64 'REG100
            If cbo.Name.Contains("two") Then _Reg = &H65 'REG101
            If cbo.Name.Contains("three") Then _Reg = &H66 'REG102
            If cbo.Name.Contains("four") Then _Reg = &H67 'REG103
            If cbo.Name.Contains("six") Then _Reg = &H68 'REG104
        Else
        End If


        ' For names containing five, the method returns before any value is computed or stored.
        If cbo.Name.Contains("five") Then
            Exit Sub
        End If

        ' ValueSetRegSetups applies the same name tests, so the packed byte comes from the group
        ' that matches the register picked above.
        wordTemp = ValueSetRegSetups(cbo)

        ' Only column 0 of RegVal2D is used for these one-byte registers.
        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Packs the eight bit combos of the sender's group into one byte, setting bit d when combo d
    ''' has index 1; index 0 or -1 leaves the bit clear. For example, combos 0 and 3 at index 1 with
    ''' the rest at 0 give 1 + 8 = 9. The byte is returned in a one-element Byte array typed as
    ''' Object.
    ''' </summary>
    Private Function ValueSetRegSetups(ByVal myctrl As Control) As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)
        Dim _fault_container As String = ""

        If myctrl.Name.Contains("CONFIG") Then
            If myctrl.Name.Contains("one") Then _fault_container = "one_CONFIG_"
            If myctrl.Name.Contains("two") Then _fault_container = "two_CONFIG_"
            If myctrl.Name.Contains("three") Then _fault_container = "three_CONFIG_"
        ElseIf myctrl.Name.Contains("MASK") Then
            If myctrl.Name.Contains("one") Then _fault_container = "one_MASK_"
            If myctrl.Name.Contains("two") Then _fault_container = "two_MASK_"
            If myctrl.Name.Contains("three") Then _fault_container = "three_MASK_"
            If myctrl.Name.Contains("four") Then _fault_container = "four_MASK_"
            If myctrl.Name.Contains("six") Then _fault_container = "six_MASK_"
        Else
        End If


        For d As Integer = 0 To 7
            ' 2 ^ d is a Double, and the Or result is narrowed back to Byte. Because d runs only
            ' from 0 to 7, the combined value is at most 255 and the narrowing cannot overflow.
            If DirectCast(getControlFromName(Me, "cboFAULT" & _fault_container & d), ComboBox).SelectedIndex = 1 Then _byte0 = _byte0 Or 2 ^ d
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    ''' <summary>
    ''' Sends the cached RegVal2D byte over I2C to the register equal to the button's
    ''' getControlIndex, so each Write button must carry the index of the register it serves. This
    ''' handler uses I2C whatever cboInterfaceSel holds.
    ''' </summary>
    Public Sub btnWriteSetups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myButton As Button = CType(sender, Button)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)

        ' A fixed Sleep(10) pause follows each bus access in these handlers.
        Sleep(10)

    End Sub
    ''' <summary>
    ''' Reads one byte over I2C from the register given by the button's index, caches it, then
    ''' spreads its bits over the matching group of combos.
    ''' </summary>
    Public Sub btnReadSetups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myButton As Button = CType(sender, Button)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim myRead As Byte() = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

        RegVal2D(myIndex, 0) = myRead(0)

        UpdateDisplay_RegSetups(myRead, myIndex)

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Maps a register back to its group box and name fragment, then lets
    ''' ProcessControlsRecrurseSetups set each bit combo; for example &amp;H65 selects gboxFAULT2
    ''' with two_MASK_. CONFIG and MASK registers of the same group share a group box and are told
    ''' apart only by the fragment. Registers outside &amp;H64..&amp;H6B change nothing.
    ''' </summary>
    Public Sub UpdateDisplay_RegSetups(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim _fault_container As String = ""

        If index = &H69 Or index = &H64 Then
            If index = &H69 Then _fault_container = "one_CONFIG_"
            If index = &H64 Then _fault_container = "one_MASK_"
            ProcessControlsRecrurseSetups(gboxFAULT1, myArrayTemp, _fault_container)
        ElseIf index = &H6A Or index = &H65 Then
            If index = &H6A Then _fault_container = "two_CONFIG_"
            If index = &H65 Then _fault_container = "two_MASK_"
            ProcessControlsRecrurseSetups(gboxFAULT2, myArrayTemp, _fault_container)
        ElseIf index = &H6B Or index = &H66 Then
            If index = &H6B Then _fault_container = "three_CONFIG_"
            If index = &H66 Then _fault_container = "three_MASK_"
            ProcessControlsRecrurseSetups(gboxFAULT3, myArrayTemp, _fault_container)
        ElseIf index = &H67 Then
            _fault_container = "four_MASK_"
            ProcessControlsRecrurseSetups(gboxFAULT4, myArrayTemp, _fault_container)
        ElseIf index = &H68 Then
            _fault_container = "six_MASK_"
            ProcessControlsRecrurseSetups(gboxFAULT6, myArrayTemp, _fault_container)

        Else
            'undefined register index entered
        End If

    End Sub
    ''' <summary>
    ''' Walks ctrlContainer recursively. Each combo whose name contains cboFAULT plus which_cbo, and
    ''' is not a quickset, is set from one bit of data_bytes(0). The bit position is the combo's
    ''' getControlIndex: for combo index 2 the bit is &amp;H04, and a clear bit selects index 0
    ''' while a set bit selects index 1.
    ''' </summary>
    Private Sub ProcessControlsRecrurseSetups(ByVal ctrlContainer As Control, ByVal data_bytes As Byte(), ByVal which_cbo As String)

        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        For Each ctrl As Control In ctrlContainer.Controls

            If TypeOf ctrl Is ComboBox Then
                Dim cbo As ComboBox = CType(ctrl, ComboBox)
                ' The _quickset exclusion is needed because quickset names share the cboFAULT
                ' prefix and group fragment with the bit combos.
                If cbo.Name.Contains("cboFAULT" & which_cbo) AndAlso cbo.Name.Contains("_quickset") = False Then

                    Dim myindex As Integer = getControlIndex(cbo)
                    addend = CByte(2 ^ myindex)
                    ' With a one-bit addend the masked value is either 0 or addend, so one of
                    ' these two branches is taken.
                    If ((myArrayTemp(0) And addend) = 0) Then
                        'false... leave it blank
                        With cbo
                            .SelectedIndex = 0
                        End With
                    ElseIf ((myArrayTemp(0) And addend) = addend) Then
                        'true... check it
                        With cbo
                            .SelectedIndex = 1
                        End With
                    Else
                        'do nothing
                    End If
                Else
                    'do nothing
                End If
            Else
                'do nothing
            End If
            ' The recursion reaches bit combos placed inside panels or other containers within the
            ' group box.
            If ctrl.HasChildren Then
                ProcessControlsRecrurseSetups(ctrl, myArrayTemp, which_cbo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H95 (149) whenever either combo changes. Both combos are
    ''' wired here, so UpdateDisplay_Reg149 setting them runs this handler again.
    ''' </summary>
    Private Sub cboRegH95_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cboMPIO_Config_Lock.SelectedIndexChanged, cboI2C_Write_REA.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H95

        wordTemp = ValueSetRegH95()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Bit 1 comes from cboI2C_Write_REA and bit 0 from cboMPIO_Config_Lock. Only index 1 sets a
    ''' bit; -1 or any index above 1 matches no loop pass and adds nothing. For example, REA at 1
    ''' and lock at 0 give &amp;H02.
    ''' </summary>
    Private Function ValueSetRegH95() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)

        For x As Integer = 0 To 1
            If cboI2C_Write_REA.SelectedIndex = x Then
                _byte0 = _byte0 Or (x * &H2)
            End If
        Next
        For x As Integer = 0 To 1
            If cboMPIO_Config_Lock.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next


        myValue(0) = _byte0
        Return myValue

    End Function
    ''' <summary>
    ''' Handles btnWrite149, whose getControlIndex is used as the register address, so it must equal
    ''' &amp;H95 to read the cache slot filled above.
    ''' </summary>
    Public Sub btnWriteH95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite149.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)

        Sleep(10)

    End Sub
    Public Sub btnReadH95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead149.Click

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim myRead As Byte() = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

        ' RegVal2D first gets the full byte read. The combo assignments in UpdateDisplay_Reg149
        ' then fire cboRegH95_SelectedIndexChanged, which overwrites the cache with only bits 0
        ' and 1 whenever a selection actually changes.
        RegVal2D(myIndex, 0) = myRead(0)

        UpdateDisplay_Reg149(myRead, myIndex)

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Splits the byte: (byte And &amp;H2) &gt;&gt; 1 gives the REA combo index and byte And
    ''' &amp;H1 gives the lock combo index, so &amp;H03 sets both to 1. The other bits are ignored.
    ''' </summary>
    Public Sub UpdateDisplay_Reg149(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte((myArrayTemp(0) And &H2) >> 1)
        For x As Integer = 0 To 1
            If addend = x Then
                cboI2C_Write_REA.SelectedIndex = x
            Else
            End If
        Next
        addend = CByte(myArrayTemp(0) And &H1)
        For x As Integer = 0 To 1
            If addend = x Then
                cboMPIO_Config_Lock.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' Caches numUpDnChip_ID as the byte for &amp;HF7. CType from Decimal rounds, and throws
    ''' OverflowException for a value outside 0..255.
    ''' </summary>
    Private Sub cboRegHF7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles numUpDnChip_ID.ValueChanged
        Dim _Reg As Integer = &HF7

        RegVal2D(_Reg, 0) = CType(numUpDnChip_ID.Value, Byte)

    End Sub
    ''' <summary>
    ''' Reads &amp;HF7 (247). The display update sets numUpDnChip_ID.Value, which raises
    ''' cboRegHF7_ValueChanged when the value differs, and that handler stores the same byte again.
    ''' </summary>
    Public Sub btnReadHF7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead247.Click

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim myRead As Byte() = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

        RegVal2D(myIndex, 0) = myRead(0)

        UpdateDisplay_Reg247(myRead, myIndex)

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Setting Value throws ArgumentOutOfRangeException when the byte lies outside the control's
    ''' Minimum..Maximum.
    ''' </summary>
    Public Sub UpdateDisplay_Reg247(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes

        numUpDnChip_ID.Value = CInt(myArrayTemp(0))

    End Sub
    ''' <summary>
    ''' Follows the &amp;HF7 pattern for numUpDnHW_rev and register &amp;HF8 (248).
    ''' </summary>
    Private Sub cboRegHF8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles numUpDnHW_rev.ValueChanged
        Dim _Reg As Integer = &HF8

        RegVal2D(_Reg, 0) = CType(numUpDnHW_rev.Value, Byte)

    End Sub
    Public Sub btnReadHF8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead248.Click

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim myRead As Byte() = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

        RegVal2D(myIndex, 0) = myRead(0)

        UpdateDisplay_Reg248(myRead, myIndex)

        Sleep(10)

    End Sub
    Public Sub UpdateDisplay_Reg248(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes

        numUpDnHW_rev.Value = CInt(myArrayTemp(0))

    End Sub
    ''' <summary>
    ''' Follows the &amp;HF7 pattern for numUpDnCLK_gating and register &amp;HFE (254).
    ''' </summary>
    Private Sub cboRegHFE_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles numUpDnCLK_gating.ValueChanged
        Dim _Reg As Integer = &HFE

        RegVal2D(_Reg, 0) = CType(numUpDnCLK_gating.Value, Byte)

    End Sub
    Public Sub btnReadHFE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead254.Click

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim myRead As Byte() = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

        RegVal2D(myIndex, 0) = myRead(0)

        UpdateDisplay_Reg254(myRead, myIndex)

        Sleep(10)

    End Sub
    Public Sub UpdateDisplay_Reg254(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes

        numUpDnCLK_gating.Value = CInt(myArrayTemp(0))

    End Sub
    ''' <summary>
    ''' Reads &amp;H1F (31) over either bus. With SPMI selected the read is only requested: the
    ''' button is disabled, the register and byte count go to ReadRegClicked and
    ''' ReadRegClicked_bytes, and RegVal2D and the display are left untouched here. With I2C the
    ''' byte is cached and shown at once.
    ''' </summary>
    Public Sub btnReadH001F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            ' Nothing in this method re-enables the button.
            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, _Reg, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg31(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Shows the whole unmasked byte in numUpDnZL_Addr, so all eight bits must fit the control's
    ''' range.
    ''' </summary>
    Public Sub UpdateDisplay_Reg31(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte(myArrayTemp(0))

        numUpDnZL_Addr.Value = CInt(addend)

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H100 (256) from cboRCSen and cboUSID.
    ''' </summary>
    Private Sub cboRegH0100_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H100

        wordTemp = ValueSetRegH0100()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' cboRCSen at index 1 sets bit 4 (&amp;H10), and cboUSID at index 0..15 fills bits 0..3; an
    ''' index of -1 adds nothing. For example, RCSen 1 and USID 5 give &amp;H15.
    ''' </summary>
    Private Function ValueSetRegH0100() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        If cboRCSen.SelectedIndex = 1 Then
            _byte0 = _byte0 Or (&H10)
        End If

        For x As Integer = 0 To 15
            If cboUSID.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    ''' <summary>
    ''' Writes the cached &amp;H100 byte through SPMI when cboInterfaceSel is above 0, otherwise
    ''' through I2C. The SPMI call takes the one-element array, while I2C takes its element.
    ''' </summary>
    Public Sub btnWriteH0100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Uses the same SPMI-request or immediate-I2C split as btnReadH001F_Click, for register
    ''' &amp;H100.
    ''' </summary>
    Public Sub btnReadH0100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, _Reg, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg256(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Reverses ValueSetRegH0100: bit 4 picks cboRCSen's index and the low nibble picks cboUSID's
    ''' index, while bits 5..7 are dropped. For example, &amp;H35 gives RCSen 1 and USID 5.
    ''' </summary>
    Public Sub UpdateDisplay_Reg256(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte((myArrayTemp(0) And &H10) >> 4)
        If addend = 0 Then cboRCSen.SelectedIndex = 0
        If addend = 1 Then cboRCSen.SelectedIndex = 1


        addend = CByte(myArrayTemp(0) And &HF)
        For x As Integer = 0 To 15
            If addend = x Then
                cboUSID.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' Reads &amp;H101 (257) with the same SPMI/I2C split as the other read handlers.
    ''' </summary>
    Public Sub btnReadH0101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, _Reg, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg257(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Only bits 0..1 are shown; for example, &amp;H07 displays 3.
    ''' </summary>
    Public Sub UpdateDisplay_Reg257(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte(myArrayTemp(0) And &H3)
        numUpDnSPMIrev.Value = CInt(addend)

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H102 (258) from cboMasterID.
    ''' </summary>
    Private Sub cboRegH0102_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H102

        wordTemp = ValueSetRegH0102()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' A cboMasterID index of 0..3 becomes the byte directly; -1 or any higher index gives 0.
    ''' </summary>
    Private Function ValueSetRegH0102() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        For x As Integer = 0 To 3
            If cboMasterID.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next
        myValue(0) = _byte0
        Return myValue

    End Function
    ''' <summary>
    ''' Uses the same SPMI/I2C write split as btnWriteH0100_Click.
    ''' </summary>
    Public Sub btnWriteH0102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    Public Sub btnReadH0102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            ' This read passes myIndex where the &H100 and &H101 handlers pass _Reg; both hold the
            ' same value.
            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg258(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' The low two bits select cboMasterID's index, and bits 2..7 are dropped.
    ''' </summary>
    Public Sub UpdateDisplay_Reg258(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte(myArrayTemp(0) And &H3)
        For x As Integer = 0 To 3
            If addend = x Then
                cboMasterID.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H103 (259) from cboLatency.
    ''' </summary>
    Private Sub cboRegH0103_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H103

        wordTemp = ValueSetRegH0103()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' The loop ORs in x only when x equals the selected index, so the result is the index itself
    ''' for 0..255 and 0 for -1. The combo's item order must therefore match the register values.
    ''' </summary>
    Private Function ValueSetRegH0103() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        For x As Integer = 0 To 255
            If cboLatency.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    Public Sub btnWriteH0103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    Public Sub btnReadH0103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg259(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' The full byte selects cboLatency's index, so a value at or past the item count makes the
    ''' assignment throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub UpdateDisplay_Reg259(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte(myArrayTemp(0))

        For x As Integer = 0 To 255
            If addend = x Then
                cboLatency.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' Follows the &amp;H103 scheme for cboMasterWrAddr and register &amp;H104 (260).
    ''' </summary>
    Private Sub cboRegH0104_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H104

        wordTemp = ValueSetRegH0104()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    Private Function ValueSetRegH0104() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        For x As Integer = 0 To 255
            If cboMasterWrAddr.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    Public Sub btnWriteH0104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    Public Sub btnReadH0104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg260(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' The full byte picks cboMasterWrAddr's index; as with cboLatency, a value past the item count
    ''' throws.
    ''' </summary>
    Public Sub UpdateDisplay_Reg260(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        addend = CByte(myArrayTemp(0))

        For x As Integer = 0 To 255
            If addend = x Then
                cboMasterWrAddr.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H105 (261) from cboIRQoffset.
    ''' </summary>
    Private Sub cboRegH0105_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H105

        wordTemp = ValueSetRegH0105()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Only indices 0..127 are copied, so bit 7 of the cached byte stays clear; for example, index
    ''' 40 gives &amp;H28.
    ''' </summary>
    Private Function ValueSetRegH0105() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        For x As Integer = 0 To 127
            If cboIRQoffset.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    Public Sub btnWriteH0105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    Public Sub btnReadH0105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg261(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    Public Sub UpdateDisplay_Reg261(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes
        Dim addend As Byte

        ' Bit 7 is masked off to match the 0..127 range that ValueSetRegH0105 produces.
        addend = CByte(myArrayTemp(0) And &H7F)

        For x As Integer = 0 To 127
            If addend = x Then
                cboIRQoffset.SelectedIndex = x
            Else
            End If
        Next

    End Sub
    ''' <summary>
    ''' One handler serves two NumericUpDowns, chosen by name. A name containing Type caches
    ''' numUpDnCapabilityType into &amp;H106, a name containing Command caches
    ''' numUpDnCapabilityCommand into &amp;H107, and any other name changes nothing. The initial
    ''' wordTemp and _Reg values do not affect the store.
    ''' </summary>
    Private Sub cboRegH0106_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H106

        Dim num As NumericUpDown = sender

        If num.Name.Contains("Type") Then
            _Reg = &H106
            RegVal2D(_Reg, 0) = CType(numUpDnCapabilityType.Value, Byte)
        ElseIf num.Name.Contains("Command") Then
            _Reg = &H107
            RegVal2D(_Reg, 0) = CType(numUpDnCapabilityCommand.Value, Byte)
        Else
        End If

    End Sub
    ''' <summary>
    ''' Serves both capability registers; the button's index decides whether &amp;H106 or &amp;H107
    ''' is read.
    ''' </summary>
    Public Sub btnReadH0106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg262(myRead, myIndex)

        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' index picks the target control: &amp;H106 goes to the Type control and &amp;H107 to the
    ''' Command control, each keeping bits 0..5 (&amp;H3F). For example, &amp;HC5 shows 5. Any other
    ''' index changes nothing.
    ''' </summary>
    Public Sub UpdateDisplay_Reg262(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim myArrayTemp As Byte() = data_bytes

        If index = &H106 Then numUpDnCapabilityType.Value = CInt(myArrayTemp(0) And &H3F)
        If index = &H107 Then numUpDnCapabilityCommand.Value = CInt(myArrayTemp(0) And &H3F)

    End Sub
    ''' <summary>
    ''' Rebuilds the cached byte for &amp;H141 (321) from cboGSIDen and cboGroupSlaveID.
    ''' </summary>
    Private Sub cboRegH0141_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        wordTemp = New Byte(0) {}
        Dim _Reg As Integer = &H141

        wordTemp = ValueSetRegH0141()

        RegVal2D(_Reg, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Uses the same layout as &amp;H100: cboGSIDen at 1 sets bit 4 and cboGroupSlaveID at index
    ''' 0..15 fills the low nibble. For example, 1 and 12 give &amp;H1C.
    ''' </summary>
    Private Function ValueSetRegH0141() As Object
        Dim myValue(0) As Byte
        Dim _byte0 As Byte = CByte(0)


        If cboGSIDen.SelectedIndex = 1 Then
            _byte0 = _byte0 Or (&H10)
        End If

        For x As Integer = 0 To 15
            If cboGroupSlaveID.SelectedIndex = x Then
                _byte0 = _byte0 Or x
            End If
        Next

        myValue(0) = _byte0
        Return myValue

    End Function
    ''' <summary>
    ''' Uses the same SPMI/I2C write split as the other write handlers, sending the cached &amp;H141
    ''' byte.
    ''' </summary>
    Public Sub btnWriteH0141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex

        Dim _Val(0) As Integer
        _Val(0) = RegVal2D(_Reg, 0)

        If cboInterfaceSel.SelectedIndex > 0 Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, _Reg, _Val, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, _Reg, 0, _Val(0), False, False, False, False, False, 0, 30, False, False)
        End If

        Sleep(10)

    End Sub
    ''' <summary>
    ''' Reads &amp;H141 with the same SPMI/I2C split; in the I2C case the byte is cached before it
    ''' is passed to UpdateDisplay_Reg321.
    ''' </summary>
    Public Sub btnReadH0141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myIndex As Integer = getControlIndex(CType(sender, Button))

        Dim _Reg As Integer = myIndex
        Dim myRead As Byte()

        If cboInterfaceSel.SelectedIndex > 0 Then

            CType(sender, Button).Enabled = False

            ReadRegClicked = _Reg
            ReadRegClicked_bytes = 1
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, _Reg, 0, 0, 0, 0)

        Else

            myRead = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)

            RegVal2D(myIndex, 0) = myRead(0)
            UpdateDisplay_Reg321(myRead, myIndex)

        End If

        Sleep(10)

    End Sub

End Class
