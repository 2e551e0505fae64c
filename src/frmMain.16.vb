' Maps single-byte device registers onto form controls and moves them over I2C: registers 108 to
' 113, the four MPIO registers 126, 127, 129 and 130, the three fault registers 131 to 133, and
' registers 134 and 135. Editing a control fires a change handler that rebuilds the whole register
' byte from its group of controls through a ValueSetReg function and stages it in
' RegVal2D(address, 0). Nothing reaches the device until the matching Write button sends that
' staged byte with WriteI2C. Read buttons fetch one byte with ReadI2C, store it in the same slot,
' then decode its bit fields back into the controls. Both button kinds take the register address
' from getControlIndex on the clicked button. Setting a combo during a read fires its change
' handler again, so the read also re-stages the register.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Resources.ResourceManager
Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the enable-block combos. Any change rebuilds the whole register 108 byte
    ''' and stages it in RegVal2D. Nothing is sent until btnWrite108 is clicked.
    ''' </summary>
    Private Sub cboRegEnableBlock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRegENblock_0.SelectedIndexChanged, cboRegENblock_1.SelectedIndexChanged, cboRegENblock_2.SelectedIndexChanged, cboRegENblock_3.SelectedIndexChanged, cboRegENblock_4.SelectedIndexChanged, cboRegENblock_5.SelectedIndexChanged, cboRegENblock_6.SelectedIndexChanged, cboRegENblock_7.SelectedIndexChanged
        ' wordTemp is not declared locally, so it is shared by every handler here; it only carries
        ' the composed array from a ValueSet function to RegVal2D within one call.
        wordTemp = New Byte(0) {}
        Dim i As Integer
        i = 108
        ' With Option Strict Off the untyped function returns Object holding a one-element Byte
        ' array, and the assignment takes that array, so wordTemp(0) is the composed byte for
        ' register 108.
        wordTemp = ValueSetRegH6C
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Builds the register 108 byte with one bit per enable-block combo: bit i is set when
    ''' cboRegENblock_i has item 1 selected, and any other selection, including none (-1), leaves it
    ''' clear. For example, combos 0 and 3 at item 1 and the rest at item 0 give 1 + 8 = 9.
    ''' </summary>
    Private Function ValueSetRegH6C()
        Dim block1(0) As Byte
        Dim data As Byte = 0
        Dim i As Integer = 0
        While i <= 7
            If CType(getControlFromName(Me, "cboRegENblock_" & i), ComboBox).SelectedIndex = 1 Then
                ' Math.Pow returns a Double, so CInt turns 2^i into the masks 1, 2, 4 up to 128;
                ' the Integer result of Or narrows back into the Byte implicitly, which fits
                ' because i never exceeds 7.
                data = data Or CInt(Math.Pow(2, i))
            End If
            i = i + 1
        End While
        block1(0) = data

        Return block1
    End Function

    ''' <summary>
    ''' Sends whatever RegVal2D already holds for the address derived from the clicked button; the
    ''' same number indexes RegVal2D and is passed as the register argument of WriteI2C.
    ''' </summary>
    Public Sub btnWriteH6C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite108.Click
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    ''' <summary>
    ''' The byte read is stored in RegVal2D before it is spread over the combos, so the staged value
    ''' and the display end up describing the same register contents.
    ''' </summary>
    Public Sub btnReadH6C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead108.Click
        Dim data_bytes() As Byte
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        ' Only data_bytes(0) of the returned array is used.
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg108(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decoding always targets the combos inside gboxENABLE_BLOCK, whatever index is passed.
    ''' </summary>
    Public Sub UpdateDisplay_Reg108(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        ProcessControlsRecrurse108(gboxENABLE_BLOCK, data_byteInner)
    End Sub

    ''' <summary>
    ''' Walks the container tree depth first, so combos inside nested panels are reached too. It
    ''' sets each cboRegENblock_ combo from the bit matching its own index: a clear bit selects item
    ''' 0 and a set bit selects item 1. A read byte of 9 selects item 1 on combos 0 and 3 and item 0
    ''' on the other six.
    ''' </summary>
    Private Sub ProcessControlsRecrurse108(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        Dim data_byteLocal() = data_bytes
        For Each ctrl As Control In ctrlContainer.Controls
            'handle sub controls
            If TypeOf ctrl Is ComboBox Then
                Dim c1 As ComboBox = CType(ctrl, ComboBox)
                If c1.Name.Contains("cboRegENblock_") Then
                    ' The bit position comes from getControlIndex on the combo; the mask below
                    ' needs it to be 0 to 7 so that 2^bitIndex fits in a Byte.
                    Dim bitIndex As Integer = getControlIndex(c1)
                    Dim mask1 As Byte = CInt(Math.Pow(2, bitIndex))
                    If (data_byteLocal(0) And mask1) = 0 Then
                        With c1
                            ' Changing SelectedIndex raises SelectedIndexChanged, so
                            ' cboRegEnableBlock_SelectedIndexChanged recomposes RegVal2D(108) from
                            ' the partly updated combos. Once all eight combos have been visited,
                            ' the recomposed byte equals the byte read.
                            .SelectedIndex = 0
                        End With
                    ElseIf (data_byteLocal(0) And mask1) = mask1 Then
                        With c1
                            .SelectedIndex = 1
                        End With
                    Else
                        'report msg
                    End If
                End If
            End If

            'recursive
            If ctrl.HasChildren Then
                ' The same byte is passed down, so nested combos are decoded against the same
                ' register value.
                ProcessControlsRecrurse108(ctrl, data_byteLocal)
            End If

        Next
    End Sub

    Private Sub cboRegH6D_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReset.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 109
        wordTemp = ValueSetRegH6D()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' The loop ORs in i only when it equals the selected index. The result is therefore the index
    ''' itself for selections 0, 1 or 2, and 0 for anything else, including no selection. For
    ''' example, selecting item 2 yields 2, which is bit 1 set.
    ''' </summary>
    Private Function ValueSetRegH6D()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        Dim i As Integer = 0
        While i <= 2
            If cboReset.SelectedIndex = i Then
                data = data Or CInt(i)
            End If
            i = i + 1
        End While

        block1(0) = data
        Return block1
    End Function

    Public Sub btnWriteH6D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite109.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    ''' <summary>
    ''' Register 110 takes the numeric value directly. Convert.ToByte rounds the Decimal and throws
    ''' OverflowException for values outside 0 to 255, so the control's range has to stay within a
    ''' byte.
    ''' </summary>
    Private Sub numUpDnI2CPwrOffKey_ValueChanged(sender As Object, e As EventArgs) Handles numUpDnI2CPwrOffKey.ValueChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 110
        RegVal2D(i, 0) = Convert.ToByte(numUpDnI2CPwrOffKey.Value)
    End Sub

    Public Sub btnWriteH6E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite110.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadH6E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead110.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg110(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Assigning Value raises ValueChanged, which re-stages RegVal2D(110) from the control. The
    ''' assignment throws ArgumentOutOfRangeException if the byte lies outside the control's Minimum
    ''' and Maximum.
    ''' </summary>
    Public Sub UpdateDisplay_Reg110(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        numUpDnI2CPwrOffKey.Value = CInt(data_byteInner(0))

    End Sub

    ''' <summary>
    ''' Any of the five register 111 combos re-stages the full byte, so fields not being edited keep
    ''' whatever their own combos currently show.
    ''' </summary>
    Private Sub cboRegH6F_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPWRON.SelectedIndexChanged, cboAVDD_UVLO.SelectedIndexChanged, cboBk1_HighCurr_Thresh.SelectedIndexChanged, cboTWarn_Thresh.SelectedIndexChanged, cboICharge.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 111
        wordTemp = ValueSetRegH6F()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register 111 as follows: bit 7 is cboICharge (item 1 sets it), bits 6-5 are
    ''' cboTWarn_Thresh (index × 32), bits 4-3 are cboBk1_HighCurr_Thresh (index × 8), bits 2-1 are
    ''' cboAVDD_UVLO (index × 2), and bit 0 is cboPWRON (item 1 sets it). Each loop adds its index
    ''' only for 0 to 3, so no selection contributes 0. Example: ICharge 1, TWarn 2, Bk1 1, AVDD 3
    ''' and PWRON 1 give 128 + 64 + 8 + 6 + 1 = 207.
    ''' </summary>
    Private Function ValueSetRegH6F()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        If cboICharge.SelectedIndex = 1 Then data = data Or CInt(128)

        Dim i As Integer = 0
        While i <= 3
            If cboTWarn_Thresh.SelectedIndex = i Then
                data = data Or CInt(i * 32)
            End If
            i = i + 1
        End While

        Dim j As Integer = 0
        While j <= 3
            If cboBk1_HighCurr_Thresh.SelectedIndex = j Then
                data = data Or CInt(j * 8)
            End If
            j = j + 1
        End While

        Dim k As Integer = 0
        While k <= 3
            If cboAVDD_UVLO.SelectedIndex = k Then
                data = data Or CInt(k * 2)
            End If
            k = k + 1
        End While

        If cboPWRON.SelectedIndex = 1 Then
            data = data Or CInt(1)
        End If

        block1(0) = data
        Return block1
    End Function

    ''' <summary>
    ''' Sends the staged register 111 byte, built by ValueSetRegH6F or stored by the last read.
    ''' </summary>
    Public Sub btnWriteH6F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite111.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadH6F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead111.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg111(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes with the inverse masks of ValueSetRegH6F: 128 &gt;&gt; 7, 96 &gt;&gt; 5, 24 &gt;&gt;
    ''' 3, 6 &gt;&gt; 1 and 1. Tracing 207 gives 1, 2, 1, 3 and 1, which restores the selections
    ''' that produced it. Each assignment that changes a combo fires cboRegH6F_SelectedIndexChanged,
    ''' which recomposes RegVal2D(111).
    ''' </summary>
    Public Sub UpdateDisplay_Reg111(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        Dim numbits As Integer
        numbits = (data_byteInner(0) And 128) >> 7
        If numbits = 0 Then cboICharge.SelectedIndex = 0
        If numbits = 1 Then cboICharge.SelectedIndex = 1

        numbits = (data_byteInner(0) And 96) >> 5
        Dim i As Integer = 0
        While i <= 3
            If numbits = i Then
                cboTWarn_Thresh.SelectedIndex = i
            End If
            i = i + 1
        End While

        numbits = (data_byteInner(0) And 24) >> 3
        Dim j As Integer = 0
        While j <= 3
            If numbits = j Then
                cboBk1_HighCurr_Thresh.SelectedIndex = j
            End If
            j = j + 1
        End While

        numbits = (data_byteInner(0) And 6) >> 1
        Dim k As Integer = 0
        While k <= 3
            If numbits = k Then
                cboAVDD_UVLO.SelectedIndex = k
            End If
            k = k + 1
        End While

        numbits = data_byteInner(0) And 1
        If numbits = 0 Then cboPWRON.SelectedIndex = 0
        If numbits = 1 Then cboPWRON.SelectedIndex = 1

    End Sub

    Private Sub cboRegH70_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPWRON_HoldPeriod.SelectedIndexChanged, cboSleepToDPFM_Delay.SelectedIndexChanged, cboVCCBAT.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 112
        wordTemp = ValueSetRegH70()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register 112 as follows: bits 7-4 are cboVCCBAT (index × 16), bits 3-2 are
    ''' cboSleepToDPFM_Delay (index × 4), and bits 1-0 are cboPWRON_HoldPeriod (index). The VCCBAT
    ''' loop spans that combo's items, so its index has to stay at 15 or below to fit the upper
    ''' nibble. Example: VCCBAT 5, delay 2 and hold 3 give 80 + 8 + 3 = 91.
    ''' </summary>
    Private Function ValueSetRegH70()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        Dim i As Integer
        For i = 0 To cboVCCBAT.Items.Count - 1
            If cboVCCBAT.SelectedIndex = i Then
                data = data Or CInt(i * 16)
            End If
        Next

        Dim j As Integer = 0
        While j <= 3
            If cboSleepToDPFM_Delay.SelectedIndex = j Then
                data = data Or CInt(j * 4)
            End If
            j = j + 1
        End While

        Dim k As Integer = 0
        While k <= 3
            If cboPWRON_HoldPeriod.SelectedIndex = k Then
                data = data Or CInt(k)
            End If
            k = k + 1
        End While

        block1(0) = data
        Return block1
    End Function

    Public Sub btnWriteH70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite112.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadH70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead112.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg112(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes 91 back as (91 And 240) &gt;&gt; 4 = 5, (91 And 12) &gt;&gt; 2 = 2 and 91 And 3 = 3.
    ''' A VCCBAT field with no matching item, where numbits is at least Items.Count, leaves that
    ''' combo unchanged.
    ''' </summary>
    Public Sub UpdateDisplay_Reg112(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        Dim numbits As Integer
        numbits = (data_byteInner(0) And 240) >> 4
        Dim i As Integer
        For i = 0 To cboVCCBAT.Items.Count - 1
            If numbits = i Then
                cboVCCBAT.SelectedIndex = i
            End If
        Next

        numbits = (data_byteInner(0) And 12) >> 2
        Dim j As Integer = 0
        While j <= 3
            If numbits = j Then
                cboSleepToDPFM_Delay.SelectedIndex = j
            End If
            j = j + 1
        End While

        numbits = data_byteInner(0) And 3
        Dim k As Integer = 0
        While k <= 3
            If numbits = k Then
                cboPWRON_HoldPeriod.SelectedIndex = k
            End If
            k = k + 1
        End While

    End Sub

    Private Sub cboRegH71_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboColdReset_Delay.SelectedIndexChanged, cboVIO_Timeout.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 113
        wordTemp = ValueSetRegH71()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register 113 as follows: bits 4-3 are cboVIO_Timeout (index × 8) and bits 2-0 are
    ''' cboColdReset_Delay (index 0 to 7). Bits 7-5 are always composed as 0. Example: timeout 3 and
    ''' delay 5 give 24 + 5 = 29.
    ''' </summary>
    Private Function ValueSetRegH71()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        Dim i As Integer = 0
        While i <= 3
            If cboVIO_Timeout.SelectedIndex = i Then
                data = data Or CInt(i * 8)
            End If
            i = i + 1
        End While

        Dim j As Integer = 0
        While j <= 7
            If cboColdReset_Delay.SelectedIndex = j Then
                data = data Or CInt(j)
            End If
            j = j + 1
        End While

        block1(0) = data
        Return block1
    End Function

    Public Sub btnWriteH71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite113.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadH71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead113.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg113(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Only bits 4-3 and 2-0 are shown. The byte stored by the read keeps bits 7-5 until a combo
    ''' change here fires cboRegH71_SelectedIndexChanged, which recomposes the byte with those bits
    ''' clear.
    ''' </summary>
    Public Sub UpdateDisplay_Reg113(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        Dim numbits As Integer
        numbits = (data_byteInner(0) And 24) >> 3
        Dim i As Integer = 0
        While i <= 3
            If numbits = i Then
                cboVIO_Timeout.SelectedIndex = i
            End If
            i = i + 1
        End While

        numbits = data_byteInner(0) And 7
        Dim j As Integer = 0
        While j <= 7
            If numbits = j Then
                cboColdReset_Delay.SelectedIndex = j
            End If
            j = j + 1
        End While

    End Sub

    'MPIO state config
    Private Sub cboRegMPIOState_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboINPUTpinstatus_0.SelectedIndexChanged, cboINPUTpinstatus_1.SelectedIndexChanged, cboINPUTpinstatus_2.SelectedIndexChanged, cboINPUTpinstatus_3.SelectedIndexChanged, cboINPUTpinstatus_4.SelectedIndexChanged, cboINPUTpinstatus_5.SelectedIndexChanged, cboINPUTpinstatus_6.SelectedIndexChanged, cboINPUTpinstatus_7.SelectedIndexChanged, cboREPORTbuckmode_0.SelectedIndexChanged, cboREPORTbuckmode_1.SelectedIndexChanged, cboREPORTbuckmode_2.SelectedIndexChanged, cboREPORTbuckmode_3.SelectedIndexChanged, cboREPORTbuckmode_4.SelectedIndexChanged, cboREPORTbuckmode_5.SelectedIndexChanged, cboREPORTbuckmode_6.SelectedIndexChanged, cboREPORTbuckmode_7.SelectedIndexChanged, cboMPIOstatus_0.SelectedIndexChanged, cboMPIOstatus_1.SelectedIndexChanged, cboMPIOstatus_2.SelectedIndexChanged, cboMPIOstatus_3.SelectedIndexChanged, cboMPIOstatus_4.SelectedIndexChanged, cboMPIOstatus_5.SelectedIndexChanged, cboMPIOstatus_6.SelectedIndexChanged, cboMPIOstatus_7.SelectedIndexChanged, cboMPIOI2Coutput_5.SelectedIndexChanged, cboMPIOI2Coutput_4.SelectedIndexChanged, cboMPIOI2Coutput_3.SelectedIndexChanged, cboMPIOI2Coutput_2.SelectedIndexChanged, cboMPIOI2Coutput_1.SelectedIndexChanged, cboMPIOI2Coutput_0.SelectedIndexChanged, cboMPIOI2Coutput_7.SelectedIndexChanged, cboMPIOI2Coutput_6.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim myctrl As ComboBox = sender
        Dim i As Integer
        ' The order of these tests matters. cboINPUTpinstatus_ names also contain "status", so i
        ' is first set to 126 and then overridden to 129. The full mapping is cboMPIOstatus_ to
        ' 126, cboMPIOI2Coutput_ to 127, cboINPUTpinstatus_ to 129 and cboREPORTbuckmode_ to 130.
        If myctrl.Name.Contains("status") Then i = 126
        If myctrl.Name.Contains("output") Then i = 127
        If myctrl.Name.Contains("pinstatus") Then i = 129
        If myctrl.Name.Contains("buckmode") Then i = 130
        wordTemp = ValueSetMPIOstate(myctrl)
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Rebuilds the byte for the family the changed combo belongs to, setting bit i when that
    ''' family's combo _i has item 1 selected. The name tests override in the same order as the
    ''' caller, so pinstatus wins over status. Example: cboMPIOI2Coutput_1 and _7 at item 1 give 2 +
    ''' 128 = 130.
    ''' </summary>
    Private Function ValueSetMPIOstate(ByVal myctrl As Control)
        Dim block1(0) As Byte
        Dim data As Byte = 0
        Dim ctrlName As String = ""

        If myctrl.Name.Contains("status") Then ctrlName = "cboMPIOstatus_"
        If myctrl.Name.Contains("output") Then ctrlName = "cboMPIOI2Coutput_"
        If myctrl.Name.Contains("pinstatus") Then ctrlName = "cboINPUTpinstatus_"
        If myctrl.Name.Contains("buckmode") Then ctrlName = "cboREPORTbuckmode_"

        Dim i As Integer = 0
        While i <= 7
            If CType(getControlFromName(Me, ctrlName & i), ComboBox).SelectedIndex = 1 Then
                data = data Or CInt(Math.Pow(2, i))
            End If
            i = i + 1
        End While
        block1(0) = data

        Return block1
    End Function


    ''' <summary>
    ''' Only the 127 and 130 write buttons are attached here, and each sends the byte staged for its
    ''' derived address.
    ''' </summary>
    Public Sub btnWriteMPIOstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite127.Click, btnWrite130.Click
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    ''' <summary>
    ''' Serves the read buttons of all four MPIO registers: 126, 127, 129 and 130.
    ''' </summary>
    Public Sub btnReadMPIOstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead126.Click, btnRead127.Click, btnRead130.Click, btnRead129.Click
        Dim data_bytes() As Byte
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_MPIOstate(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' The group box is chosen by register address, and any other index updates nothing.
    ''' </summary>
    Public Sub UpdateDisplay_MPIOstate(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        If index = 126 Then
            ProcessControlsRecrurseMPIOstate(gboxMPIO_STATUS, data_byteInner)
        End If
        If index = 127 Then
            ProcessControlsRecrurseMPIOstate(gboxMPIO_I2C_OUTPUT, data_byteInner)
        End If
        If index = 129 Then
            ProcessControlsRecrurseMPIOstate(gboxINPUTpinstatus, data_byteInner)
        End If
        If index = 130 Then
            ProcessControlsRecrurseMPIOstate(gboxREPORTbuckmode, data_byteInner)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same bit-per-combo decoding as the register 108 walk, but the name filter accepts
    ''' all four MPIO families. Which combos change is therefore decided solely by the container
    ''' passed in. Each change fires cboRegMPIOState_SelectedIndexChanged, which re-stages the
    ''' register of that combo's family.
    ''' </summary>
    Private Sub ProcessControlsRecrurseMPIOstate(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte)
        Dim data_byteLocal() = data_bytes
        For Each ctrl As Control In ctrlContainer.Controls
            If TypeOf ctrl Is ComboBox Then
                Dim c1 As ComboBox = CType(ctrl, ComboBox)
                If c1.Name.Contains("cboMPIOstatus_") Or c1.Name.Contains("cboMPIOI2Coutput_") Or c1.Name.Contains("cboINPUTpinstatus_") Or c1.Name.Contains("cboREPORTbuckmode_") Then
                    Dim bitIndex As Integer = getControlIndex(c1)
                    Dim mask1 As Byte = CInt(Math.Pow(2, bitIndex))
                    If (data_byteLocal(0) And mask1) = 0 Then
                        With c1
                            .SelectedIndex = 0
                        End With
                    ElseIf (data_byteLocal(0) And mask1) = mask1 Then
                        With c1
                            .SelectedIndex = 1
                        End With
                    Else
                        'report msg
                    End If

                End If
            End If

            'recursive
            If ctrl.HasChildren Then
                ProcessControlsRecrurseMPIOstate(ctrl, data_byteLocal)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Toggles a fault button between HIGH on red and LOW on lime, then re-stages its register. A
    ''' button in neither exact state is left as it is, but its register is still recomposed. There
    ''' is no Handles clause, so this runs only for buttons whose Click event is attached to it.
    ''' </summary>
    Private Sub btnRegEE_FAULT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wordTemp = New Byte(0) {}
        Dim i As Integer
        Dim myctrl As Button = sender
        If myctrl.BackColor = Color.Red AndAlso myctrl.Text = "HIGH" Then
            myctrl.Text = "LOW"
            myctrl.BackColor = Color.Lime
        ElseIf myctrl.BackColor = Color.Lime AndAlso myctrl.Text = "LOW" Then
            myctrl.Text = "HIGH"
            myctrl.BackColor = Color.Red
        Else
            'maybe error msg
        End If

        ' The register comes from the name: one gives 131, two gives 132 and three gives 133. If
        ' none matches, i stays 0.
        If myctrl.Name.Contains("one") Then i = 131
        If myctrl.Name.Contains("two") Then i = 132
        If myctrl.Name.Contains("three") Then i = 133
        wordTemp = ValueSetRegEE_FAULT(myctrl)
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Composes the byte from the eight buttons of one set (btnEE_FAULTone_0 to btnEE_FAULTone_7,
    ''' or the two_ or three_ set), with bit i set when button i is red. Example: only buttons 0 and
    ''' 2 red gives 1 + 4 = 5.
    ''' </summary>
    Private Function ValueSetRegEE_FAULT(ByVal myctrl As Control)
        Dim block1(0) As Byte
        Dim data As Byte = 0
        Dim ctrlName As String = ""

        If myctrl.Name.Contains("one") Then ctrlName = "one_"
        If myctrl.Name.Contains("two") Then ctrlName = "two_"
        If myctrl.Name.Contains("three") Then ctrlName = "three_"

        Dim i As Integer = 0
        While i <= 7
            If CType(getControlFromName(Me, "btnEE_FAULT" & ctrlName & i), Button).BackColor = Color.Red Then
                data = data Or CInt(Math.Pow(2, i))
            End If
            i = i + 1
        End While
        block1(0) = data

        Return block1
    End Function

    Public Sub btnWriteEE_FAULT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite132.Click, btnWrite131.Click, btnWrite133.Click
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadEE_FAULT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead132.Click, btnRead131.Click, btnRead133.Click
        Dim data_bytes() As Byte
        Dim myctrl As Button = sender
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_RegEE_FAULT(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' All three fault registers are shown inside gboxEE_Fault, so the address is passed along to
    ''' let the walk pick the one, two or three buttons.
    ''' </summary>
    Public Sub UpdateDisplay_RegEE_FAULT(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        If index = 131 Then
            ProcessControlsRecrurseEEfault(gboxEE_Fault, data_byteInner, index)
        End If
        If index = 132 Then
            ProcessControlsRecrurseEEfault(gboxEE_Fault, data_byteInner, index)
        End If
        If index = 133 Then
            ProcessControlsRecrurseEEfault(gboxEE_Fault, data_byteInner, index)
        End If
    End Sub

    ''' <summary>
    ''' Recursively visits the container and decodes only the button set matching regaddr. A clear
    ''' bit is shown as LOW on lime and a set bit as HIGH on red, the same colour
    ''' ValueSetRegEE_FAULT reads back as 1. Setting Text and BackColor raises no Click, so the
    ''' staged value here comes only from the read handler's RegVal2D assignment. Example: reading 5
    ''' from register 131 turns one_0 and one_2 HIGH and the other six LOW.
    ''' </summary>
    Private Sub ProcessControlsRecrurseEEfault(ByVal ctrlContainer As Control, ByVal data_bytes() As Byte, ByVal regaddr As Integer)
        Dim data_byteLocal() = data_bytes
        For Each ctrl As Control In ctrlContainer.Controls

            If TypeOf ctrl Is Button Then
                Dim bt1 As Button = CType(ctrl, Button)
                If regaddr = 131 Then
                    If bt1.Name.Contains("btnEE_FAULT") AndAlso bt1.Name.Contains("one") Then
                        Dim bitIndex As Integer = getControlIndex(bt1)
                        Dim mask1 As Byte = CInt(Math.Pow(2, bitIndex))
                        If (data_byteLocal(0) And mask1) = 0 Then
                            With bt1
                                .Text = "LOW"
                                .BackColor = Color.Lime
                            End With
                        ElseIf (data_byteLocal(0) And mask1) = mask1 Then
                            With bt1
                                .Text = "HIGH"
                                .BackColor = Color.Red
                            End With
                        Else
                            'report msg
                        End If
                    End If
                ElseIf regaddr = 132 Then
                    If bt1.Name.Contains("btnEE_FAULT") AndAlso bt1.Name.Contains("two") Then
                        Dim bitIndex As Integer = getControlIndex(bt1)
                        Dim mask1 As Byte = CInt(Math.Pow(2, bitIndex))
                        If (data_byteLocal(0) And mask1) = 0 Then
                            With bt1
                                .Text = "LOW"
                                .BackColor = Color.Lime
                            End With
                        ElseIf (data_byteLocal(0) And mask1) = mask1 Then
                            With bt1
                                .Text = "HIGH"
                                .BackColor = Color.Red
                            End With
                        Else
                            'report msg
                        End If
                    End If
                ElseIf regaddr = 133 Then
                    If bt1.Name.Contains("btnEE_FAULT") AndAlso bt1.Name.Contains("three") Then
                        Dim bitIndex As Integer = getControlIndex(bt1)
                        Dim mask1 As Byte = CInt(Math.Pow(2, bitIndex))
                        If (data_byteLocal(0) And mask1) = 0 Then
                            With bt1
                                .Text = "LOW"
                                .BackColor = Color.Lime
                            End With
                        ElseIf (data_byteLocal(0) And mask1) = mask1 Then
                            With bt1
                                .Text = "HIGH"
                                .BackColor = Color.Red
                            End With
                        End If
                    End If
                Else
                    'report msg
                End If
            End If

            'recursive
            If ctrl.HasChildren Then
                ProcessControlsRecrurseEEfault(ctrl, data_byteLocal, regaddr)
            End If

        Next
    End Sub

    ''' <summary>
    ''' A change on either PFM buck combo first calls SpreadSpectrum_PWM_AM_Setup(False), before the
    ''' byte is composed. cboSS_PWM_AM and cboSS_FreqSS do not contain "BUCK", so they skip that
    ''' call.
    ''' </summary>
    Private Sub cboRegH86_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSS_PWM_AM.SelectedIndexChanged, cboSS_PFMAM_BUCK6.SelectedIndexChanged, cboSS_PFMAM_BUCK5.SelectedIndexChanged, cboSS_FreqSS.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 134
        Dim myctrl As ComboBox = sender
        If myctrl.Name.Contains("BUCK") Then
            SpreadSpectrum_PWM_AM_Setup(False)
        End If
        wordTemp = ValueSetRegH86()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Packs register 134 as follows: bits 7-6 are cboSS_FreqSS (index × 64), bits 5-4 are
    ''' cboSS_PWM_AM (index × 16), bits 3-2 are cboSS_PFMAM_BUCK6 (index × 4), and bits 1-0 are
    ''' cboSS_PFMAM_BUCK5 (index). Example: 1, 2, 0 and 3 give 64 + 32 + 0 + 3 = 99.
    ''' </summary>
    Private Function ValueSetRegH86()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        Dim i As Integer = 0
        While i <= 3
            If cboSS_FreqSS.SelectedIndex = i Then
                data = data Or CInt(i * 64)
            End If
            i = i + 1
        End While

        Dim j As Integer = 0
        While j <= 3
            If cboSS_PWM_AM.SelectedIndex = j Then
                data = data Or CInt(j * 16)
            End If
            j = j + 1
        End While

        Dim k As Integer = 0
        While k <= 3
            If cboSS_PFMAM_BUCK6.SelectedIndex = k Then
                data = data Or CInt(k * 4)
            End If
            k = k + 1
        End While

        Dim l As Integer = 0
        While l <= 3
            If cboSS_PFMAM_BUCK5.SelectedIndex = l Then
                data = data Or CInt(l)
            End If
            l = l + 1
        End While

        block1(0) = data
        Return block1
    End Function

    Public Sub btnWriteH86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite134.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    Public Sub btnReadH86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead134.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg134(data_bytes, index)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes with 192 &gt;&gt; 6, 48 &gt;&gt; 4, 12 &gt;&gt; 2 and 3, so 99 traces back to 1, 2,
    ''' 0 and 3. Each combo change re-enters cboRegH86_SelectedIndexChanged. During a read, the two
    ''' BUCK combos therefore also trigger SpreadSpectrum_PWM_AM_Setup(False).
    ''' </summary>
    Public Sub UpdateDisplay_Reg134(ByVal data_bytes() As Byte, index As Integer)
        Dim data_byteInner() = data_bytes
        Dim numbits As Integer
        numbits = (data_byteInner(0) And 192) >> 6
        Dim i As Integer = 0
        While i <= 3
            If numbits = i Then
                cboSS_FreqSS.SelectedIndex = i
            End If
            i = i + 1
        End While

        numbits = (data_byteInner(0) And 48) >> 4
        Dim j As Integer = 0
        While j <= 3
            If numbits = j Then
                cboSS_PWM_AM.SelectedIndex = j
            End If
            j = j + 1
        End While

        numbits = (data_byteInner(0) And 12) >> 2
        Dim k As Integer = 0
        While k <= 3
            If numbits = k Then
                cboSS_PFMAM_BUCK6.SelectedIndex = k
            End If
            k = k + 1
        End While

        numbits = data_byteInner(0) And 3
        Dim l As Integer = 0
        While l <= 3
            If numbits = l Then
                cboSS_PFMAM_BUCK5.SelectedIndex = l
            End If
            l = l + 1
        End While

    End Sub

    ''' <summary>
    ''' Any of the four buck combos re-stages the whole register 135 byte.
    ''' </summary>
    Private Sub cboRegH87_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSS_PFMAM_BUCK4.SelectedIndexChanged, cboSS_PFMAM_BUCK3.SelectedIndexChanged, cboSS_PFMAM_BUCK2.SelectedIndexChanged, cboSS_PFMAM_BUCK1.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim i As Integer = 135
        wordTemp = ValueSetRegH87()
        RegVal2D(i, 0) = wordTemp(0)
    End Sub

    ''' <summary>
    ''' Uses the same two-bits-per-combo layout as register 134, from buck 4 in bits 7-6 down to
    ''' buck 1 in bits 1-0. Example: buck4 3, buck3 0, buck2 1 and buck1 2 give 192 + 0 + 4 + 2 =
    ''' 198.
    ''' </summary>
    Private Function ValueSetRegH87()
        Dim block1(0) As Byte
        Dim data As Byte = 0

        Dim i As Integer = 0
        While i <= 3
            If cboSS_PFMAM_BUCK4.SelectedIndex = i Then
                data = data Or CInt(i * 64)
            End If
            i = i + 1
        End While

        Dim j As Integer = 0
        While j <= 3
            If cboSS_PFMAM_BUCK3.SelectedIndex = j Then
                data = data Or CInt(j * 16)
            End If
            j = j + 1
        End While

        Dim k As Integer = 0
        While k <= 3
            If cboSS_PFMAM_BUCK2.SelectedIndex = k Then
                data = data Or CInt(k * 4)
            End If
            k = k + 1
        End While

        Dim l As Integer = 0
        While l <= 3
            If cboSS_PFMAM_BUCK1.SelectedIndex = l Then
                data = data Or CInt(l)
            End If
            l = l + 1
        End While

        block1(0) = data
        Return block1
    End Function

    Public Sub btnWriteH87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite135.Click
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        Dim valueToWrite(0) As Integer
        valueToWrite(0) = RegVal2D(i, 0)
        WriteI2C(I2Caddress, 0, 0, i, 0, valueToWrite(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)  'delay arbitrarily to prevent i2c lockup
    End Sub

    ''' <summary>
    ''' The byte read is stored before decoding, so a Write issued right afterwards resends exactly
    ''' that value unless a combo is edited in between.
    ''' </summary>
    Public Sub btnReadH87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead135.Click
        Dim data_bytes() As Byte
        Dim index As Integer = getControlIndex(sender)
        Dim i As Integer = index
        data_bytes = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
        RegVal2D(index, 0) = data_bytes(0)
        'display on form
        UpdateDisplay_Reg135(data_bytes, index)
        Sleep(10)
    End Sub

End Class
