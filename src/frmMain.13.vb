' Fills and refreshes the form's setup controls: the power-on and power-off combo boxes of six
' multi-purpose pins, the spread-spectrum amplitude list, and the enable, mask, event and fault
' combo boxes and status buttons. Most of these controls are found by a name substring during a
' recursive walk of the control tree. The interface handler switches the form between I2C and SPMI
' use: it sets the read/write timeout, the async mode and which group boxes are enabled. Address
' changes take two steps. cboDeviceAddr_SelectedIndexChanged must run first, because it stores the
' chosen address in I2CaddrSel or I2CRTCaddrSel and in RegVal2D row 30 or 31.
' btnWriteI2Caddr_Click then writes that row and updates the live address only when the shared
' status is 0.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the power-on and power-off combo boxes of pins 0 to 5, whose names are built from
    ''' the pin number. Each list is rebuilt according to the pin's function selection. When
    ''' UseDefault is False, the index is read before the Items.Clear calls below, because clearing
    ''' resets the selection to -1. It is then restored into the new list.
    ''' </summary>
    Private Sub MPIOPwrOnOff_Setup(ByVal UseDefault As Boolean)
        'Setup combobox values (used for all rev's/variants)
        For nGPIO = 0 To 5
            ' Each pin goes through exactly one of the branches below, which overwrite these
            ' values. A -1 is kept only when the user's previous selection was empty, and setting
            ' SelectedIndex to -1 just leaves the box blank.
            Dim defaultPwrOnIndex As Integer = -1
            Dim defaultPwrOffIndex As Integer = -1
            ' Pins 0, 1, 3 and 5 share a layout: their power-off list is always the millisecond
            ' delay list, and only the power-on list depends on the function.
            If nGPIO = 0 Or nGPIO = 1 Or nGPIO = 3 Or nGPIO = 5 Then
                'GPIO[0,1,3,5] pwr on/off setup
                If UseDefault = True Then
                    'use hardcoded default select values
                    If nGPIO = 0 Then
                        ' Pin 0 defaults to index 70, which shows "70ms" in the delay list. If the
                        ' pin's function is index 4, the same index lands on a "not used" entry of
                        ' the regulator list, since only indexes 0 to 10 are named.
                        defaultPwrOnIndex = 70
                        defaultPwrOffIndex = 0
                    ElseIf nGPIO = 1 Then
                        ' Pin 1 defaults to index 20, which is "20ms" in the delay list.
                        defaultPwrOnIndex = 20
                        defaultPwrOffIndex = 0
                    ElseIf nGPIO = 3 Then
                        defaultPwrOnIndex = 0
                        defaultPwrOffIndex = 0
                    Else
                        defaultPwrOnIndex = 0
                        defaultPwrOffIndex = 0
                    End If
                Else
                    'use the previous User selection
                    defaultPwrOnIndex = CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox).SelectedIndex
                    defaultPwrOffIndex = (CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox).SelectedIndex)
                End If

                ' Function index 4 turns the power-on list into a regulator source list: indexes 0
                ' to 9 name single rails and index 10 is the AND of all of them.
                If (CType(getControlFromName(Me, "cboFunction_MPIO" & nGPIO), ComboBox).SelectedIndex = 4) Then
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        .Items.Add("Buck1")
                        .Items.Add("Buck2")
                        .Items.Add("Buck3")
                        .Items.Add("Buck4")
                        .Items.Add("Buck5")
                        .Items.Add("Buck6")
                        .Items.Add("LDO1")
                        .Items.Add("LDO2")
                        .Items.Add("LDO3")
                        .Items.Add("VTTREF")
                        .Items.Add("'AND' of all regulators")
                        ' Adds 117 "not used" entries so the list always has 128 items, the same
                        ' count as the delay list. Any saved index from 0 to 127 can then be
                        ' restored without the ArgumentOutOfRangeException that SelectedIndex
                        ' throws for an out-of-range value.
                        For h = 11 To 127
                            .Items.Add("not used")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                        ' Widens the drop-down so the longest entry is readable.
                        .DropDownWidth = 125
                    End With
                Else
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        ' Builds "0ms" to "127ms", so the index equals the delay in milliseconds.
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                    End With
                End If
                ' For these pins the power-off list does not depend on the function selection.
                With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                    .Items.Clear()
                    For h = 0 To 127
                        .Items.Add(h & "ms")
                    Next

                    .SelectedIndex = defaultPwrOffIndex
                End With
            End If

            ' Pin 2 has three layouts: function 4 gives the regulator list for power-on, function
            ' 1 gives a clock frequency list for power-off, and every other function gives delay
            ' lists for both.
            If nGPIO = 2 Then
                'GPIO[2] pwr on/off setup
                If UseDefault = True Then
                    ' Pin 2 defaults to index 10. That is "10ms" in the delay list, or "'AND' of
                    ' all regulators" when the function is index 4.
                    defaultPwrOnIndex = 10
                    defaultPwrOffIndex = 0
                Else
                    'use the previous User selection
                    defaultPwrOnIndex = CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox).SelectedIndex
                    defaultPwrOffIndex = CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox).SelectedIndex
                End If

                ' The function combo is read again after the saved indexes are captured, so a
                ' saved index may be reapplied to a list of a different kind.
                If (CType(getControlFromName(Me, "cboFunction_MPIO" & nGPIO), ComboBox).SelectedIndex = 4) Then
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        .Items.Add("Buck1")
                        .Items.Add("Buck2")
                        .Items.Add("Buck3")
                        .Items.Add("Buck4")
                        .Items.Add("Buck5")
                        .Items.Add("Buck6")
                        .Items.Add("LDO1")
                        .Items.Add("LDO2")
                        .Items.Add("LDO3")
                        .Items.Add("VTTREF")
                        .Items.Add("'AND' of all regulators")
                        For h = 11 To 127
                            .Items.Add("not used")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                        .DropDownWidth = 125
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                ElseIf (CType(getControlFromName(Me, "cboFunction_MPIO" & nGPIO), ComboBox).SelectedIndex = 1) Then
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        ' Eight frequencies, each half the previous, from 32.768kHz at index 0
                        ' down to 256Hz at index 7.
                        .Items.Add("32.768kHz")
                        .Items.Add("16.384kHz")
                        .Items.Add("8.192kHz")
                        .Items.Add("4.096kHz")
                        .Items.Add("2.048kHz")
                        .Items.Add("1.024kHz")
                        .Items.Add("512Hz")
                        .Items.Add("256Hz")

                        ' Pads indexes 8 to 127 so the list keeps 128 entries, like the other
                        ' lists.
                        For h = 8 To 127
                            .Items.Add("not used")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                Else
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                End If
            End If

            ' Pin 4 is like pin 2, except that function 1 gives a power-of-two duration list for
            ' power-off instead of frequencies.
            If nGPIO = 4 Then
                'GPIO[4] pwr on/off setup
                If UseDefault = True Then
                    defaultPwrOnIndex = 0
                    defaultPwrOffIndex = 0
                Else
                    'use the previous User selection
                    defaultPwrOnIndex = CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox).SelectedIndex
                    defaultPwrOffIndex = (CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox).SelectedIndex)
                End If

                ' Same regulator layout as for the other pins when the function is index 4.
                If (CType(getControlFromName(Me, "cboFunction_MPIO" & nGPIO), ComboBox).SelectedIndex = 4) Then
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        .Items.Add("Buck1")
                        .Items.Add("Buck2")
                        .Items.Add("Buck3")
                        .Items.Add("Buck4")
                        .Items.Add("Buck5")
                        .Items.Add("Buck6")
                        .Items.Add("LDO1")
                        .Items.Add("LDO2")
                        .Items.Add("LDO3")
                        .Items.Add("VTTREF")
                        .Items.Add("'AND' of all regulators")
                        For h = 11 To 127
                            .Items.Add("not used")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                        .DropDownWidth = 125
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                ElseIf (CType(getControlFromName(Me, "cboFunction_MPIO" & nGPIO), ComboBox).SelectedIndex = 1) Then
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 15
                            ' Builds the entries from 2^h: h = 0 gives "1ms", h = 10 gives
                            ' "1024ms" and h = 15 gives "32768ms", so index h means 2 to the power
                            ' h milliseconds.
                            .Items.Add((2 ^ h) & "ms")
                        Next
                        ' Pads indexes 16 to 127 so the list keeps 128 entries.
                        For h = 16 To 127
                            .Items.Add("not used")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                Else
                    With CType(getControlFromName(Me, "cboPwrOn_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOnIndex
                    End With
                    With CType(getControlFromName(Me, "cboPwrOff_MPIO" & nGPIO), ComboBox)
                        .Items.Clear()
                        For h = 0 To 127
                            .Items.Add(h & "ms")
                        Next

                        .SelectedIndex = defaultPwrOffIndex
                    End With
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills cboSS_PWM_AM with one of two four-entry lists, chosen by the modulation mode. Both
    ''' lists have four entries, so a previous index from 0 to 3 stays valid when the mode changes.
    ''' </summary>
    Private Sub SpreadSpectrum_PWM_AM_Setup(ByVal UseDefault As Boolean)
        Dim defaultIndex As Integer = -1
        If UseDefault = True Then
            defaultIndex = 0
        Else
            'use the previous User selection
            defaultIndex = cboSS_PWM_AM.SelectedIndex
        End If

        ' Only mode index 0 gives the percentage list. Any other index, including -1 when nothing
        ' is selected, gives the step-pattern list.
        If cboSS_PWM_MOD.SelectedIndex = 0 Then
            '8-up/8-down step during up/down ramp - 31.25kHz
            'SS_PWM_AM
            With cboSS_PWM_AM
                .Items.Clear()
                .Items.Add("Disabled")
                .Items.Add("-1%, 0, +1%")
                .Items.Add("-2%, -1%, 0, +1%, +2%")
                .Items.Add("-3%, -2%, -1%, 0, +1%, +2%, +3%")

                .SelectedIndex = defaultIndex
                .DropDownWidth = 150
            End With
        Else
            '1-step increment/decrement per 8 steps up/down ramp - 15.625kHz
            'SS_LFM_AM
            With cboSS_PWM_AM
                .Items.Clear()
                .Items.Add("0, 0, 0, 0, 0, 0, 0, 0")
                .Items.Add("-1, -1, 0, 0, 0, 0, +1, +1")
                .Items.Add("-2, -1, -1, 0, 0, +1, +1, +2")
                .Items.Add("-3, -2, -1, 0, 0, +1, +2, +3")

                .SelectedIndex = defaultIndex
                .DropDownWidth = 150
            End With
        End If
    End Sub

    ''' <summary>
    ''' Walks the whole control tree under ctrlContainer, depth first. Every ComboBox whose name
    ''' contains basename gets "Disable" and "Enable" appended, with "Disable" selected. Items are
    ''' added without clearing first, so this expects empty boxes: a second call appends another
    ''' pair.
    ''' </summary>
    Private Sub ProcessControls_cbo_EnableBuck(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                Dim atbox As ComboBox = DirectCast(ctrl, ComboBox)
                If (atbox.Name).Contains(basename) Then
                    With atbox
                        .Items.Add("Disable")
                        .Items.Add("Enable")
                        .SelectedIndex = 0
                    End With
                End If
            End If
            ' Recursion reaches combo boxes nested inside group boxes, panels or tab pages. It
            ' runs for every control with children, whether or not that control matched.
            If ctrl.HasChildren Then
                ProcessControls_cbo_EnableBuck(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets every Button under ctrlContainer whose name contains basename, at any depth, to a
    ''' lime "LOW" display.
    ''' </summary>
    Private Sub ProcessControls_SPMI_Error_Event(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is Button Then
                Dim atbox As Button = DirectCast(ctrl, Button)
                If (atbox.Name).Contains(basename) Then
                    With atbox
                        .Text = "LOW"
                        .BackColor = Color.Lime
                    End With
                End If
            End If
            If ctrl.HasChildren Then
                ProcessControls_SPMI_Error_Event(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the matching mask combo boxes with "Unmask" and "Mask" and selects "Unmask". Names
    ''' containing "quickset" are then cleared back to -1, so those boxes start blank even though
    ''' they hold the items.
    ''' </summary>
    Private Sub ProcessControls_SPMI_Error_Mask(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                Dim atbox As ComboBox = DirectCast(ctrl, ComboBox)
                If (atbox.Name).Contains(basename) Then
                    With atbox
                        .Items.Add("Unmask")
                        .Items.Add("Mask")
                        .SelectedIndex = 0
                    End With
                    ' Clearing after selecting 0 raises SelectedIndexChanged twice for quickset
                    ' boxes, so their handlers see index 0 and then -1.
                    If atbox.Name.Contains("quickset") Then
                        With atbox
                            .SelectedIndex = -1
                        End With
                    End If
                End If
            End If
            If ctrl.HasChildren Then
                ProcessControls_SPMI_Error_Mask(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Picks the item list by name substring, and the first match in the order SENSE, MASK, PRIO,
    ''' FAULT wins. For example, a name containing both SENSE and MASK gets "Level" and "Edge". A
    ''' matching name with none of these substrings gets no items, but a quickset name is still set
    ''' to -1.
    ''' </summary>
    Private Sub ProcessControls_cbo_EVENT(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                Dim atbox As ComboBox = DirectCast(ctrl, ComboBox)
                If (atbox.Name).Contains(basename) Then
                    If atbox.Name.Contains("SENSE") Then
                        With atbox
                            .Items.Add("Level")
                            .Items.Add("Edge")
                            .SelectedIndex = 0
                        End With
                    ElseIf atbox.Name.Contains("MASK") Then
                        With atbox
                            .Items.Add("Unmask")
                            .Items.Add("Mask")
                            .SelectedIndex = 0
                        End With
                    ElseIf atbox.Name.Contains("PRIO") Then
                        With atbox
                            .Items.Add("SR")
                            .Items.Add("A")
                            .SelectedIndex = 0
                        End With
                    ElseIf atbox.Name.Contains("FAULT") Then
                        With atbox
                            .Items.Add("Unmask")
                            .Items.Add("Mask")
                            .SelectedIndex = 0
                        End With
                    Else
                    End If

                    If atbox.Name.Contains("quickset") Then
                        With atbox
                            .SelectedIndex = -1
                        End With
                    End If
                End If
            End If
            If ctrl.HasChildren Then
                ProcessControls_cbo_EVENT(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets every matching Button to "LOW". A name containing "five_LATCH_0" is shown red and all
    ''' others lime, so that one status starts in the opposite colour.
    ''' </summary>
    Private Sub ProcessControls_FAULT_status(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is Button Then
                Dim atbox As Button = DirectCast(ctrl, Button)
                If (atbox.Name).Contains(basename) Then
                    With atbox
                        If atbox.Name.Contains("five_LATCH_0") Then
                            .Text = "LOW"
                            .BackColor = Color.Red
                        Else
                            .Text = "LOW"
                            .BackColor = Color.Lime
                        End If
                    End With
                End If
            End If
            If ctrl.HasChildren Then
                ProcessControls_FAULT_status(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' CONFIG combo boxes default to index 1, "Shutdown all", and MASK boxes default to "Unmask".
    ''' Quickset boxes are cleared afterwards, as in the other mask walkers.
    ''' </summary>
    Private Sub ProcessControls_cbo_FAULT(ByVal ctrlContainer As Control, ByVal basename As String)
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                Dim atbox As ComboBox = DirectCast(ctrl, ComboBox)
                If (atbox.Name).Contains(basename) Then
                    If atbox.Name.Contains("CONFIG") Then
                        With atbox
                            .Items.Add("Do Not shutdown")
                            .Items.Add("Shutdown all")
                            .SelectedIndex = 1
                            .DropDownWidth = 90
                        End With
                    ElseIf atbox.Name.Contains("MASK") Then
                        With atbox
                            .Items.Add("Unmask")
                            .Items.Add("Mask")
                            .SelectedIndex = 0
                        End With
                    Else
                    End If

                    If atbox.Name.Contains("quickset") Then
                        With atbox
                            .SelectedIndex = -1
                        End With
                    End If
                End If
            End If
            If ctrl.HasChildren Then
                ProcessControls_cbo_FAULT(ctrl, basename)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Index 0 sets up I2C: optional test mode, async mode cancelled, a 1000 timeout, the test-mode
    ''' group enabled, the UART log group disabled and a default address text of "12". Index 1 sets
    ''' up SPMI: optional test mode, a warning box, async mode forced, a 50 timeout, the UART log
    ''' and button groups enabled, the test-mode group disabled and an address of 0. Any other index
    ''' changes nothing.
    ''' </summary>
    Private Sub cboInterfaceSel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInterfaceSel.SelectedIndexChanged
        'Read current GPIO0 status so only value being changed and other GPIOs intact
        Dim currentGPIOindex, currentGPIOvalue As Byte
        HID.isilhid_getGPIOvalue(1, currentGPIOindex, currentGPIOvalue)
        ' Clears the shared status field, which other handlers in this class test after a
        ' transfer.
        status = 0

        If cboInterfaceSel.SelectedIndex = 0 Then
            'automatically force test mode before I2C access
            If chkBox_AutoTestMode.CheckState = CheckState.Checked Then
                ' Test mode is entered before the async cancel and the timeout change, so the
                ' handlers run in that order.
                btnTestMode_Click(Me.btnTestMode0, EventArgs.Empty)
            End If
            'If SPMI was in Async. mode, force back in non-Async. mode
            BtnCancel_Click(Me.btnCancel, EventArgs.Empty)
            'GUI used for Testing
            ''Elmerex I2C SW uses 30ms for SW polling time
            ''So use greater timeout value than 30ms
            SetRWtimeout_dll(1000)
            btnReadAllReg.Visible = True
            btnWriteAllReg.Visible = True
            manualbox.Enabled = True
            gboxUART_LOG.Enabled = False
            gBoxBtnEnable.Enabled = False
            gBoxRegDump.Enabled = True
            gBoxTestMode_Access.Enabled = True
            Label13.Text = "7-bit I2C" & vbNewLine & "Address(Hex)"
            txtManualI2Caddr.Text = "12"
        ElseIf cboInterfaceSel.SelectedIndex = 1 Then
            If chkBox_AutoTestMode.CheckState = CheckState.Checked Then
                btnTestMode_Click(Me.btnTestMode1, EventArgs.Empty)
            End If
            Dim reply As MsgBoxResult
            ' The warning is shown before async mode is forced, so the user is told to reset the
            ' module first.
            reply = myMsgBox("SPMI Selected:" & vbNewLine & "Be sure the USB module has been reset since initial power on." & vbNewLine & _
            "Press the ""SW1"" switch to reset the SPMI FPGA.", "Elmerex", MsgBoxStyle.Critical)

            'Force Async. mode when using the SPMI interface
            BtnAsync_Click(Me.btnAsync, EventArgs.Empty)

            'GUI used for Testing
            ''SPMI uses 30ms for SW polling time
            ''So use greater timeout value than 30ms
            SetRWtimeout_dll(50)
            btnReadAllReg.Visible = True
            btnWriteAllReg.Visible = True
            manualbox.Enabled = True
            gboxUART_LOG.Enabled = True
            gBoxBtnEnable.Enabled = True
            gBoxRegDump.Enabled = True
            gBoxTestMode_Access.Enabled = False
            Label13.Text = "4-bit SPMI" & vbNewLine & "Address(Hex)"
            ' Assigning the integer &H0 to Text stores the string "0".
            txtManualI2Caddr.Text = &H0
        Else
            'Future interface selection
        End If
    End Sub

    ''' <summary>
    ''' Handles both address combo boxes and uses getControlIndex to pick the main (0) or RTC
    ''' (other) path. The current addresses are saved first. The chosen address is stored in
    ''' I2CaddrSel or I2CRTCaddrSel and in RegVal2D row 30 or 31, where btnWriteI2Caddr_Click reads
    ''' it.
    ''' </summary>
    Private Sub cboDeviceAddr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDeviceAddr0.SelectedIndexChanged, cboDeviceAddr1.SelectedIndexChanged

        Dim cboIndex As Integer = getControlIndex(CType(sender, ComboBox))
        Dim DevAddrSel As Boolean = False
        I2CaddressSave = I2Caddress
        I2CRTCaddressSave = I2CRTCaddress

        ' Index 0 stands for the default address: 0x12 for the main device and 111 for the RTC.
        ' The register cell then holds 0, so a written 0 selects the default.
        If cboIndex = 0 Then '0='cboDeviceAddr0'
            Dim idx As Integer = 30 '30='cboDeviceAddr0.'
            ' SelectedIndex -1 means nothing is selected, for example after the list is reset, so
            ' only the warning below runs.
            If cboDeviceAddr0.SelectedIndex = -1 Then
                DevAddrSel = False
            ElseIf cboDeviceAddr0.SelectedIndex = 0 Then
                I2CaddrSel = &H12
                DevAddrSel = True
                RegVal2D(idx, 0) = 0
            Else
                ' The loop sets I2CaddrSel to the matching value, which equals SelectedIndex. For
                ' example, index 32 gives address 32 (0x20) and RegVal2D(30, 0) = 32. An index
                ' above 127 matches nothing, so DevAddrSel stays False and the warning appears.
                For value = 1 To 127
                    If (cboDeviceAddr0.SelectedIndex = value) Then
                        I2CaddrSel = value
                        DevAddrSel = True
                    End If
                Next
                RegVal2D(idx, 0) = I2CaddrSel
            End If
            If DevAddrSel = False Then MsgBox("Please Select a valid I2C Main device address")
        Else
            Dim idx As Integer = 31 '31='cboDeviceAddr1.'
            If cboDeviceAddr1.SelectedIndex = -1 Then
                DevAddrSel = False
            ElseIf cboDeviceAddr1.SelectedIndex = 0 Then
                I2CRTCaddrSel = 111
                DevAddrSel = True
                RegVal2D(idx, 0) = 0
            Else
                ' Same mapping for the RTC: SelectedIndex n from 1 to 127 becomes address n.
                For value = 1 To 127
                    If (cboDeviceAddr1.SelectedIndex = value) Then
                        I2CRTCaddrSel = value
                        DevAddrSel = True
                    End If
                Next
                RegVal2D(idx, 0) = I2CRTCaddrSel
            End If
            If DevAddrSel = False Then MsgBox("Please Select a valid I2C RTC device address")
        End If

    End Sub

    ''' <summary>
    ''' The button index, 30 or 31, is used both as the register offset written and as the RegVal2D
    ''' row read. It therefore has to match the row set by cboDeviceAddr_SelectedIndexChanged.
    ''' </summary>
    Private Sub btnWriteI2Caddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite30.Click, btnWrite31.Click

        Dim idx As Integer = getControlIndex(CType(sender, Button))
        Dim I2C_addr_offset As Integer = idx
        Dim array(0) As Integer
        ' Takes the pending address value stored by the combo box handler; 0 stands for the
        ' default address.
        array(0) = RegVal2D(I2C_addr_offset, 0)

        If idx = 30 Then '30= btnWrite30 (cboDeviceAddr0)'
            ' WriteI2C is expected to set the shared status, which is checked on the next line.
            WriteI2C(I2Caddress, 0, 0, I2C_addr_offset, 0, array(0), False, False, False, False, False, 0, 30, False, False)
            If status = 0 Then
                ' The live address changes only after a successful write, and later transfers use
                ' it. A register value of 0 therefore leaves I2Caddress at 0x12, not 0.
                I2Caddress = I2CaddrSel
                I2CaddressSave = I2Caddress
                MsgBox("Main I2C Slave address changed to 0x" & hexpad(I2Caddress, 8))
            Else
                HandleStatus()
                MsgBox("Main I2C address was not changed")
            End If
        Else '31= btnWrite31 (cboDeviceAddr1)
            ' The RTC address register is also written through the main device address I2Caddress;
            ' only I2CRTCaddress is updated afterwards.
            WriteI2C(I2Caddress, 0, 0, I2C_addr_offset, 0, array(0), False, False, False, False, False, 0, 30, False, False)
            If status = 0 Then
                I2CRTCaddress = I2CRTCaddrSel
                I2CRTCaddressSave = I2CRTCaddress
                MsgBox("RTC I2C Slave address changed to 0x" & hexpad(I2CRTCaddress, 8))
            Else
                ' On failure the live and saved addresses stay as they were, and HandleStatus
                ' reports the error before the message box.
                HandleStatus()
                MsgBox("RTC I2C address was not changed")
            End If
        End If

    End Sub
End Class
