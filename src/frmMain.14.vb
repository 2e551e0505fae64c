' Handles main-form events that locate the device on the I2C bus, drive its EEPROM control
' register at 0xFF, and edit the BUCK1 to BUCK6 active and sleep voltage registers. For each BUCK
' register, a track bar, a numeric box and mode combos are kept in step. The numeric and combo
' handlers pack the controls into one byte with ValueSetRegVoBUCK and cache it in RegVal2D. That
' byte reaches the device either at once, through an auto-write check box, or later, through the
' Write buttons. Read buttons do the reverse with UpdateDisplay_RegVoBUCK, raising the shared
' preventTrkBar flag while the controls change so the handlers they trigger do not write back.
Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Convert
Imports isilhid.HIDmicro
Imports RAA215300.modHID
Imports RAA215300.modGeneric
Imports RAA215300.modGlobal
Imports RAA215300.modGlobalSub
Imports RAA215300.modFWUpdate
Imports RAA215300.modSupport
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans 7-bit addresses 0 to 127, issuing a one-byte write through the HID bridge at each.
    ''' Only when that call returns False does it read register 0xF8 at the address. A nonzero byte
    ''' there leads to a two-byte read starting at 0x1E, whose bytes set the main and RTC address
    ''' combo boxes. The first address that passes both checks ends the scan and the handler.
    ''' </summary>
    Sub btnFindI2Caddr_Click(sender As Object, e As EventArgs) Handles btnFindI2Caddr.Click
        Dim countadj As Byte
        Dim cmd As Byte
        Dim I2Cretcount As Integer
        Dim dataoutarray() As Integer = New Integer(0) {}
        Dim datainarray() As Integer = New Integer(0) {}
        Dim SentI2C As Integer = &HF8
        Dim rcvI2C() As Integer = New Integer(0) {0}
        Dim readbytes As Byte = 1
        Dim rcvArray(readbytes - 1) As Integer
        rcvArray(0) = &HF8
        Dim databytes As Byte = 1
        Dim sentArray(databytes - 1) As Integer
        sentArray(0) = 0
        Dim count As Integer
        Dim datainByte() As Byte
        SPMIaddrfindClicked = False
        Try
            If (1 = 1) Then
                For count = 0 To 127
                    countadj = CByte(count)
                    'add write bit (bit 0 = 0 write)
                    cmd = CByte(countadj * 2 Or 0)
                    Status = HID.isilhid_writeI2C(cmd, databytes, readbytes, sentArray, rcvArray, False)
                    I2Cretcount = rcvArray(0)
                    ' Every scanned address is handed to listboxobject together with the call
                    ' result and the byte left in rcvArray, before the result is tested.
                    listboxobject.setvalues(Status, I2Cretcount, sentArray(0), 0, SPIaddress, countadj, CInt(cboInterfaceSel.SelectedIndex))

                    If Status = False Then
                        datainByte = ReadI2C(CByte(count), 0, &HF8, False, 1, False, False, False)  'get read only 1 byte
                        ' A zero byte from register 0xF8 counts as no device and the loop moves
                        ' on; any nonzero byte triggers the address read.
                        If datainByte(0) Then
                            datainByte = ReadI2C(CByte(count), 0, &H1E, False, 2, False, False, False) 'get read 2 bytes
                            If datainByte(0) = 0 Then
                                Me.cboDeviceAddr0.SelectedIndex = datainByte(0)
                            End If
                            ' Each read byte is used directly as a combo index, so a value above
                            ' 0x7F is clamped to 0x7F after a warning; e.g. 0x85 selects index
                            ' 0x7F.
                            If datainByte(0) > &H7F Then
                                MsgBox("Main I2C Slave Address read exceeds allowable range." & vbNewLine & vbNewLine &
                                        "Limiting to 0x7F setting")
                            End If
                            Me.cboDeviceAddr0.SelectedIndex = IIf(datainByte(0) <= &H7F, datainByte(0), &H7F)
                            If datainByte(1) > &H7F Then
                                MsgBox("RTC I2C Slave Address read exceeds allowable range." & vbNewLine & vbNewLine &
                                        "Limiting to 0x7F setting")
                            End If
                            Me.cboDeviceAddr1.SelectedIndex = IIf(datainByte(1) <= &H7F, datainByte(1), &H7F)

                            ' I2Caddress and I2CRTCaddress are copied from I2CaddrSel and
                            ' I2CRTCaddrSel right after the combos are set, so the found addresses
                            ' arrive only if those values follow the combo selections.
                            I2Caddress = I2CaddrSel
                            I2CRTCaddress = I2CRTCaddrSel
                            If Not preventMsgBox Then MsgBox("I2C Main Slave address: " & hexpad(I2Caddress, 8) & vbNewLine & vbNewLine & "I2C RTC Slave address: " & hexpad(I2CRTCaddress, 8))
                            Exit Sub
                        End If
                    Else
                    End If

                Next count
                If Status = 1 Then
                    If Not preventMsgBox Then MsgBox("RAA215300 I2C slave address Not found." & vbNewLine & vbNewLine & "Verify IC And interface connections.")
                End If
            End If
        Catch ex As Exception
            ' The exception is reported in a message box and then rethrown to whatever raised the
            ' click.
            MsgBox("btnFindI2Caddr exception")
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the EEPROM control byte from scratch on every event. Item 0 adds 8, item 1 adds 4
    ''' and item 2 adds 2; further items add nothing, so bit 0 is never set here. For example, items
    ''' 0 and 2 checked give 0x0A. The result is only cached in RegVal2D at 0xFF; btnCNTLBYTE_Click
    ''' is what sends it.
    ''' </summary>
    Private Sub chkListBoxEEwrite_SelectedIndexChanged(sender As Object, e As EventArgs) Handles chkListBoxEEwrite.SelectedValueChanged, chkListBoxEEwrite.ItemCheck
        Dim cntlbyte As Byte = 0
        ' ItemCheck is raised before the list records the new state, so the changing item uses NewValue.
        Dim ice As ItemCheckEventArgs = TryCast(e, ItemCheckEventArgs)
        For selectedIndex As Integer = 0 To chkListBoxEEwrite.Items.Count - 1
            Dim isChecked As Boolean = chkListBoxEEwrite.GetItemChecked(selectedIndex)
            If ice IsNot Nothing AndAlso ice.Index = selectedIndex Then isChecked = (ice.NewValue <> CheckState.Unchecked)
            If Not isChecked Then Continue For
            If selectedIndex = 0 Then cntlbyte += 8
            If selectedIndex = 1 Then cntlbyte += 4
            If selectedIndex = 2 Then cntlbyte += 2
        Next
        RegVal2D(&HFF, 0) = cntlbyte
    End Sub

    ''' <summary>
    ''' Index 0 sends the cached control byte with bit 0 forced on and pauses with Sleep(20); e.g. a
    ''' cached 0x0A goes out as 0x0B. Any other index sends the cached byte unchanged and pauses for
    ''' myEEdelay. It refuses when no box is checked, so that path never writes zero.
    ''' </summary>
    Private Sub btnCNTLBYTE_Click(sender As Object, e As EventArgs) Handles btnCNTLBYTE1.Click, btnCNTLBYTE0.Click
        Dim index As Integer = getControlIndex(sender)
        Dim sentArray() As Integer = New Integer(0) {}
        Dim rcvArray() As Integer = New Integer(0) {}
        Dim sendValue As Integer
        If index = 0 Then 'memory load
            sendValue = RegVal2D(&HFF, 0) Or &H1 'reload EE and regs
            WriteI2C(I2Caddress, I2CWPaddress, 0, &HFF, 0, sendValue, False, False, False, False, False, 0, 30, False, False)
            Sleep(20)
        Else
            If RegVal2D(&HFF, 0) Then
                WriteI2C(I2Caddress, I2CWPaddress, 0, &HFF, 0, RegVal2D(&HFF, 0), False, False, False, False, False, 0, 30, False, False)
                Sleep(myEEdelay)
            Else
                MsgBox("Nothing selected")
            End If
        End If
    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, writes a fixed value to register 0xFF, ignoring the check-box
    ''' byte: 0x01 for index 0 and 0x02 otherwise. A No answer sends nothing, and the longer
    ''' myEEdelay pause follows only the 0x02 write.
    ''' </summary>
    Private Sub btnCtrlEE_Click(sender As Object, e As EventArgs) Handles btnCtrlEE1.Click, btnCtrlEE0.Click
        Dim index As Integer = getControlIndex(sender)
        If index = 0 Then 'memory load
            Dim ret As Integer
            ret = myMsgBox("Confirm EEPROM recall and register reload?", "Elmerex", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If ret = MsgBoxResult.Yes Then
                WriteI2C(I2Caddress, I2CWPaddress, 0, &HFF, 0, &H1, False, False, False, False, False, 0, 30, False, False)  'reload EE and regs
                Sleep(20)
            Else
            End If

        Else
            Dim ret As Integer
            ret = myMsgBox("Confirm EEPROM programming?", "Elmerex", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If ret = MsgBoxResult.Yes Then
                WriteI2C(I2Caddress, I2CWPaddress, 0, &HFF, 0, &H2, False, False, False, False, False, 0, 30, False, False)
                Sleep(myEEdelay)
            Else
            End If
        End If
    End Sub
    ''' <summary>
    ''' ValueChanged is wired to all twelve track bars but takes no action; syncing is done by the
    ''' Scroll handler and the numeric handler.
    ''' </summary>
    Private Sub trkBarBUCK_ValueChanged(sender As Object, e As EventArgs) Handles trkBarVoActive_BUCK1.ValueChanged, trkBarVoSleep_BUCK1.ValueChanged, trkBarVoSleep_BUCK2.ValueChanged, trkBarVoActive_BUCK2.ValueChanged, trkBarVoSleep_BUCK3.ValueChanged, trkBarVoActive_BUCK3.ValueChanged, trkBarVoSleep_BUCK4.ValueChanged, trkBarVoActive_BUCK4.ValueChanged, trkBarVoSleep_BUCK5.ValueChanged, trkBarVoActive_BUCK5.ValueChanged, trkBarVoSleep_BUCK6.ValueChanged, trkBarVoActive_BUCK6.ValueChanged
    End Sub
    ''' <summary>
    ''' Runs when the user moves a BUCK track bar; the name suffix picks the paired numeric box, and
    ''' Sleep bars set helper. Copying the bar value into that box raises NumUpDnBUCK_ValueChanged
    ''' when the value differs. That handler recomputes, caches and may write the register byte, and
    ''' Calc_VoBUCK then runs again here.
    ''' </summary>
    Private Sub trkBarBUCK_Scroll(sender As Object, e As EventArgs) Handles trkBarVoActive_BUCK1.Scroll, trkBarVoSleep_BUCK1.Scroll, trkBarVoSleep_BUCK2.Scroll, trkBarVoActive_BUCK2.Scroll, trkBarVoSleep_BUCK3.Scroll, trkBarVoActive_BUCK3.Scroll, trkBarVoSleep_BUCK4.Scroll, trkBarVoActive_BUCK4.Scroll, trkBarVoSleep_BUCK5.Scroll, trkBarVoActive_BUCK5.Scroll, trkBarVoSleep_BUCK6.Scroll, trkBarVoActive_BUCK6.Scroll
        Dim item As Integer
        ReDim wordTemp(0)
        Dim myNUD As String = ""
        Dim helper As Boolean = False

        Dim index As Integer = getControlIndex(DirectCast(sender, TrackBar))
        Dim mycontrol As TrackBar = CType(sender, TrackBar)
        If mycontrol.Name.Contains("Active_BUCK1") Then item = 33 : myNUD = "numUpDnVoActive_BUCK1"
        If mycontrol.Name.Contains("Sleep_BUCK1") Then item = 34 : myNUD = "numUpDnVoSleep_BUCK1" : helper = True
        If mycontrol.Name.Contains("Active_BUCK2") Then item = 40 : myNUD = "numUpDnVoActive_BUCK2"
        If mycontrol.Name.Contains("Sleep_BUCK2") Then item = 41 : myNUD = "numUpDnVoSleep_BUCK2" : helper = True
        If mycontrol.Name.Contains("Active_BUCK3") Then item = 47 : myNUD = "numUpDnVoActive_BUCK3"
        If mycontrol.Name.Contains("Sleep_BUCK3") Then item = 48 : myNUD = "numUpDnVoSleep_BUCK3" : helper = True
        If mycontrol.Name.Contains("Active_BUCK4") Then item = 54 : myNUD = "numUpDnVoActive_BUCK4"
        If mycontrol.Name.Contains("Sleep_BUCK4") Then item = 55 : myNUD = "numUpDnVoSleep_BUCK4" : helper = True
        If mycontrol.Name.Contains("Active_BUCK5") Then item = 61 : myNUD = "numUpDnVoActive_BUCK5"
        If mycontrol.Name.Contains("Sleep_BUCK5") Then item = 62 : myNUD = "numUpDnVoSleep_BUCK5" : helper = True
        If mycontrol.Name.Contains("Active_BUCK6") Then item = 68 : myNUD = "numUpDnVoActive_BUCK6"
        If mycontrol.Name.Contains("Sleep_BUCK6") Then item = 69 : myNUD = "numUpDnVoSleep_BUCK6" : helper = True


        Dim IsUpdated As Boolean = False
#Disable Warning BC42016
        ' The first assignment keeps the bar within its Maximum. The second moves the bar to
        ' Maximum when the paired numeric box holds more than the bar allows, and otherwise leaves
        ' it as is.
        CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value = IIf(CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value > CType(getControlFromName(Me, mycontrol.Name), TrackBar).Maximum, CType(getControlFromName(Me, mycontrol.Name), TrackBar).Maximum, CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value)
        CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value = IIf(CType(getControlFromName(Me, myNUD), NumericUpDown).Value > CType(getControlFromName(Me, mycontrol.Name), TrackBar).Maximum, CType(getControlFromName(Me, mycontrol.Name), TrackBar).Maximum, CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value)
#Enable Warning BC42016

        ' Clearing preventTrkBar here lets the numeric handler triggered on the next line cache
        ' the new register byte and, with auto-write on, send it.
        preventTrkBar = False
        CType(getControlFromName(Me, myNUD), NumericUpDown).Value = CType(getControlFromName(Me, mycontrol.Name), TrackBar).Value
        Calc_VoBUCK(index, helper)
    End Sub

    ''' <summary>
    ''' Central sync path for the twelve BUCK numeric boxes. It clamps the box to its track bar's
    ''' Maximum, moves the bar to match and recalculates via Calc_VoBUCK. It then packs the whole
    ''' register with ValueSetRegVoBUCK and caches it at RegVal2D(myAddr, 0). The Active or Sleep
    ''' auto-write check box decides whether the byte is also sent over I2C.
    ''' </summary>
    Private Sub NumUpDnBUCK_ValueChanged(sender As Object, e As EventArgs) Handles numUpDnVoActive_BUCK1.ValueChanged, numUpDnVoSleep_BUCK1.ValueChanged, numUpDnVoSleep_BUCK2.ValueChanged, numUpDnVoActive_BUCK2.ValueChanged, numUpDnVoSleep_BUCK3.ValueChanged, numUpDnVoActive_BUCK3.ValueChanged, numUpDnVoSleep_BUCK4.ValueChanged, numUpDnVoActive_BUCK4.ValueChanged, numUpDnVoSleep_BUCK5.ValueChanged, numUpDnVoActive_BUCK5.ValueChanged, numUpDnVoSleep_BUCK6.ValueChanged, numUpDnVoActive_BUCK6.ValueChanged
        ReDim wordTemp(0)
        Dim myAddr As Integer
        Dim myTrkBar As String = ""
        Dim helper As Boolean = False
        Dim myAWlbl As String = "Active_BUCK"
        Dim index As Integer = getControlIndex(DirectCast(sender, NumericUpDown))
        Dim mycontrol As NumericUpDown = CType(sender, NumericUpDown)

        If mycontrol.Name.Contains("Active_BUCK1") Then myAddr = 33 : myTrkBar = "trkBarVoActive_BUCK1"
        If mycontrol.Name.Contains("Sleep_BUCK1") Then myAddr = 34 : myTrkBar = "trkBarVoSleep_BUCK1" : helper = True
        If mycontrol.Name.Contains("Active_BUCK2") Then myAddr = 40 : myTrkBar = "trkBarVoActive_BUCK2"
        If mycontrol.Name.Contains("Sleep_BUCK2") Then myAddr = 41 : myTrkBar = "trkBarVoSleep_BUCK2" : helper = True
        If mycontrol.Name.Contains("Active_BUCK3") Then myAddr = 47 : myTrkBar = "trkBarVoActive_BUCK3"
        If mycontrol.Name.Contains("Sleep_BUCK3") Then myAddr = 48 : myTrkBar = "trkBarVoSleep_BUCK3" : helper = True
        If mycontrol.Name.Contains("Active_BUCK4") Then myAddr = 54 : myTrkBar = "trkBarVoActive_BUCK4"
        If mycontrol.Name.Contains("Sleep_BUCK4") Then myAddr = 55 : myTrkBar = "trkBarVoSleep_BUCK4" : helper = True
        If mycontrol.Name.Contains("Active_BUCK5") Then myAddr = 61 : myTrkBar = "trkBarVoActive_BUCK5"
        If mycontrol.Name.Contains("Sleep_BUCK5") Then myAddr = 62 : myTrkBar = "trkBarVoSleep_BUCK5" : helper = True
        If mycontrol.Name.Contains("Active_BUCK6") Then myAddr = 68 : myTrkBar = "trkBarVoActive_BUCK6"
        If mycontrol.Name.Contains("Sleep_BUCK6") Then myAddr = 69 : myTrkBar = "trkBarVoSleep_BUCK6" : helper = True
        If helper Then myAWlbl = "Sleep_BUCK"
        '------------------------------------------------------------------------------------------------------------------
#Disable Warning BC42016
        CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value = CDec((IIf(Not IsNumeric(CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value), 0, CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value)))
#Enable Warning BC42016
        ' Clamping before the bar assignment keeps the bar Value in range. Assigning a bar Value
        ' in code does not raise Scroll, so this does not loop back into trkBarBUCK_Scroll.
        CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value = IIf(CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value > CType(getControlFromName(Me, myTrkBar), TrackBar).Maximum, CType(getControlFromName(Me, myTrkBar), TrackBar).Maximum, CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value)
        CType(getControlFromName(Me, myTrkBar), TrackBar).Value = Val(CType(getControlFromName(Me, mycontrol.Name), NumericUpDown).Value)
        Calc_VoBUCK(index, helper)
        'The register is written to the target only when the matching auto-write check box is checked.
        Dim IsUpdated As Boolean = False
        Dim RegData(0) As Integer
        ReDim wordTemp(0)
        ' The BUCK index is appended to the check box name, so it must match the suffix of an
        ' existing auto-write check box for the lookup to succeed.
        If Not helper AndAlso CType(getControlFromName(Me, "chkAutoWrite_VoActive_BUCK" & index), CheckBox).CheckState = CheckState.Checked Then
            IsUpdated = True
        ElseIf helper AndAlso CType(getControlFromName(Me, "chkAutoWrite_VoSleep_BUCK" & index), CheckBox).CheckState = CheckState.Checked Then
            IsUpdated = True
        Else
            ' Both check boxes are not checked.
        End If

        ' btnReadVoBUCK_Click sets preventTrkBar while it fills the controls, so values arriving
        ' from a read neither replace the cache here nor echo a write to the device.
        If preventTrkBar = False Then
            wordTemp = CType(ValueSetRegVoBUCK(mycontrol), Byte())
            RegVal2D(myAddr, 0) = wordTemp(0)
            If IsUpdated Then WriteI2C(I2Caddress, 0, 0, myAddr, 0, RegVal2D(myAddr, 0), False, False, False, False, False, 0, 30, False, False)
        Else
            'controller is in update/change mode, after preventTrkBar changes, flag is enabled again
        End If
    End Sub

#Disable Warning BC42105 ' Function doesn't return a value on all code paths. Are you missing a 'Return' keyword?
    ''' <summary>
    ''' Mode and BUCK6 option combos only refresh the cached byte in RegVal2D; no I2C write is made
    ''' here, even with auto-write checked. The three BUCK6 option combos resolve to 68 or 69
    ''' because their names contain Active_BUCK6 or Sleep_BUCK6. Unlike the numeric handler, this
    ''' one also runs during read-back, but btnReadVoBUCK_Click overwrites the cache with the read
    ''' byte afterwards.
    ''' </summary>
    Private Sub cboRegVoBUCK_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoModeSleep_BUCK1.SelectedIndexChanged, cboVoModeActive_BUCK1.SelectedIndexChanged, cboVoModeSleep_BUCK2.SelectedIndexChanged, cboVoModeActive_BUCK2.SelectedIndexChanged, cboVoModeSleep_BUCK3.SelectedIndexChanged, cboVoModeActive_BUCK3.SelectedIndexChanged, cboVoModeSleep_BUCK4.SelectedIndexChanged, cboVoModeActive_BUCK4.SelectedIndexChanged, cboVoModeSleep_BUCK5.SelectedIndexChanged, cboVoModeActive_BUCK5.SelectedIndexChanged, cboVoModeSleep_BUCK6.SelectedIndexChanged, cboVoModeActive_BUCK6.SelectedIndexChanged, cboVoVTTREFenActive_BUCK6.SelectedIndexChanged, cboVoLinkActive_BUCK6.SelectedIndexChanged, cboVoEnPDVTTRefSleep_BUCK6.SelectedIndexChanged
        ReDim wordTemp(0)
        Dim index As Integer
        '
        Dim mycontrol As ComboBox = CType(sender, ComboBox)
        If mycontrol.Name.Contains("Active_BUCK1") Then index = 33
        If mycontrol.Name.Contains("Sleep_BUCK1") Then index = 34
        If mycontrol.Name.Contains("Active_BUCK2") Then index = 40
        If mycontrol.Name.Contains("Sleep_BUCK2") Then index = 41
        If mycontrol.Name.Contains("Active_BUCK3") Then index = 47
        If mycontrol.Name.Contains("Sleep_BUCK3") Then index = 48
        If mycontrol.Name.Contains("Active_BUCK4") Then index = 54
        If mycontrol.Name.Contains("Sleep_BUCK4") Then index = 55
        If mycontrol.Name.Contains("Active_BUCK5") Then index = 61
        If mycontrol.Name.Contains("Sleep_BUCK5") Then index = 62
        If mycontrol.Name.Contains("Active_BUCK6") Then index = 68
        If mycontrol.Name.Contains("Sleep_BUCK6") Then index = 69
        '
        wordTemp = CType(ValueSetRegVoBUCK(mycontrol), Byte())
        RegVal2D(index, 0) = wordTemp(0)
        '-------------------------------------------------------------------

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths. Are you missing a 'Return' keyword?

    ''' <summary>
    ''' Packs one BUCK register byte from the current controls and returns it in a one-element Byte
    ''' array. The name suffix picks the control set and a layout number: BUCK1 to BUCK5 use their
    ''' BUCK number for both registers, while Active_BUCK6 uses 6 and Sleep_BUCK6 uses 7 because
    ''' those registers carry extra fields.
    ''' </summary>
    Private Function ValueSetRegVoBUCK(ByVal myctrl As Control)

        Dim item As Integer
        Dim wordTemp(0) As Byte
        Dim Temp As Byte
        Temp = 0
        Dim index As Integer
        Dim helper As String = ""

        If myctrl.Name.Contains("Active_BUCK1") Then helper = "Active_BUCK1" : index = 1
        If myctrl.Name.Contains("Sleep_BUCK1") Then helper = "Sleep_BUCK1" : index = 1
        If myctrl.Name.Contains("Active_BUCK2") Then helper = "Active_BUCK2" : index = 2
        If myctrl.Name.Contains("Sleep_BUCK2") Then helper = "Sleep_BUCK2" : index = 2
        If myctrl.Name.Contains("Active_BUCK3") Then helper = "Active_BUCK3" : index = 3
        If myctrl.Name.Contains("Sleep_BUCK3") Then helper = "Sleep_BUCK3" : index = 3
        If myctrl.Name.Contains("Active_BUCK4") Then helper = "Active_BUCK4" : index = 4
        If myctrl.Name.Contains("Sleep_BUCK4") Then helper = "Sleep_BUCK4" : index = 4
        If myctrl.Name.Contains("Active_BUCK5") Then helper = "Active_BUCK5" : index = 5
        If myctrl.Name.Contains("Sleep_BUCK5") Then helper = "Sleep_BUCK5" : index = 5
        If myctrl.Name.Contains("Active_BUCK6") Then helper = "Active_BUCK6" : index = 6
        If myctrl.Name.Contains("Sleep_BUCK6") Then helper = "Sleep_BUCK6" : index = 7

        ' BUCK1 to BUCK4 put the mode index in bits 4:5 and the numeric value in the low bits;
        ' e.g. mode 1 and value 9 give 0x10 Or 9 = 0x19.
        If index < 5 Then
            ' Outside engineering mode only mode indexes 0 and 1 are encoded, so a selected index
            ' of 2 or 3 leaves the mode bits zero.
            If isEngineeringMode = False Then
                For item = 0 To 1
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            Else
                For item = 0 To 3
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            End If
            ' The numeric value is ORed in unmasked, so it must fit below the mode field (0 to 15
            ' here, 0 to 7 for BUCK5) or it would change the mode bits.
            Temp = CType(getControlFromName(Me, "numUpDnVo" & helper), NumericUpDown).Value Or Temp

        ElseIf index = 5 Then
            ' BUCK5 places the mode one bit lower, in bits 3:4, leaving bits 0:2 for the value;
            ' e.g. mode 1 and value 5 give 0x08 Or 5 = 0x0D.
            If isEngineeringMode = False Then
                For item = 0 To 1
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H8) 'bit 3:4 of register
                Next
            Else
                For item = 0 To 3
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H8) 'bit 3:4 of register
                Next
            End If
            Temp = CType(getControlFromName(Me, "numUpDnVo" & helper), NumericUpDown).Value Or Temp
        ElseIf index = 6 Then
            ' Active BUCK6 adds link in bit 7 and VTTREF enable in bit 6, each set only when its
            ' combo index is 1. For example, link on, VTTREF off, mode 1 and value 3 give 0x80 Or
            ' 0x10 Or 3 = 0x93.
            If cboVoLinkActive_BUCK6.SelectedIndex = 1 Then Temp = CByte(Temp Or CInt(2 ^ 7)) 'show bit 7 of register as def:val::disabled:enabled
            If cboVoVTTREFenActive_BUCK6.SelectedIndex = 1 Then Temp = CByte(Temp Or CInt(2 ^ 6)) 'show bit 6 of register as def:val::disabled:enabled
            If isEngineeringMode = False Then
                For item = 0 To 1
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            Else
                For item = 0 To 3
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            End If
            Temp = CType(getControlFromName(Me, "numUpDnVo" & helper), NumericUpDown).Value Or Temp
        ElseIf index = 7 Then
            ' Sleep BUCK6 encodes all four EnPDVTTRef combo indexes into bits 6:7 whatever the
            ' engineering mode; e.g. index 2 gives 0x80.
            For item = 0 To 3
                If CType(getControlFromName(Me, "cboVoEnPDVTTRefSleep_BUCK6"), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H40) 'bit 6:7 of register
            Next
            If isEngineeringMode = False Then
                For item = 0 To 1
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            Else
                For item = 0 To 3
                    If CType(getControlFromName(Me, "cboVoMode" & helper), ComboBox).SelectedIndex = item Then Temp = CByte(Temp Or item * &H10) 'bit 4:5 of register
                Next
            End If
            Temp = CType(getControlFromName(Me, "numUpDnVo" & helper), NumericUpDown).Value Or Temp
        End If
        wordTemp(0) = Temp

        Return wordTemp
    End Function
    ''' <summary>
    ''' Sends the cached byte rather than reading the controls, so the numeric or combo handlers
    ''' must have refreshed the cache first. The value from getControlIndex is used directly as the
    ''' register address, so for these buttons it has to be the register number itself (33, 34, 40
    ''' and so on). While preventTrkBar is set the write is skipped, but the pause still happens.
    ''' </summary>
    Public Sub btnWriteVoBUCK_Click(sender As Object, e As EventArgs) Handles btnWrite33.Click, btnWrite34.Click, btnWrite41.Click, btnWrite40.Click, btnWrite48.Click, btnWrite47.Click, btnWrite55.Click, btnWrite54.Click, btnWrite62.Click, btnWrite61.Click, btnWrite69.Click, btnWrite68.Click
        Dim index As Integer = getControlIndex(sender)
        Dim addr As Integer
        addr = index
        Dim wordTemp(0) As Integer
        wordTemp(0) = RegVal2D(addr, 0)
        If Not preventTrkBar Then
            WriteI2C(I2Caddress, 0, 0, addr, 0, wordTemp(0), False, False, False, False, False, 0, 30, False, False)
        Else
        End If
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Reads one byte from the register and unpacks it into the controls with preventTrkBar raised,
    ''' so the change handlers fired by the update do not write back. The cache is set from the read
    ''' byte only after the flag is cleared, which also replaces whatever the combo handler cached
    ''' during the update.
    ''' </summary>
    Public Sub btnReadVoBUCK_Click(sender As Object, e As EventArgs) Handles btnRead33.Click, btnRead34.Click, btnRead41.Click, btnRead40.Click, btnRead48.Click, btnRead47.Click, btnRead55.Click, btnRead54.Click, btnRead62.Click, btnRead61.Click, btnRead69.Click, btnRead68.Click
        Dim datainByte() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim addr As Integer
        addr = index

        datainByte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        preventTrkBar = True
        UpdateDisplay_RegVoBUCK(datainByte, index)
        preventTrkBar = False
        RegVal2D(index, 0) = datainByte(0)
        Sleep(5)
    End Sub
    'When a register is read, update the controls that show the settings held in that register.
    Public Sub UpdateDisplay_RegVoBUCK(ByVal data_bytes As Byte(), ByVal index As Integer)
        Dim hbyte As Byte()
        hbyte = data_bytes
        Dim WorkingVAL As Byte = 0
        Dim mystr As String = ""

        'Select the controls that belong to the register that was read:
        If index = 33 Then mystr = "Active_BUCK1"
        If index = 34 Then mystr = "Sleep_BUCK1"
        If index = 40 Then mystr = "Active_BUCK2"
        If index = 41 Then mystr = "Sleep_BUCK2"
        If index = 47 Then mystr = "Active_BUCK3"
        If index = 48 Then mystr = "Sleep_BUCK3"
        If index = 54 Then mystr = "Active_BUCK4"
        If index = 55 Then mystr = "Sleep_BUCK4"
        If index = 61 Then mystr = "Active_BUCK5"
        If index = 62 Then mystr = "Sleep_BUCK5"
        If index = 68 Then mystr = "Active_BUCK6"
        If index = 69 Then mystr = "Sleep_BUCK6"
        '-------------------------
        If index < 56 Then
            ' Addresses 33 to 55 (BUCK1 to BUCK4) share one layout, with the mode in bits 4:5 and
            ' the value in bits 0:3; e.g. 0x19 gives mode 1 and value 9. Addresses outside the
            ' twelve BUCK registers fall through every branch and leave the controls untouched.
            WorkingVAL = CByte((hbyte(0) And &H30) >> 4)
            ' Outside engineering mode a mode above 1 is reported once and the combo keeps its
            ' previous selection, while the value field is still shown; e.g. 0x3A warns and sets
            ' the numeric box to 10.
            If isEngineeringMode = False Then
                For item As Integer = 0 To 1
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                    If WorkingVAL > 1 Then MsgBox("Reg0x" & hexpad(index, 8) & "::" & vbNewLine & "Mode setting read-back Is Not valid/reserved." & vbNewLine & vbNewLine & "Mode selection Not updated.") : Exit For
                Next
            Else
                For item As Integer = 0 To 3
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                Next
            End If
            WorkingVAL = CByte(hbyte(0) And &HF)
#Disable Warning BC42016
            ' Setting the numeric box raises NumUpDnBUCK_ValueChanged when the value differs. That
            ' moves the track bar and runs Calc_VoBUCK, while the write stays held off by
            ' preventTrkBar.
            CType(getControlFromName(Me, "numUpDnVo" & mystr), NumericUpDown).Value = IIf(WorkingVAL <= 15, WorkingVAL, 15)

        ElseIf index = 61 Or index = 62 Then
            ' BUCK5 registers 61 and 62 use mode bits 3:4 and a three-bit value in bits 0:2; e.g.
            ' 0x0D gives mode 1 and value 5.
            WorkingVAL = CByte((hbyte(0) And &H18) >> 3)
            If isEngineeringMode = False Then
                For item As Integer = 0 To 1
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 3:4 of register
                    If WorkingVAL > 1 Then MsgBox("Reg0x" & hexpad(index, 8) & "::" & vbNewLine & "Mode setting read-back is not valid/reserved." & vbNewLine & vbNewLine & "Mode selection not updated.") : Exit For
                Next
            Else
                For item As Integer = 0 To 3
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 3:4 of register
                Next
            End If
            WorkingVAL = CByte(hbyte(0) And &H7)
#Disable Warning BC42016
            CType(getControlFromName(Me, "numUpDnVo" & mystr), NumericUpDown).Value = IIf(WorkingVAL <= 7, WorkingVAL, 7)

        ElseIf index = 68 Then


            ' Register 68 adds single-bit link (bit 7) and VTTREF enable (bit 6) fields, shown as
            ' combo index 0 or 1; e.g. 0x93 gives link 1, VTTREF 0, mode 1 and value 3.
            WorkingVAL = CByte((hbyte(0) And &H80) >> 7)
            If WorkingVAL = 0 Then Me.cboVoLinkActive_BUCK6.SelectedIndex = 0
            If WorkingVAL = 1 Then Me.cboVoLinkActive_BUCK6.SelectedIndex = 1

            WorkingVAL = CByte((hbyte(0) And &H40) >> 6)
            If WorkingVAL = 0 Then Me.cboVoVTTREFenActive_BUCK6.SelectedIndex = 0
            If WorkingVAL = 1 Then Me.cboVoVTTREFenActive_BUCK6.SelectedIndex = 1

            WorkingVAL = CByte((hbyte(0) And &H30) >> 4)
            If isEngineeringMode = False Then
                For item As Integer = 0 To 1
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                    If WorkingVAL > 1 Then MsgBox("Reg0x" & hexpad(index, 8) & "::" & vbNewLine & "Mode setting read-back is not valid/reserved." & vbNewLine & vbNewLine & "Mode selection not updated.") : Exit For
                Next
            Else
                For item As Integer = 0 To 3
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                Next
            End If
            WorkingVAL = CByte(hbyte(0) And &HF)
#Disable Warning BC42016
            CType(getControlFromName(Me, "numUpDnVo" & mystr), NumericUpDown).Value = IIf(WorkingVAL <= 15, WorkingVAL, 15)

        ElseIf index = 69 Then
            'sleep register for BUCK6
            WorkingVAL = CByte((hbyte(0) And &HC0) >> 6)
            ' All four values of bits 6:7 map straight to EnPDVTTRef combo indexes, independent of
            ' engineering mode; e.g. 0x80 selects index 2.
            For item As Integer = 0 To 3
                If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoEnPDVTTRef" & mystr), ComboBox).SelectedIndex = item 'show bit 6:7 of register
            Next

            WorkingVAL = CByte((hbyte(0) And &H30) >> 4)
            If isEngineeringMode = False Then
                For item As Integer = 0 To 1
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                    If WorkingVAL > 1 Then MsgBox("Reg0x" & hexpad(index, 8) & "::" & vbNewLine & "Mode setting read-back is not valid/reserved." & vbNewLine & vbNewLine & "Mode selection not updated.") : Exit For
                Next
            Else
                For item As Integer = 0 To 3
                    If WorkingVAL = item Then CType(getControlFromName(Me, "cboVoMode" & mystr), ComboBox).SelectedIndex = item 'show bit 4:5 of register
                Next
            End If
            WorkingVAL = CByte(hbyte(0) And &HF)
#Disable Warning BC42016
            CType(getControlFromName(Me, "numUpDnVo" & mystr), NumericUpDown).Value = IIf(WorkingVAL <= 15, WorkingVAL, 15)
        Else
        End If
    End Sub
End Class
