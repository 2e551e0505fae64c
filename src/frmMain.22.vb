' Handles the form's controls for the PD_VSEL target, event IRQ, event STATUS and event CONFIG
' registers. Edits to buttons, combos or the numeric box are packed into single bytes and cached
' in RegVal2D under the register address, and a Write button later sends that cached byte. Every
' bus call goes through SPMI or I2C depending on cboInterfaceSel. An I2C read is synchronous: the
' byte is stored in RegVal2D and an UpdateDisplay_* method redraws the controls. The redraw walks
' the group boxes recursively and maps bit n of the byte to the control whose index is n. An SPMI
' read only disables the button and records ReadRegClicked and ReadRegClicked_bytes before issuing
' the request.
Imports Microsoft.VisualBasic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Caches the numeric value for the PD_VSEL register chosen in the combo, at address 0x300 plus
    ''' the selected index, so index 2 gives 0x302. Nothing is sent here; the Write button pushes
    ''' the cached byte later. CByte throws OverflowException if the control allows values above
    ''' 255.
    ''' </summary>
    Private Sub PD_VSEL_Target_ValueChanged(sender As Object, e As System.EventArgs)
        Dim RegWreg As Integer

        ReDim wordTemp(0)

        RegWreg = &H300
        RegWreg += cboPD_VSEL_Target.SelectedIndex

        RegVal2D(RegWreg, 0) = CByte(numUpDnPD_VSEL_Target.Value)
    End Sub

    ''' <summary>
    ''' Sends the cached PD_VSEL target byte. The button's index acts as the base address and the
    ''' combo selection is added to it, so the write reads the same RegVal2D entry the ValueChanged
    ''' handler filled (base 0x300 plus offset).
    ''' </summary>
    Public Sub btnWriteH0300_Click(sender As Object, e As System.EventArgs)
        Dim RegWreg As Integer
        Dim index As Integer
        Dim btnX As Button
        Dim databyte(0) As Integer

        index = getControlIndex(CType(sender, Button))

        btnX = CType(sender, Button)
        RegWreg = index + cboPD_VSEL_Target.SelectedIndex
        ' A one-element array keeps the payload at a single byte; the SPMI call takes the whole
        ' array, the I2C call only element 0.
        ReDim databyte(1 - 1)
        databyte(0) = RegVal2D(RegWreg, 0)

        ' Any combo index above 0 routes through SPMI; index 0, or no selection (-1), routes
        ' through I2C. The same test recurs in every read and write handler below.
        If (cboInterfaceSel.SelectedIndex > 0) Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, RegWreg, databyte, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, RegWreg, 0, databyte(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)

    End Sub

    ''' <summary>
    ''' Reads the PD_VSEL target byte. On I2C the result goes straight into RegVal2D and onto the
    ''' display. On SPMI the request is only issued: the button is left disabled and
    ''' ReadRegClicked/ReadRegClicked_bytes hold the form-level state, with no cache or display
    ''' update here.
    ''' </summary>
    Public Sub btnReadH0300_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim RegWreg As Integer
        Dim btnX As Button
        Dim databyte As Byte()

        index = getControlIndex(CType(sender, Button))
        RegWreg = index + cboPD_VSEL_Target.SelectedIndex

        If (cboInterfaceSel.SelectedIndex > 0) Then
            btnX = CType(sender, Button)
            btnX.Enabled = False
            ReadRegClicked = index
            ReadRegClicked_bytes = 1

            ' The count argument is ReadRegClicked_bytes - 1, so a one-byte read passes 0, the
            ' same literal the other SPMI reads use.
            doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegWreg - 0, ReadRegClicked_bytes - 1, 0, 0, 0)

        Else
            ' ReadI2C returns Object; the cast to Byte() and the use of element 0 require at least
            ' one returned byte.
            databyte = CType(ReadI2C(I2Caddress, 0, RegWreg, False, 1, False, False, False), Byte())
            RegVal2D(RegWreg, 0) = databyte(0)
            UpdateDisplay_RegPD_VSEL_Target(databyte, index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Shows element 0 of the read data in the numeric control. NumericUpDown throws
    ''' ArgumentOutOfRangeException if the byte lies outside its Minimum..Maximum range.
    ''' </summary>
    Public Sub UpdateDisplay_RegPD_VSEL_Target(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim databyte() As Byte
        Dim which As Integer

        databyte = data_bytes
        which = cboPD_VSEL_Target.SelectedIndex

        numUpDnPD_VSEL_Target.Value = databyte(0)

    End Sub

    ''' <summary>
    ''' While the link box is checked, the target combo is disabled, which freezes the offset added
    ''' to 0x300 by the handlers above.
    ''' </summary>
    Private Sub ChkPD_VSEL_link_CheckedChanged(sender As Object, e As System.EventArgs)
        If (chkPD_VSEL_link.CheckState = CheckState.Checked) Then
            cboPD_VSEL_Target.Enabled = False
        Else
            cboPD_VSEL_Target.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles one IRQ bit button between HIGH on red and LOW on lime; any other text/colour
    ''' combination is left as it is. The whole group byte is then rebuilt from all eight buttons
    ''' and cached under 0x1040, 0x1042, 0x1043 or 0x1044, without any bus transfer.
    ''' </summary>
    Private Sub btnRegIRQ_Click(sender As Object, e As System.EventArgs)
        Dim RegWreg As Integer
        Dim btnX As System.Windows.Forms.Button
        ReDim wordTemp(0)

        btnX = CType(sender, System.Windows.Forms.Button)

        If (btnX.BackColor = Color.Red AndAlso btnX.Text = "HIGH") Then
            btnX.Text = "LOW"
            btnX.BackColor = Color.Lime
        ElseIf (btnX.BackColor = Color.Lime AndAlso btnX.Text = "LOW") Then
            btnX.Text = "HIGH"
            btnX.BackColor = Color.Red
        Else

        End If

        ' The group comes from a substring of the button name; the checks are independent, so if
        ' several matched, the last one would win.
        If btnX.Name.Contains("one") Then RegWreg = &H1040
        If btnX.Name.Contains("three") Then RegWreg = &H1042
        If btnX.Name.Contains("four") Then RegWreg = &H1043
        If btnX.Name.Contains("five") Then RegWreg = &H1044

        wordTemp = ValueSetRegIRQ(btnX)
        RegVal2D(RegWreg, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs the eight buttons btnEVENT&lt;group&gt;_IRQ_0..7 into a byte, setting bit i when
    ''' button i is red; for example, only buttons 0 and 3 red gives 1 + 8 = 9 (0x09). Each of the
    ''' eight names must resolve to a Button. The result is returned as a one-element Byte array
    ''' typed Object.
    ''' </summary>
    Private Function ValueSetRegIRQ(ByVal myctrl As Control) As Object
        Dim databyte(0) As Byte
        Dim bitsum As Byte
        Dim which As String

        bitsum = 0

        which = ""
        If myctrl.Name.Contains("one") Then which = "one"
        If myctrl.Name.Contains("three") Then which = "three"
        If myctrl.Name.Contains("four") Then which = "four"
        If myctrl.Name.Contains("five") Then which = "five"

        For i As Integer = 0 To 7
            If CType(getControlFromName(Me, "btnEVENT" + which + "_IRQ_" + CStr(i)), Button).BackColor = Color.Red Then
                ' 2 ^ i is a Double, so the Or widens before CType narrows back; since i only runs
                ' 0..7, the sum stays within 0..255.
                bitsum = CType(bitsum Or 2 ^ i, Byte)
            End If
        Next

        databyte(0) = bitsum
        Return databyte
    End Function

    ''' <summary>
    ''' Writes the cached IRQ byte. The button's index is used directly as the register address, so
    ''' it must equal the key btnRegIRQ_Click cached under.
    ''' </summary>
    Public Sub btnWriteIRQ_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim btnX As Button
        Dim databyte(0) As Integer
        Dim RegWreg As Integer

        btnX = CType(sender, Button)
        index = getControlIndex(CType(sender, Button))
        RegWreg = index
        databyte(0) = RegVal2D(RegWreg, 0)

        If (cboInterfaceSel.SelectedIndex > 0) Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, RegWreg, databyte, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, RegWreg, 0, databyte(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads one IRQ register at the button's index. On I2C the byte is cached and the group
    ''' redrawn; on SPMI the button is disabled, the address recorded and the request issued, with
    ''' no redraw here.
    ''' </summary>
    Public Sub btnReadIRQ_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim btnX As Button
        Dim databyte As Byte()
        Dim RegWreg As Integer

        btnX = CType(sender, Button)
        index = getControlIndex(CType(sender, Button))
        RegWreg = index

        If (cboInterfaceSel.SelectedIndex > 0) Then
            btnX = CType(sender, Button)
            btnX.Enabled = False
            ReadRegClicked = RegWreg
            ReadRegClicked_bytes = 1

            doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegWreg, 0, 0, 0, 0)

        Else
            databyte = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
            RegVal2D(index, 0) = databyte(0)
            UpdateDisplay_RegIRQ(databyte, index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Picks the group box from the register address: 0x1040 → 1, 0x1042 → 3, 0x1043 → 4, 0x1044 →
    ''' 5. Any other address leaves the display untouched.
    ''' </summary>
    Public Sub UpdateDisplay_RegIRQ(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim databyte() As Byte
        Dim bytevalue As Byte

        databyte = data_bytes

        If index = &H1040 Then ProcessControlsRecrurseIRQ(gboxEVENT1, databyte)
        If index = &H1042 Then ProcessControlsRecrurseIRQ(gboxEVENT3, databyte)
        If index = &H1043 Then ProcessControlsRecrurseIRQ(gboxEVENT4, databyte)
        If index = &H1044 Then ProcessControlsRecrurseIRQ(gboxEVENT5, databyte)


    End Sub

    ''' <summary>
    ''' For every button whose name holds both btnEVENT and _IRQ_, tests the bit given by the
    ''' button's index: clear shows LOW on lime, set shows HIGH on red. For example, data 0x05 with
    ''' index 2 gives mask 4, and 5 And 4 = 4 shows HIGH.
    ''' </summary>
    Private Sub ProcessControlsRecrurseIRQ(ByVal ctrlContainer As Control, ByVal data_bytes As Byte())
        Dim databyte() As Byte
        Dim thisBtn As Button
        Dim index As Integer
        Dim bitsum As Byte

        databyte = data_bytes

        For Each controlX As Control In ctrlContainer.Controls
            If TypeOf controlX Is Button Then
                thisBtn = CType(controlX, Button)
                If thisBtn.Name.Contains("btnEVENT") AndAlso thisBtn.Name.Contains("_IRQ_") Then
                    index = getControlIndex(thisBtn)
                    ' The control index must be 0..7: 2 ^ 8 = 256 does not fit a Byte, so CType
                    ' would throw OverflowException.
                    bitsum = CType(2 ^ index, Byte)

                    If (databyte(0) And bitsum) = 0 Then
                        With thisBtn
                            .Text = "LOW"
                            .BackColor = Color.Lime
                        End With
                    ElseIf (databyte(0) And bitsum) = bitsum Then
                        With thisBtn
                            .Text = "HIGH"
                            .BackColor = Color.Red
                        End With
                    Else
                        ' will never happen
                    End If
                End If
            End If
            ' Descends into every child container with the same byte, so bit buttons inside nested
            ' panels are reached too.
            If (controlX.HasChildren) Then
                'recursive call 
                ProcessControlsRecrurseIRQ(controlX, databyte)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads one STATUS register at the button's index, following the same I2C/SPMI split as the
    ''' IRQ read.
    ''' </summary>
    Public Sub btnReadSTATUS_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim btnX As Button
        Dim databyte As Byte()
        Dim RegWreg As Integer

        btnX = CType(sender, Button)
        index = getControlIndex(CType(sender, Button))
        RegWreg = index

        If (cboInterfaceSel.SelectedIndex > 0) Then
            btnX = CType(sender, Button)
            btnX.Enabled = False
            ReadRegClicked = RegWreg
            ReadRegClicked_bytes = 1

            doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegWreg, 0, 0, 0, 0)

        Else
            databyte = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
            RegVal2D(index, 0) = databyte(0)
            UpdateDisplay_RegSTATUS(databyte, index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Addresses 0x1080, 0x1082 and 0x1083 map to group boxes 1, 3 and 4; any other address leaves
    ''' the display unchanged.
    ''' </summary>
    Public Sub UpdateDisplay_RegSTATUS(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim databyte() As Byte

        databyte = data_bytes

        If index = &H1080 Then ProcessControlsRecrurseSTATUS(gboxEVENT1, databyte)
        If index = &H1082 Then ProcessControlsRecrurseSTATUS(gboxEVENT3, databyte)
        If index = &H1083 Then ProcessControlsRecrurseSTATUS(gboxEVENT4, databyte)

    End Sub

    ''' <summary>
    ''' Uses the same recursive bit walk as the IRQ version, but applies it to buttons whose names
    ''' contain _STATUS_.
    ''' </summary>
    Private Sub ProcessControlsRecrurseSTATUS(ByVal ctrlContainer As Control, ByVal data_bytes As Byte())
        Dim databyte() As Byte
        Dim thisBtn As Button
        Dim index As Integer
        Dim bitsum As Byte

        databyte = data_bytes

        For Each controlX As Control In ctrlContainer.Controls
            If TypeOf controlX Is Button Then
                thisBtn = CType(controlX, Button)
                If thisBtn.Name.Contains("btnEVENT") AndAlso thisBtn.Name.Contains("_STATUS_") Then
                    index = getControlIndex(thisBtn)
                    bitsum = CType(2 ^ index, Byte)

                    If (databyte(0) And bitsum) = 0 Then
                        With thisBtn
                            .Text = "LOW"
                            .BackColor = Color.Lime
                        End With
                    ElseIf (databyte(0) And bitsum) = bitsum Then
                        With thisBtn
                            .Text = "HIGH"
                            .BackColor = Color.Red
                        End With
                    Else
                        ' will never happen
                    End If

                    ' In group four, bits 1–3 and 6–7 invert only the colour: a clear bit shows
                    ' red and a set bit lime. The LOW/HIGH text set just above is kept, so 0x02 on
                    ' bit 1 reads HIGH on lime. Bits 0, 4 and 5 keep the normal colouring.
                    If thisBtn.Name.Contains("four") Then
                        If (index >= 1 And index <= 3) Or (index >= 6 And index <= 7) Then
                            If (databyte(0) And bitsum) = 0 Then
                                With thisBtn
                                    .BackColor = Color.Red
                                End With
                            ElseIf (databyte(0) And bitsum) = bitsum Then
                                With thisBtn
                                    .BackColor = Color.Lime
                                End With
                            Else
                                ' will never happen
                            End If
                        End If
                    End If
                End If
            End If
            If (controlX.HasChildren) Then
                'recursive call 
                ProcessControlsRecrurseSTATUS(controlX, databyte)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each quickset combo fans its choice out to the eight per-bit combos named &lt;prefix&gt;0..7
    ''' for its group and kind. Index 0 or 1 is copied to all eight; any other index, including -1,
    ''' clears all eight to -1. While preventCombo is True the fan-out is skipped entirely.
    ''' </summary>
    Private Sub cboRegCONFIG_QuickSet_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles _
        cboEVENTone_FAULT_quickset.SelectedIndexChanged, cboEVENTone_MASK_quickset.SelectedIndexChanged, _
        cboEVENTone_PRIO_quickset.SelectedIndexChanged, cboEVENTone_SENSE_quickset.SelectedIndexChanged, _
          cboEVENTthree_FAULT_quickset.SelectedIndexChanged, cboEVENTthree_MASK_quickset.SelectedIndexChanged, _
        cboEVENTthree_PRIO_quickset.SelectedIndexChanged, cboEVENTthree_SENSE_quickset.SelectedIndexChanged, _
          cboEVENTfour_FAULT_quickset.SelectedIndexChanged, cboEVENTfour_MASK_quickset.SelectedIndexChanged, _
        cboEVENTfour_PRIO_quickset.SelectedIndexChanged, cboEVENTfour_SENSE_quickset.SelectedIndexChanged

        Dim comboX As ComboBox
        Dim whichName As String

        comboX = CType(sender, ComboBox)

        whichName = ""
        ' Kind (SENSE, MASK, PRIO, FAULT) is tested first, then group; whichName stays empty when
        ' nothing matches.
        If comboX.Name.Contains("SENSE") Then
            If comboX.Name.Contains("one") Then whichName = "cboEVENTone_SENSE_"
            If comboX.Name.Contains("three") Then whichName = "cboEVENTthree_SENSE_"
            If comboX.Name.Contains("four") Then whichName = "cboEVENTfour_SENSE_"

        ElseIf comboX.Name.Contains("MASK") Then
            If comboX.Name.Contains("one") Then whichName = "cboEVENTone_MASK_"
            If comboX.Name.Contains("three") Then whichName = "cboEVENTthree_MASK_"
            If comboX.Name.Contains("four") Then whichName = "cboEVENTfour_MASK_"

        ElseIf comboX.Name.Contains("PRIO") Then
            If comboX.Name.Contains("one") Then whichName = "cboEVENTone_PRIO_"
            If comboX.Name.Contains("three") Then whichName = "cboEVENTthree_PRIO_"
            If comboX.Name.Contains("four") Then whichName = "cboEVENTfour_PRIO_"
            If comboX.Name.Contains("five") Then whichName = "cboEVENTfive_PRIO_"

        ElseIf comboX.Name.Contains("FAULT") Then
            If comboX.Name.Contains("one") Then whichName = "cboEVENTone_FAULT_"
            If comboX.Name.Contains("three") Then whichName = "cboEVENTthree_FAULT_"
            If comboX.Name.Contains("four") Then whichName = "cboEVENTfour_FAULT_"
        Else
        End If


        ' ALL base on first ComboBox
        If preventCombo = False Then
            If comboX.SelectedIndex = 0 Then
                For i As Integer = 0 To 7
                    CType(getControlFromName(Me, whichName & CStr(i)), ComboBox).SelectedIndex = 0
                Next
            ElseIf comboX.SelectedIndex = 1 Then
                For i As Integer = 0 To 7
                    CType(getControlFromName(Me, whichName & CStr(i)), ComboBox).SelectedIndex = 1
                Next
            Else
                For i As Integer = 0 To 7
                    CType(getControlFromName(Me, whichName & CStr(i)), ComboBox).SelectedIndex = -1
                Next
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Packs the per-bit combos into the byte cached for a CONFIG register. SENSE uses
    ''' 0x10E0/0x10E2/0x10E3, MASK 0x10C0/0x10C2/0x10C3 (five: 0x10C1), PRIO 0x171/0x172/0x173 and
    ''' FAULT 0x10C4..0x10C6. The value is only cached; btnWriteCONFIG_Click sends it.
    ''' </summary>
    Private Sub cboRegCONFIG_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        Dim RegWreg As Integer
        Dim comboX As ComboBox
        ReDim wordTemp(0)

        comboX = CType(sender, ComboBox)

        If comboX.Name.Contains("SENSE") Then
            If comboX.Name.Contains("one") Then RegWreg = &H10E0
            If comboX.Name.Contains("three") Then RegWreg = &H10E2
            If comboX.Name.Contains("four") Then RegWreg = &H10E3

        ElseIf comboX.Name.Contains("MASK") Then
            If comboX.Name.Contains("one") Then RegWreg = &H10C0
            If comboX.Name.Contains("three") Then RegWreg = &H10C2
            If comboX.Name.Contains("four") Then RegWreg = &H10C3
            If comboX.Name.Contains("five") Then RegWreg = &H10C1

        ElseIf comboX.Name.Contains("PRIO") Then
            If comboX.Name.Contains("one") Then RegWreg = &H171
            If comboX.Name.Contains("three") Then RegWreg = &H172
            If comboX.Name.Contains("four") Then RegWreg = &H173
            If comboX.Name.Contains("five") Then RegWreg = &H18B

        ElseIf comboX.Name.Contains("FAULT") Then
            If comboX.Name.Contains("one") Then RegWreg = &H10C4
            If comboX.Name.Contains("three") Then RegWreg = &H10C5
            If comboX.Name.Contains("four") Then RegWreg = &H10C6
        Else
        End If

        ' Group five is packed by hand. Its PRIO is split across two registers: combo 1 → bit 7 of
        ' 0x18E, combo 0 → bit 0 of 0x18B, and each register is rebuilt whole with its other bits
        ' 0. Its MASK uses combos 0 and 1 at bits 0 and 1 of 0x10C1, so MASK_1 = 1 and MASK_0 = 0
        ' gives 0x02.
        If comboX.Name.Contains("five") Then
            If comboX.Name.Contains("PRIO") Then
                RegWreg = &H18E
                wordTemp(0) = 0
                ' 1 << 7 is 0x80, the bit that the display side shifts back down by 6 to bit 1.
                If CType(getControlFromName(Me, "cboEVENTfive_PRIO_1"), ComboBox).SelectedIndex = 1 Then wordTemp(0) = 1 << 7
                RegVal2D(RegWreg, 0) = wordTemp(0)

                RegWreg = &H18B
                wordTemp(0) = 0
                If CType(getControlFromName(Me, "cboEVENTfive_PRIO_0"), ComboBox).SelectedIndex = 1 Then wordTemp(0) = 1 << 0
                RegVal2D(RegWreg, 0) = wordTemp(0)
            Else
                wordTemp(0) = 0
                If CType(getControlFromName(Me, "cboEVENTfive_MASK_1"), ComboBox).SelectedIndex = 1 Then wordTemp(0) = wordTemp(0) Or (1 << 1)
                If CType(getControlFromName(Me, "cboEVENTfive_MASK_0"), ComboBox).SelectedIndex = 1 Then wordTemp(0) = wordTemp(0) Or (1 << 0)
                RegVal2D(RegWreg, 0) = wordTemp(0)
            End If
        Else
            wordTemp = ValueSetRegCONFIG(comboX)
            RegVal2D(RegWreg, 0) = wordTemp(0)
        End If
    End Sub

    ''' <summary>
    ''' Sets bit i when combo cboEVENT&lt;which&gt;&lt;i&gt; is at index 1; index 0 or -1 leaves the
    ''' bit clear. For example, combos 1 and 7 at index 1 give 2 + 128 = 130 (0x82).
    ''' </summary>
    Private Function ValueSetRegCONFIG(ByVal myctrl As Control) As Object
        Dim databyte(0) As Byte
        Dim bitsum As Byte
        Dim which As String

        bitsum = 0
        which = ""
        If myctrl.Name.Contains("SENSE") Then
            If myctrl.Name.Contains("one") Then which = "one_SENSE_"
            If myctrl.Name.Contains("three") Then which = "three_SENSE_"
            If myctrl.Name.Contains("four") Then which = "four_SENSE_"

        ElseIf myctrl.Name.Contains("MASK") Then
            If myctrl.Name.Contains("one") Then which = "one_MASK_"
            If myctrl.Name.Contains("three") Then which = "three_MASK_"
            If myctrl.Name.Contains("four") Then which = "four_MASK_"

        ElseIf myctrl.Name.Contains("PRIO") Then
            If myctrl.Name.Contains("one") Then which = "one_PRIO_"
            If myctrl.Name.Contains("three") Then which = "three_PRIO_"
            If myctrl.Name.Contains("four") Then which = "four_PRIO_"

        ElseIf myctrl.Name.Contains("FAULT") Then
            If myctrl.Name.Contains("one") Then which = "one_FAULT_"
            If myctrl.Name.Contains("three") Then which = "three_FAULT_"
            If myctrl.Name.Contains("four") Then which = "four_FAULT_"
        Else
        End If

        For i As Integer = 0 To 7
            If CType(getControlFromName(Me, "cboEVENT" + which + CStr(i)), ComboBox).SelectedIndex = 1 Then
                bitsum = CType(bitsum Or 2 ^ i, Byte)
            End If
        Next

        databyte(0) = bitsum
        Return databyte

    End Function

    ''' <summary>
    ''' Writes the cached CONFIG byte, using the button's index as the register address, over SPMI
    ''' or I2C.
    ''' </summary>
    Public Sub btnWriteCONFIG_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim btnX As Button
        Dim databyte(0) As Integer
        Dim RegWreg As Integer

        btnX = CType(sender, Button)
        index = getControlIndex(CType(sender, Button))
        RegWreg = index
        databyte(0) = RegVal2D(RegWreg, 0)

        If (cboInterfaceSel.SelectedIndex > 0) Then
            doSPMI.CMD_ext_reg_write_long(SPMIaddress, RegWreg, databyte, 0, 0, 0)
        Else
            WriteI2C(I2Caddress, 0, 0, RegWreg, 0, databyte(0), False, False, False, False, False, 0, 30, False, False)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reads one CONFIG register at the button's index; on I2C it caches the byte and redraws, on
    ''' SPMI it only issues the request.
    ''' </summary>
    Public Sub btnReadCONFIG_Click(sender As Object, e As System.EventArgs)
        Dim index As Integer
        Dim btnX As Button
        Dim databyte As Byte()
        Dim RegWreg As Integer

        btnX = CType(sender, Button)
        index = getControlIndex(CType(sender, Button))
        RegWreg = index

        If (cboInterfaceSel.SelectedIndex > 0) Then
            btnX = CType(sender, Button)
            btnX.Enabled = False
            ReadRegClicked = RegWreg
            ReadRegClicked_bytes = 1

            doSPMI.CMD_ext_reg_read_long(SPMIaddress, RegWreg, 0, 0, 0, 0)

        Else
            databyte = CType(ReadI2C(I2Caddress, 0, index, False, 1, False, False, False), Byte())
            RegVal2D(index, 0) = databyte(0)
            UpdateDisplay_RegCONFIG(databyte, index)
        End If
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Reverses the address map of cboRegCONFIG_SelectedIndexChanged, choosing the group box and
    ''' the combo name prefix to refresh.
    ''' </summary>
    Public Sub UpdateDisplay_RegCONFIG(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim databyte() As Byte
        Dim bytevalue As Byte
        Dim which_cbo As String


        databyte = data_bytes

        which_cbo = ""
        If index = &H10E0 Or index = &H10C0 Or index = &H171 Or index = &H10C4 Then
            If index = &H10E0 Then which_cbo = "one_SENSE_"
            If index = &H10C0 Then which_cbo = "one_MASK_"
            If index = &H171 Then which_cbo = "one_PRIO_"
            If index = &H10C4 Then which_cbo = "one_FAULT_"
            ProcessControlsRecrurseCONFIG(gboxEVENT1, databyte, which_cbo)

        ElseIf index = &H10E2 Or index = &H10C2 Or index = &H172 Or index = &H10C5 Then
            If index = &H10E2 Then which_cbo = "three_SENSE_"
            If index = &H10C2 Then which_cbo = "three_MASK_"
            If index = &H172 Then which_cbo = "three_PRIO_"
            If index = &H10C5 Then which_cbo = "three_FAULT_"
            ProcessControlsRecrurseCONFIG(gboxEVENT3, databyte, which_cbo)

        ElseIf index = &H10E3 Or index = &H10C3 Or index = &H173 Or index = &H10C6 Then
            If index = &H10E3 Then which_cbo = "four_SENSE_"
            If index = &H10C3 Then which_cbo = "four_MASK_"
            If index = &H173 Then which_cbo = "four_PRIO_"
            If index = &H10C6 Then which_cbo = "four_FAULT_"
            ProcessControlsRecrurseCONFIG(gboxEVENT4, databyte, which_cbo)

        ElseIf index = &H10C1 Or index = &H18B Or index = &H18E Then
            If index = &H10C1 Then
                which_cbo = "five_MASK_"
                ProcessControlsRecrurseCONFIG(gboxEVENT5, databyte, which_cbo)

            Else
                ' The two group-five PRIO bits live in different registers, so the byte just read
                ' is merged with the cached value of its partner. Bit 0 comes from bit 0 of 0x18B,
                ' and bit 1 from bit 7 of 0x18E shifted right by 6. For example, reading 0x18B =
                ' 0x01 with 0x18E cached as 0x80 gives 0x01 Or 0x02 = 0x03, setting both combos to
                ' index 1.
                which_cbo = "five_PRIO_"
                Dim temp() As Byte : ReDim temp(0)
                If index = &H18B Then temp(0) = CType((databyte(0) And &H1) Or ((RegVal2D(&H18E, 0) And &H80) >> 6), Byte)
                If index = &H18E Then temp(0) = CType(((databyte(0) And &H80) >> 6) Or (RegVal2D(&H18B, 0) And &H1), Byte)
                ProcessControlsRecrurseCONFIG(gboxEVENT5, temp, which_cbo)
            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Sets each matching per-bit combo to 0 or 1 from its bit. The quickset combo would match the
    ''' prefix too (cboEVENTone_MASK_quickset contains cboEVENTone_MASK_), so it is excluded by
    ''' name. Assigning SelectedIndex raises SelectedIndexChanged on each combo changed.
    ''' </summary>
    Private Sub ProcessControlsRecrurseCONFIG(ByVal ctrlContainer As Control, ByVal data_bytes As Byte(), ByVal which_cbo As String)
        Dim databyte() As Byte
        Dim thisCbo As ComboBox
        Dim index As Integer
        Dim bitsum As Byte

        databyte = data_bytes

        For Each controlX As Control In ctrlContainer.Controls
            If TypeOf controlX Is ComboBox Then
                thisCbo = CType(controlX, ComboBox)
                If thisCbo.Name.Contains("cboEVENT" + which_cbo) AndAlso Not thisCbo.Name.Contains("_quickset") Then
                    index = getControlIndex(thisCbo)
                    ' As in the button walks, the combo index must be 0..7 or the Byte conversion
                    ' overflows.
                    bitsum = CType(2 ^ index, Byte)

                    If (databyte(0) And bitsum) = 0 Then
                        thisCbo.SelectedIndex = 0
                    ElseIf (databyte(0) And bitsum) = bitsum Then
                        thisCbo.SelectedIndex = 1
                    Else
                        ' will never happen
                    End If
                End If
            End If
            If (controlX.HasChildren) Then
                'recursive call 
                ProcessControlsRecrurseCONFIG(controlX, databyte, which_cbo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Delegates the whole register write-out to WriteAllReg.
    ''' </summary>
    Private Sub btnWriteAll_Click(sender As Object, e As System.EventArgs) Handles btnWriteAllReg.Click
        WriteAllReg()
    End Sub

End Class
