' Edits a block of one-byte device registers at addresses 32 to 88 through combo boxes, and moves
' those registers over I2C. Each register group has a SelectedIndexChanged handler. It works out
' the register address from the sending combo's name, calls a ValueSet function that packs every
' related combo into one byte, and stores that byte in RegVal2D(address, 0). Write buttons send
' the cached byte with WriteI2C to I2Caddress. Read buttons fetch one byte with ReadI2C, cache it
' in the same slot, and call an UpdateDisplay routine that splits the bits back into combo
' selections. Combos are found by building their names as strings for getControlFromName, so
' control names, address tables and bit layouts must stay in step across the encode and decode
' routines.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Register Setting"
    ''' <summary>
    ''' Any of the 48 enable combos (eight per group, six groups) lands here. The group word in the
    ''' name picks the register (one→32, two→39, three→46, four→53, five→60, six→67), that is 32 + 7
    ''' × (group − 1). The whole byte is then rebuilt from all eight combos of that group, not just
    ''' the one that changed.
    ''' </summary>
    Private Sub cboRegEnable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
  cboRegENbuckone_0.SelectedIndexChanged, _
  cboRegENbuckone_1.SelectedIndexChanged, _
  cboRegENbuckone_2.SelectedIndexChanged, _
  cboRegENbuckone_3.SelectedIndexChanged, _
  cboRegENbuckone_4.SelectedIndexChanged, _
  cboRegENbuckone_5.SelectedIndexChanged, _
  cboRegENbuckone_6.SelectedIndexChanged, _
  cboRegENbuckone_7.SelectedIndexChanged, _
  cboRegENbucktwo_0.SelectedIndexChanged, _
  cboRegENbucktwo_1.SelectedIndexChanged, _
  cboRegENbucktwo_2.SelectedIndexChanged, _
  cboRegENbucktwo_3.SelectedIndexChanged, _
  cboRegENbucktwo_4.SelectedIndexChanged, _
  cboRegENbucktwo_5.SelectedIndexChanged, _
  cboRegENbucktwo_6.SelectedIndexChanged, _
  cboRegENbucktwo_7.SelectedIndexChanged, _
  cboRegENbuckthree_0.SelectedIndexChanged, _
  cboRegENbuckthree_1.SelectedIndexChanged, _
  cboRegENbuckthree_2.SelectedIndexChanged, _
  cboRegENbuckthree_3.SelectedIndexChanged, _
  cboRegENbuckthree_4.SelectedIndexChanged, _
  cboRegENbuckthree_5.SelectedIndexChanged, _
  cboRegENbuckthree_6.SelectedIndexChanged, _
  cboRegENbuckthree_7.SelectedIndexChanged, _
  cboRegENbuckfour_0.SelectedIndexChanged, _
  cboRegENbuckfour_1.SelectedIndexChanged, _
  cboRegENbuckfour_2.SelectedIndexChanged, _
  cboRegENbuckfour_3.SelectedIndexChanged, _
  cboRegENbuckfour_4.SelectedIndexChanged, _
  cboRegENbuckfour_5.SelectedIndexChanged, _
  cboRegENbuckfour_6.SelectedIndexChanged, _
  cboRegENbuckfour_7.SelectedIndexChanged, _
  cboRegENbuckfive_0.SelectedIndexChanged, _
  cboRegENbuckfive_1.SelectedIndexChanged, _
  cboRegENbuckfive_2.SelectedIndexChanged, _
  cboRegENbuckfive_3.SelectedIndexChanged, _
  cboRegENbuckfive_4.SelectedIndexChanged, _
  cboRegENbuckfive_5.SelectedIndexChanged, _
  cboRegENbuckfive_6.SelectedIndexChanged, _
  cboRegENbuckfive_7.SelectedIndexChanged, _
  cboRegENbucksix_0.SelectedIndexChanged, _
  cboRegENbucksix_1.SelectedIndexChanged, _
  cboRegENbucksix_2.SelectedIndexChanged, _
  cboRegENbucksix_3.SelectedIndexChanged, _
  cboRegENbucksix_4.SelectedIndexChanged, _
  cboRegENbucksix_5.SelectedIndexChanged, _
  cboRegENbucksix_6.SelectedIndexChanged, _
  cboRegENbucksix_7.SelectedIndexChanged
        ' The fresh one-byte array is replaced at once by the function's result. wordTemp is
        ' form-level state reused by every register handler in this region.
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        Dim mycbo As ComboBox = CType(sender, ComboBox)
        ' The six tests are independent, so a later match would override an earlier one. No group
        ' word is a substring of another group's combo names, so exactly one applies; for example
        ' "cboRegENbuckfour_3" gives 53.
        If mycbo.Name.Contains("one") Then RegAdd = 32
        If mycbo.Name.Contains("two") Then RegAdd = 39
        If mycbo.Name.Contains("three") Then RegAdd = 46
        If mycbo.Name.Contains("four") Then RegAdd = 53
        If mycbo.Name.Contains("five") Then RegAdd = 60
        If mycbo.Name.Contains("six") Then RegAdd = 67

        wordTemp = ValueSetRegEnable(mycbo)
        ' Only the cache changes here. Nothing reaches the device until the matching btnWrite
        ' button is clicked.
        RegVal2D(RegAdd, 0) = wordTemp(0)
    End Sub
    ''' <summary>
    ''' Bit n is set when combo cboRegEN&lt;group&gt;_n has its second item (index 1) selected.
    ''' Index 0 leaves the bit clear, and so does any other index, including −1 for no selection.
    ''' </summary>
    Private Function ValueSetRegEnable(ByVal myctrl As System.Windows.Forms.Control) As Object
        Dim data(0) As Byte
        Dim data8u As Byte
        Dim nstr As String = ""
        data8u = 0

        If myctrl.Name.Contains("one") Then nstr = "buckone_"
        If myctrl.Name.Contains("two") Then nstr = "bucktwo_"
        If myctrl.Name.Contains("three") Then nstr = "buckthree_"
        If myctrl.Name.Contains("four") Then nstr = "buckfour_"
        If myctrl.Name.Contains("five") Then nstr = "buckfive_"
        If myctrl.Name.Contains("six") Then nstr = "bucksix_"

        For n As Integer = 0 To 7
            ' 2 ^ n is a Double; Or converts it to an integer type and the result narrows back
            ' into the Byte, which stays within 0–255 because n is at most 7. Example: item 1
            ' chosen on combos 0 and 3 only gives 1 + 8 = 9.
            If CType(getControlFromName(Me, "cboRegEN" & nstr & n), ComboBox).SelectedIndex = 1 Then data8u = data8u Or 2 ^ n
        Next
        data(0) = data8u

        ValueSetRegEnable = data 'Return value
    End Function
    ''' <summary>
    ''' The six enable write buttons share this handler. The value from getControlIndex is used
    ''' directly as both the register address and the RegVal2D row, so each button's index must
    ''' equal its register number (32, 39, 46, 53, 60 or 67).
    ''' </summary>
    Public Sub btnWriteEnable_Click(sender As Object, e As EventArgs) Handles btnWrite32.Click, btnWrite39.Click, btnWrite46.Click,
        btnWrite53.Click, btnWrite60.Click, btnWrite67.Click
        Dim mybtn As Button = CType(sender, Button)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        ' Sends whatever the cache holds for RegAdd, which is the last value encoded from the
        ' combos or stored by a read.
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' The matching read path: the same button index serves as the register to read and the cache
    ''' row to fill.
    ''' </summary>
    Public Sub btnReadEnable_Click(sender As Object, e As EventArgs) Handles btnRead32.Click, btnRead39.Click, btnRead46.Click,
        btnRead53.Click, btnRead60.Click, btnRead67.Click
        Dim mybtn As Button = CType(sender, Button)
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        ' Requests one byte from register myIndex. It is cached before the display is refreshed.
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        RegVal2D(myIndex, 0) = rB(0)
        ' Setting a combo's SelectedIndex in code raises its SelectedIndexChanged event whenever
        ' the index actually changes. cboRegEnable_SelectedIndexChanged therefore re-encodes this
        ' register into the same RegVal2D slot while the combos are updated.
        UpdateDisplay_RegEnable(rB, myIndex)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Works as the inverse of ValueSetRegEnable. index picks the combo prefix (32→buckone through
    ''' 67→bucksix), and bit n of the byte selects item 0 (clear) or item 1 (set) on combo n.
    ''' Example: &amp;H09 selects item 1 on combos 0 and 3 and item 0 on the other six.
    ''' </summary>
    Sub UpdateDisplay_RegEnable(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data8u As Byte
        Dim data() As Byte = data_bytes
        Dim nstr As String = ""

        If index = 32 Then nstr = "cboRegENbuckone_"
        If index = 39 Then nstr = "cboRegENbucktwo_"
        If index = 46 Then nstr = "cboRegENbuckthree_"
        If index = 53 Then nstr = "cboRegENbuckfour_"
        If index = 60 Then nstr = "cboRegENbuckfive_"
        If index = 67 Then nstr = "cboRegENbucksix_"

        For i = 0 To 7
            Dim mask As Byte = 2 ^ i
            ' ANDing with a single-bit mask gives either 0 or the mask itself, so one of the first
            ' two branches is always taken.
            If (data(0) And mask) = 0 Then
                With CType(getControlFromName(Me, nstr & i), ComboBox)
                    .SelectedIndex = 0
                End With
            ElseIf (data(0) And mask) = mask Then
                With CType(getControlFromName(Me, nstr & i), ComboBox)
                    .SelectedIndex = 1
                End With
            Else
                'Do Nothing
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each of the 18 delay combos (power-on and power-off for six bucks and three LDOs) has a
    ''' register of its own, and the name fragment picks it. On/off pairs are adjacent, for example
    ''' BUCK1 on 35 and off 36, or LDO1 on 76 and off 77.
    ''' </summary>
    Private Sub cboRegPowerOnOff_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cboDelay_PwrOn_BUCK1.SelectedIndexChanged, cboDelay_PwrOff_BUCK1.SelectedIndexChanged, cboDelay_PwrOff_LDO1.SelectedIndexChanged,
  cboDelay_PwrOn_LDO1.SelectedIndexChanged, cboDelay_PwrOff_BUCK2.SelectedIndexChanged, cboDelay_PwrOn_BUCK2.SelectedIndexChanged,
  cboDelay_PwrOff_BUCK3.SelectedIndexChanged, cboDelay_PwrOn_BUCK3.SelectedIndexChanged, cboDelay_PwrOff_BUCK4.SelectedIndexChanged,
  cboDelay_PwrOn_BUCK4.SelectedIndexChanged, cboDelay_PwrOff_BUCK5.SelectedIndexChanged, cboDelay_PwrOn_BUCK5.SelectedIndexChanged,
  cboDelay_PwrOff_BUCK6.SelectedIndexChanged, cboDelay_PwrOn_BUCK6.SelectedIndexChanged, cboDelay_PwrOff_LDO3.SelectedIndexChanged,
  cboDelay_PwrOn_LDO3.SelectedIndexChanged, cboDelay_PwrOff_LDO2.SelectedIndexChanged, cboDelay_PwrOn_LDO2.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        Dim cbo As ComboBox = CType(sender, ComboBox)

        ' "On_BUCK1" is not a substring of "PwrOff_BUCK1", so an on combo and an off combo never
        ' satisfy each other's test.
        If cbo.Name.Contains("On_BUCK1") Then RegAdd = 35
        If cbo.Name.Contains("Off_BUCK1") Then RegAdd = 36
        If cbo.Name.Contains("On_BUCK2") Then RegAdd = 42
        If cbo.Name.Contains("Off_BUCK2") Then RegAdd = 43
        If cbo.Name.Contains("On_BUCK3") Then RegAdd = 49
        If cbo.Name.Contains("Off_BUCK3") Then RegAdd = 50
        If cbo.Name.Contains("On_BUCK4") Then RegAdd = 56
        If cbo.Name.Contains("Off_BUCK4") Then RegAdd = 57
        If cbo.Name.Contains("On_BUCK5") Then RegAdd = 63
        If cbo.Name.Contains("Off_BUCK5") Then RegAdd = 64
        If cbo.Name.Contains("On_BUCK6") Then RegAdd = 70
        If cbo.Name.Contains("Off_BUCK6") Then RegAdd = 71
        If cbo.Name.Contains("On_LDO1") Then RegAdd = 76
        If cbo.Name.Contains("Off_LDO1") Then RegAdd = 77
        If cbo.Name.Contains("On_LDO2") Then RegAdd = 81
        If cbo.Name.Contains("Off_LDO2") Then RegAdd = 82
        If cbo.Name.Contains("On_LDO3") Then RegAdd = 85
        If cbo.Name.Contains("Off_LDO3") Then RegAdd = 86


        wordTemp = ValueSetRegPowerOnOff(cbo)
        RegVal2D(RegAdd, 0) = wordTemp(0)
    End Sub
    ''' <summary>
    ''' The byte equals the combo's SelectedIndex when that index is 0–127, because the loop ORs in
    ''' only the one i that matches. No selection (−1) or an index above 127 gives 0, so bit 7 is
    ''' never set. Example: item 37 selected gives &amp;H25.
    ''' </summary>
    Private Function ValueSetRegPowerOnOff(ByVal myctrl As System.Windows.Forms.Control) As Object
        Dim data8u As Byte
        Dim data(0) As Byte
        data8u = 0

        For i As Integer = 0 To 127
            If CType(getControlFromName(Me, myctrl.Name), ComboBox).SelectedIndex = i Then data8u = data8u Or i
        Next

        data(0) = data8u

        ValueSetRegPowerOnOff = data 'Return value

    End Function
    ''' <summary>
    ''' Write path for the 18 delay registers. As with the enable buttons, each button's index must
    ''' equal its register address.
    ''' </summary>
    Public Sub btnWritePowerOnOff_Click(sender As Object, e As EventArgs) Handles btnWrite35.Click, btnWrite36.Click, btnWrite77.Click, btnWrite76.Click, btnWrite43.Click, btnWrite42.Click, btnWrite50.Click, btnWrite49.Click, btnWrite57.Click, btnWrite56.Click, btnWrite64.Click, btnWrite63.Click, btnWrite71.Click, btnWrite70.Click, btnWrite86.Click, btnWrite85.Click, btnWrite82.Click, btnWrite81.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Reads the delay register named by the button index, caches it, then shows it on the single
    ''' matching combo.
    ''' </summary>
    Public Sub btnReadPowerOnOff_Click(sender As Object, e As EventArgs) Handles btnRead35.Click, btnRead36.Click, btnRead77.Click, btnRead76.Click, btnRead43.Click, btnRead42.Click, btnRead50.Click, btnRead49.Click, btnRead57.Click, btnRead56.Click, btnRead64.Click, btnRead63.Click, btnRead71.Click, btnRead70.Click, btnRead86.Click, btnRead85.Click, btnRead82.Click, btnRead81.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        RegVal2D(myIndex, 0) = rB(0)
        UpdateDisplay_RegPowerOnOff(rB, myIndex)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' index picks the one delay combo for that address. That combo then gets the item whose index
    ''' equals the low seven bits of the read byte.
    ''' </summary>
    Sub UpdateDisplay_RegPowerOnOff(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim data As Byte
        Dim mydata() As Byte = data_bytes
        Dim nstr As String = ""
        data = 0

        If index = 35 Then nstr = "cboDelay_PwrOn_BUCK1"
        If index = 36 Then nstr = "cboDelay_PwrOff_BUCK1"
        If index = 42 Then nstr = "cboDelay_PwrOn_BUCK2"
        If index = 43 Then nstr = "cboDelay_PwrOff_BUCK2"
        If index = 49 Then nstr = "cboDelay_PwrOn_BUCK3"
        If index = 50 Then nstr = "cboDelay_PwrOff_BUCK3"
        If index = 56 Then nstr = "cboDelay_PwrOn_BUCK4"
        If index = 57 Then nstr = "cboDelay_PwrOff_BUCK4"
        If index = 63 Then nstr = "cboDelay_PwrOn_BUCK5"
        If index = 64 Then nstr = "cboDelay_PwrOff_BUCK5"
        If index = 70 Then nstr = "cboDelay_PwrOn_BUCK6"
        If index = 71 Then nstr = "cboDelay_PwrOff_BUCK6"
        If index = 76 Then nstr = "cboDelay_PwrOn_LDO1"
        If index = 77 Then nstr = "cboDelay_PwrOff_LDO1"
        If index = 81 Then nstr = "cboDelay_PwrOn_LDO2"
        If index = 82 Then nstr = "cboDelay_PwrOff_LDO2"
        If index = 85 Then nstr = "cboDelay_PwrOn_LDO3"
        If index = 86 Then nstr = "cboDelay_PwrOff_LDO3"


        ' Bit 7 is masked off, so only 0–127 can be selected; for example, a read of &HA5 selects
        ' item 37. If the combo holds fewer items than that value, setting SelectedIndex raises
        ' ArgumentOutOfRangeException.
        data = mydata(0) And &H7F

        For i As Integer = 0 To 127
            If data = i Then CType(getControlFromName(Me, nstr), ComboBox).SelectedIndex = i
        Next
    End Sub
    ''' <summary>
    ''' Four slew-rate fields (SS, SD, DVS up, DVS down) share one register per rail. BUCK1–6 use
    ''' 37, 44, 51, 58, 65 and 72, and LDO1, LDO2 and LDO3 use 78, 83 and 87. Only the rail name
    ''' matters for the address, because the whole byte is rebuilt from that rail's four combos.
    ''' </summary>
    Private Sub cboRegSlewRate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cboDVS_SRdn_BUCK1.SelectedIndexChanged, cboDVS_SRup_BUCK1.SelectedIndexChanged, cboSD_SR_BUCK1.SelectedIndexChanged,
        cboSS_SR_BUCK1.SelectedIndexChanged, cboDVS_SRdn_LDO1.SelectedIndexChanged, cboDVS_SRup_LDO1.SelectedIndexChanged,
        cboSD_SR_LDO1.SelectedIndexChanged, cboSS_SR_LDO1.SelectedIndexChanged, cboDVS_SRdn_BUCK2.SelectedIndexChanged,
        cboDVS_SRup_BUCK2.SelectedIndexChanged, cboSD_SR_BUCK2.SelectedIndexChanged, cboSS_SR_BUCK2.SelectedIndexChanged,
        cboDVS_SRdn_BUCK3.SelectedIndexChanged, cboDVS_SRup_BUCK3.SelectedIndexChanged, cboSD_SR_BUCK3.SelectedIndexChanged,
        cboSS_SR_BUCK3.SelectedIndexChanged, cboDVS_SRdn_BUCK4.SelectedIndexChanged, cboDVS_SRup_BUCK4.SelectedIndexChanged,
        cboSD_SR_BUCK4.SelectedIndexChanged, cboSS_SR_BUCK4.SelectedIndexChanged, cboDVS_SRdn_BUCK5.SelectedIndexChanged,
        cboDVS_SRup_BUCK5.SelectedIndexChanged, cboSD_SR_BUCK5.SelectedIndexChanged, cboSS_SR_BUCK5.SelectedIndexChanged,
        cboDVS_SRdn_BUCK6.SelectedIndexChanged, cboDVS_SRup_BUCK6.SelectedIndexChanged, cboSD_SR_BUCK6.SelectedIndexChanged,
        cboSS_SR_BUCK6.SelectedIndexChanged, cboDVS_SRdn_LDO3.SelectedIndexChanged, cboDVS_SRup_LDO3.SelectedIndexChanged,
        cboSD_SR_LDO3.SelectedIndexChanged, cboSS_SR_LDO3.SelectedIndexChanged, cboDVS_SRdn_LDO2.SelectedIndexChanged,
        cboDVS_SRup_LDO2.SelectedIndexChanged, cboSD_SR_LDO2.SelectedIndexChanged, cboSS_SR_LDO2.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        Dim cbo As ComboBox = CType(sender, ComboBox)

        If cbo.Name.Contains("BUCK1") Then RegAdd = 37
        If cbo.Name.Contains("BUCK2") Then RegAdd = 44
        If cbo.Name.Contains("BUCK3") Then RegAdd = 51
        If cbo.Name.Contains("BUCK4") Then RegAdd = 58
        If cbo.Name.Contains("BUCK5") Then RegAdd = 65
        If cbo.Name.Contains("BUCK6") Then RegAdd = 72
        If cbo.Name.Contains("LDO1") Then RegAdd = 78
        If cbo.Name.Contains("LDO2") Then RegAdd = 83
        If cbo.Name.Contains("LDO3") Then RegAdd = 87

        wordTemp = ValueSetRegSlewRate(cbo)
        RegVal2D(RegAdd, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Packs the rail's four two-bit fields, each being its combo's index 0–3: SS into bits 7–6, SD
    ''' into bits 5–4, DVS up into bits 3–2 and DVS down into bits 1–0. An index outside 0–3 adds
    ''' nothing. Example: SS 2, SD 1, up 3, down 0 give 128 + 16 + 12 + 0 = 156 (&amp;H9C).
    ''' </summary>
    Private Function ValueSetRegSlewRate(ByVal myctrl As System.Windows.Forms.Control) As Object
        Dim data(0) As Byte
        Dim data8u As Byte
        Dim nstr As String = ""
        data8u = 0

        If myctrl.Name.Contains("BUCK1") Then nstr = "BUCK1"
        If myctrl.Name.Contains("BUCK2") Then nstr = "BUCK2"
        If myctrl.Name.Contains("BUCK3") Then nstr = "BUCK3"
        If myctrl.Name.Contains("BUCK4") Then nstr = "BUCK4"
        If myctrl.Name.Contains("BUCK5") Then nstr = "BUCK5"
        If myctrl.Name.Contains("BUCK6") Then nstr = "BUCK6"
        If myctrl.Name.Contains("LDO1") Then nstr = "LDO1"
        If myctrl.Name.Contains("LDO2") Then nstr = "LDO2"
        If myctrl.Name.Contains("LDO3") Then nstr = "LDO3"

        For i As Integer = 0 To 3
            ' Multiplying by 2 ^ 6 shifts the field into place. Each loop matches at most one i,
            ' so the fields never overlap.
            If CType(getControlFromName(Me, "cboSS_SR_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 6
        Next
        For i As Integer = 0 To 3
            If CType(getControlFromName(Me, "cboSD_SR_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 4
        Next
        For i As Integer = 0 To 3
            If CType(getControlFromName(Me, "cboDVS_SRup_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 2
        Next
        For i As Integer = 0 To 3
            If CType(getControlFromName(Me, "cboDVS_SRdn_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 0
        Next
        data(0) = data8u

        ValueSetRegSlewRate = data 'Return value
    End Function
    ''' <summary>
    ''' Write path for the nine slew-rate registers; each button index must equal its register
    ''' address.
    ''' </summary>
    Public Sub btnWriteSlewRate_Click(sender As Object, e As EventArgs) Handles btnWrite37.Click, btnWrite78.Click, btnWrite44.Click, btnWrite51.Click, btnWrite58.Click, btnWrite65.Click, btnWrite72.Click, btnWrite87.Click, btnWrite83.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Reads the slew-rate register named by the button index, caches it, and decodes it back into
    ''' the rail's four combos.
    ''' </summary>
    Public Sub btnReadSlewRate_Click(sender As Object, e As EventArgs) Handles btnRead37.Click, btnRead78.Click, btnRead44.Click, btnRead51.Click, btnRead58.Click, btnRead65.Click, btnRead72.Click, btnRead87.Click, btnRead83.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        RegVal2D(myIndex, 0) = rB(0)
        UpdateDisplay_RegSlewRate(rB, myIndex)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Each field is masked and shifted down (&amp;HC0 &gt;&gt; 6, &amp;H30 &gt;&gt; 4, &amp;HC
    ''' &gt;&gt; 2, &amp;H3) and selects the item with that index. Every two-bit value matches one
    ''' loop pass, so all four combos are set. &amp;H9C restores SS 2, SD 1, up 3, down 0.
    ''' </summary>
    Sub UpdateDisplay_RegSlewRate(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim myrdB As Byte
        Dim mydata() As Byte = data_bytes
        Dim nstr As String = ""

        If index = 37 Then nstr = "BUCK1"
        If index = 44 Then nstr = "BUCK2"
        If index = 51 Then nstr = "BUCK3"
        If index = 58 Then nstr = "BUCK4"
        If index = 65 Then nstr = "BUCK5"
        If index = 72 Then nstr = "BUCK6"
        If index = 78 Then nstr = "LDO1"
        If index = 83 Then nstr = "LDO2"
        If index = 87 Then nstr = "LDO3"

        ' Each assignment below can fire cboRegSlewRate_SelectedIndexChanged, which rebuilds the
        ' byte from the partly updated combos. Once the last field is set, the cache matches the
        ' combos again.
        myrdB = (mydata(0) And &HC0) >> 6
        For i As Integer = 0 To 3
            If myrdB = i Then CType(getControlFromName(Me, "cboSS_SR_" & nstr), ComboBox).SelectedIndex = i
        Next
        myrdB = (mydata(0) And &H30) >> 4
        For i As Integer = 0 To 3
            If myrdB = i Then CType(getControlFromName(Me, "cboSD_SR_" & nstr), ComboBox).SelectedIndex = i
        Next
        myrdB = (mydata(0) And &HC) >> 2
        For i As Integer = 0 To 3
            If myrdB = i Then CType(getControlFromName(Me, "cboDVS_SRup_" & nstr), ComboBox).SelectedIndex = i
        Next
        myrdB = (mydata(0) And &H3) >> 0
        For i As Integer = 0 To 3
            If myrdB = i Then
                CType(getControlFromName(Me, "cboDVS_SRdn_" & nstr), ComboBox).SelectedIndex = i
            End If
        Next

    End Sub
    ''' <summary>
    ''' The configuration register exists only for the six bucks (38, 45, 52, 59, 66, 73). Any of a
    ''' buck's three configuration combos maps to that buck's address.
    ''' </summary>
    Private Sub cboRegConfiguration_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cboDchg_BUCK1.SelectedIndexChanged, _
        cboSWfreq_BUCK1.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK1.SelectedIndexChanged, _
        cboDchg_BUCK2.SelectedIndexChanged, _
        cboSWfreq_BUCK2.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK2.SelectedIndexChanged, _
        cboDchg_BUCK3.SelectedIndexChanged, _
        cboSWfreq_BUCK3.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK3.SelectedIndexChanged, _
        cboDchg_BUCK4.SelectedIndexChanged, _
        cboSWfreq_BUCK4.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK4.SelectedIndexChanged, _
        cboDchg_BUCK5.SelectedIndexChanged, _
        cboSWfreq_BUCK5.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK5.SelectedIndexChanged, _
        cboDchg_BUCK6.SelectedIndexChanged, _
        cboSWfreq_BUCK6.SelectedIndexChanged, _
        cboPhaseSyncEN_BUCK6.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        Dim cbo As ComboBox = CType(sender, ComboBox)

        If cbo.Name.Contains("BUCK1") Then RegAdd = 38
        If cbo.Name.Contains("BUCK2") Then RegAdd = 45
        If cbo.Name.Contains("BUCK3") Then RegAdd = 52
        If cbo.Name.Contains("BUCK4") Then RegAdd = 59
        If cbo.Name.Contains("BUCK5") Then RegAdd = 66
        If cbo.Name.Contains("BUCK6") Then RegAdd = 73

        wordTemp = ValueSetRegConfiguration(cbo)
        RegVal2D(RegAdd, 0) = wordTemp(0)
    End Sub
    ''' <summary>
    ''' Layout: PhaseSyncEN index 0–3 in bits 6–5, SWfreq index 0–7 in bits 4–2, and Dchg index 0–3
    ''' in bits 1–0; bit 7 is never set. CByte narrows each step to Byte explicitly. Example:
    ''' PhaseSync 1, SWfreq 5, Dchg 2 give 32 + 20 + 2 = 54 (&amp;H36).
    ''' </summary>
    Private Function ValueSetRegConfiguration(ByVal myctrl As System.Windows.Forms.Control) As Object
        Dim data(0) As Byte
        Dim data8u As Byte
        Dim nstr As String = ""
        data8u = 0

        If myctrl.Name.Contains("BUCK1") Then nstr = "1"
        If myctrl.Name.Contains("BUCK2") Then nstr = "2"
        If myctrl.Name.Contains("BUCK3") Then nstr = "3"
        If myctrl.Name.Contains("BUCK4") Then nstr = "4"
        If myctrl.Name.Contains("BUCK5") Then nstr = "5"
        If myctrl.Name.Contains("BUCK6") Then nstr = "6"

        For i As Integer = 0 To 3
            If CType(getControlFromName(Me, "cboPhaseSyncEN_BUCK" & nstr), ComboBox).SelectedIndex = i Then data8u = CByte(data8u Or i * 2 ^ 5)
        Next
        For i As Integer = 0 To 7
            If CType(getControlFromName(Me, "cboSWfreq_BUCK" & nstr), ComboBox).SelectedIndex = i Then data8u = CByte(data8u Or i * 2 ^ 2)
        Next
        For i As Integer = 0 To 3
            If CType(getControlFromName(Me, "cboDchg_BUCK" & nstr), ComboBox).SelectedIndex = i Then data8u = CByte(data8u Or i * 2 ^ 0)
        Next
        data(0) = data8u

        ValueSetRegConfiguration = data 'Return value
    End Function
    ''' <summary>
    ''' Write path for the six configuration registers; each button index must equal its register
    ''' address.
    ''' </summary>
    Public Sub btnWriteConfiguration_Click(sender As Object, e As EventArgs) Handles btnWrite38.Click, btnWrite45.Click, btnWrite52.Click, btnWrite59.Click, btnWrite66.Click, btnWrite73.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' Reads one configuration register, caches it, and decodes it into the buck's three combos.
    ''' </summary>
    Public Sub btnReadConfiguration_Click(sender As Object, e As EventArgs) Handles btnRead38.Click, btnRead45.Click, btnRead52.Click, btnRead59.Click, btnRead66.Click, btnRead73.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        RegVal2D(myIndex, 0) = rB(0)
        UpdateDisplay_RegConfiguration(rB, myIndex)
        Sleep(10)
    End Sub

    ''' <summary>
    ''' Decodes with masks &amp;H60, &amp;H1C and &amp;H3, so bit 7 of the read byte is ignored.
    ''' &amp;H36 restores PhaseSync 1, SWfreq 5, Dchg 2.
    ''' </summary>
    Sub UpdateDisplay_RegConfiguration(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim myrdB As Byte
        Dim mydata() As Byte = data_bytes
        Dim nstr As String = ""

        If index = 38 Then nstr = "1"
        If index = 45 Then nstr = "2"
        If index = 52 Then nstr = "3"
        If index = 59 Then nstr = "4"
        If index = 66 Then nstr = "5"
        If index = 73 Then nstr = "6"

        'PhaseSyncEN
        myrdB = (mydata(0) And &H60) >> 5
        For i As Integer = 0 To 3
            If myrdB = i Then CType(getControlFromName(Me, "cboPhaseSyncEN_BUCK" & nstr), ComboBox).SelectedIndex = i
        Next
        'SWfreq
        myrdB = (mydata(0) And &H1C) >> 2
        For i As Integer = 0 To 7
            If myrdB = i Then CType(getControlFromName(Me, "cboSWfreq_BUCK" & nstr), ComboBox).SelectedIndex = i
        Next
        'DchgEN
        myrdB = (mydata(0) And &H3) >> 0
        For i As Integer = 0 To 3
            If myrdB = i Then CType(getControlFromName(Me, "cboDchg_BUCK" & nstr), ComboBox).SelectedIndex = i
        Next
    End Sub
    ''' <summary>
    ''' Handles the five LDO voltage registers: LDO1 active 74 and sleep 75, LDO2 active 79 and
    ''' sleep 80, and one combined LDO3 register 84.
    ''' </summary>
    Private Sub cboRegVoLDO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cboVo0_Sleep_LDO1.SelectedIndexChanged, cboEN_Sleep_LDO1.SelectedIndexChanged, cboVo0_Active_LDO1.SelectedIndexChanged,
        cboVo1_Active_LDO1.SelectedIndexChanged, cboEN_Active_LDO1.SelectedIndexChanged, cboBypass_Active_LDO1.SelectedIndexChanged,
        cboVo0_Active_LDO3.SelectedIndexChanged, cboVo0_Sleep_LDO3.SelectedIndexChanged, cboEN_Active_LDO3.SelectedIndexChanged,
        cboEN_Sleep_LDO3.SelectedIndexChanged, cboVo0_Sleep_LDO2.SelectedIndexChanged, cboEN_Sleep_LDO2.SelectedIndexChanged,
        cboVo0_Active_LDO2.SelectedIndexChanged, cboVo1_Active_LDO2.SelectedIndexChanged, cboEN_Active_LDO2.SelectedIndexChanged,
        cboBypass_Active_LDO2.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        Dim cbo As ComboBox = CType(sender, ComboBox)

        If cbo.Name.Contains("Active_LDO1") Then RegAdd = 74
        If cbo.Name.Contains("Sleep_LDO1") Then RegAdd = 75
        If cbo.Name.Contains("Active_LDO2") Then RegAdd = 79
        If cbo.Name.Contains("Sleep_LDO2") Then RegAdd = 80
        ' Both the active and the sleep LDO3 combos feed register 84, so only "LDO3" is tested.
        ' cboBypass_Active_LDO3 is not in this handler's list; it is handled with register 88.
        If cbo.Name.Contains("LDO3") Then RegAdd = 84

        wordTemp = ValueSetRegVoLDO(cbo)
        RegVal2D(RegAdd, 0) = wordTemp(0)
    End Sub
    ''' <summary>
    ''' moveType picks one of three layouts. Type 1 (active LDO1/LDO2) has Bypass in bit 7, EN in
    ''' bit 6, Vo1 in bits 5–3 and Vo0 in bits 2–0. Type 2 (sleep LDO1/LDO2) has EN in bit 3 and Vo0
    ''' in bits 2–0, leaving bits 7–4 zero. Type 3 (LDO3) has EN sleep in bit 7, EN active in bit 6,
    ''' Vo0 sleep in bits 5–3 and Vo0 active in bits 2–0.
    ''' </summary>
    Private Function ValueSetRegVoLDO(ByVal myctrl As System.Windows.Forms.Control) As Object
        Dim data(0) As Byte
        Dim data8u As Byte
        Dim moveType As Integer
        Dim nstr As String = ""
        data8u = 0
        If myctrl.Name.Contains("Active_LDO1") Then
            nstr = "Active_LDO1"
            moveType = 1
        End If
        If myctrl.Name.Contains("Sleep_LDO1") Then
            nstr = "Sleep_LDO1"
            moveType = 2
        End If
        If myctrl.Name.Contains("Active_LDO2") Then
            nstr = "Active_LDO2"
            moveType = 1
        End If
        If myctrl.Name.Contains("Sleep_LDO2") Then
            nstr = "Sleep_LDO2"
            moveType = 2
        End If
        If myctrl.Name.Contains("LDO3") Then
            nstr = "LDO3"
            moveType = 3
        End If

        ' Type 1 example: Bypass 1, EN 1, Vo1 2, Vo0 5 give 128 + 64 + 16 + 5 = 213 (&HD5). A name
        ' matching none of the tests leaves moveType 0, and the function returns 0.
        If moveType = 1 Then
            For i As Integer = 0 To 1
                If CType(getControlFromName(Me, "cboBypass_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 7
            Next
            For i As Integer = 0 To 1
                If CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 6
            Next
            For i As Integer = 0 To 7
                If CType(getControlFromName(Me, "cboVo1_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 3
            Next
            For i As Integer = 0 To 7
                If CType(getControlFromName(Me, "cboVo0_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 0
            Next
        ElseIf moveType = 2 Then
            For i As Integer = 0 To 1
                If CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 3
            Next
            For i As Integer = 0 To 7
                If CType(getControlFromName(Me, "cboVo0_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 0
            Next
        ElseIf moveType = 3 Then
            For i As Integer = 0 To 1
                If CType(getControlFromName(Me, "cboEN_Sleep_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 7
            Next
            For i As Integer = 0 To 1
                If CType(getControlFromName(Me, "cboEN_Active_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 6
            Next
            For i As Integer = 0 To 7
                If CType(getControlFromName(Me, "cboVo0_Sleep_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 3
            Next
            For i As Integer = 0 To 7
                If CType(getControlFromName(Me, "cboVo0_Active_" & nstr), ComboBox).SelectedIndex = i Then data8u = data8u Or i * 2 ^ 0
            Next
        Else
        End If
        data(0) = data8u

        ValueSetRegVoLDO = data 'Return value
    End Function
    ''' <summary>
    ''' Write path for the five LDO voltage registers; each button index must equal its register
    ''' address.
    ''' </summary>
    Public Sub btnWriteVoLDO_Click(sender As Object, e As EventArgs) Handles btnWrite75.Click, btnWrite74.Click, btnWrite84.Click, btnWrite80.Click, btnWrite79.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    Public Sub btnReadVoLDO_Click(sender As Object, e As EventArgs) Handles btnRead75.Click, btnRead74.Click, btnRead84.Click, btnRead80.Click, btnRead79.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        ' Here the display is refreshed before the cache is written. The raw byte read from the
        ' device therefore stays in RegVal2D, even if the combo events re-encoded the register
        ' during the update.
        UpdateDisplay_RegVoLDO(rB, myIndex)
        RegVal2D(myIndex, 0) = rB(0)
        Sleep(5)
    End Sub
    ''' <summary>
    ''' Decodes the same three layouts as ValueSetRegVoLDO by mask and shift. Registers 74, 79 and
    ''' 84 use &amp;H80, &amp;H40, &amp;H38 and &amp;H7; registers 75 and 80 use only &amp;H8 and
    ''' &amp;H7, so their bits 7–4 are not shown. &amp;HD5 read at 74 restores Bypass 1, EN 1, Vo1
    ''' 2, Vo0 5.
    ''' </summary>
    Sub UpdateDisplay_RegVoLDO(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim tmpildo As Byte
        Dim mydata() As Byte = data_bytes
        Dim nstr As String = ""
        tmpildo = 0

        If index = 74 Then nstr = "Active_LDO1"
        If index = 75 Then nstr = "Sleep_LDO1"
        If index = 79 Then nstr = "Active_LDO2"
        If index = 80 Then nstr = "Sleep_LDO2"
        If index = 84 Then nstr = "LDO3"

        If index = 74 Or index = 79 Then
            tmpildo = (mydata(0) And &H80) >> 7
            If tmpildo = 0 Then CType(getControlFromName(Me, "cboBypass_" & nstr), ComboBox).SelectedIndex = 0
            If tmpildo = 1 Then CType(getControlFromName(Me, "cboBypass_" & nstr), ComboBox).SelectedIndex = 1
            tmpildo = (mydata(0) And &H40) >> 6
            If tmpildo = 0 Then CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = 0
            If tmpildo = 1 Then CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = 1
            tmpildo = (mydata(0) And &H38) >> 3
            For i As Integer = 0 To 7
                If tmpildo = i Then CType(getControlFromName(Me, "cboVo1_" & nstr), ComboBox).SelectedIndex = i
            Next
            tmpildo = (mydata(0) And &H7) >> 0
            For i As Integer = 0 To 7
                If tmpildo = i Then CType(getControlFromName(Me, "cboVo0_" & nstr), ComboBox).SelectedIndex = i
            Next
        ElseIf index = 75 Or index = 80 Then
            tmpildo = (mydata(0) And &H8) >> 3
            If tmpildo = 0 Then CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = 0
            If tmpildo = 1 Then CType(getControlFromName(Me, "cboEN_" & nstr), ComboBox).SelectedIndex = 1
            tmpildo = (mydata(0) And &H7) >> 0
            For i As Integer = 0 To 7
                If tmpildo = i Then CType(getControlFromName(Me, "cboVo0_" & nstr), ComboBox).SelectedIndex = i
            Next
        ElseIf index = 84 Then
            tmpildo = (mydata(0) And &H80) >> 7
            If tmpildo = 0 Then CType(getControlFromName(Me, "cboEN_Sleep_" & nstr), ComboBox).SelectedIndex = 0
            If tmpildo = 1 Then CType(getControlFromName(Me, "cboEN_Sleep_" & nstr), ComboBox).SelectedIndex = 1
            tmpildo = (mydata(0) And &H40) >> 6
            If tmpildo = 0 Then CType(getControlFromName(Me, "cboEN_Active_" & nstr), ComboBox).SelectedIndex = 0
            If tmpildo = 1 Then CType(getControlFromName(Me, "cboEN_Active_" & nstr), ComboBox).SelectedIndex = 1
            tmpildo = (mydata(0) And &H38) >> 3
            For i As Integer = 0 To 7
                If tmpildo = i Then CType(getControlFromName(Me, "cboVo0_Sleep_" & nstr), ComboBox).SelectedIndex = i
            Next
            tmpildo = (mydata(0) And &H7) >> 0
            For i As Integer = 0 To 7
                If tmpildo = i Then CType(getControlFromName(Me, "cboVo0_Active_" & nstr), ComboBox).SelectedIndex = i
            Next
        Else
        End If
    End Sub
    ''' <summary>
    ''' Register 88 holds the three LDO discharge settings together with LDO3's active bypass. Every
    ''' sender therefore maps to the same fixed address.
    ''' </summary>
    Private Sub cboRegH58_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cboDischarge_LDO1.SelectedIndexChanged, cboDischarge_LDO2.SelectedIndexChanged, cboDischarge_LDO3.SelectedIndexChanged,
        cboBypass_Active_LDO3.SelectedIndexChanged
        wordTemp = New Byte(0) {}
        Dim RegAdd As Integer
        RegAdd = 88

        wordTemp = ValueSetRegH58()
        RegVal2D(RegAdd, 0) = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Reads the four combos directly. Bypass sets bit 6 only when item 1 is selected, and the
    ''' discharge fields take LDO3 bits 5–4, LDO2 bits 3–2 and LDO1 bits 1–0, each 0–3; bit 7 is
    ''' never set. Example: bypass 1 with discharges 3, 0, 2 gives 64 + 48 + 0 + 2 = 114 (&amp;H72).
    ''' </summary>
    Private Function ValueSetRegH58() As Object
        Dim data(0) As Byte
        Dim data8u As Byte
        data8u = 0

        If cboBypass_Active_LDO3.SelectedIndex = 1 Then data8u = data8u Or 1 * 2 ^ 6
        For i As Integer = 0 To 3
            If cboDischarge_LDO3.SelectedIndex = i Then data8u = data8u Or i * 2 ^ 4
        Next
        For i As Integer = 0 To 3
            If cboDischarge_LDO2.SelectedIndex = i Then data8u = data8u Or i * 2 ^ 2
        Next
        For i As Integer = 0 To 3
            If cboDischarge_LDO1.SelectedIndex = i Then data8u = data8u Or i * 2 ^ 0
        Next
        data(0) = data8u

        ValueSetRegH58 = data 'Return value
    End Function
    ''' <summary>
    ''' Only one button uses this handler, so its index must be 88 for the write to reach the right
    ''' register.
    ''' </summary>
    Public Sub btnWriteH58_Click(sender As Object, e As EventArgs) Handles btnWrite88.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim wrB(0) As Integer
        wrB(0) = RegVal2D(RegAdd, 0)
        WriteI2C(I2Caddress, 0, 0, RegAdd, 0, wrB(0), False, False, False, False, False, 0, 30, False, False)
        Sleep(10)
    End Sub
    Public Sub btnReadH58_Click(sender As Object, e As EventArgs) Handles btnRead88.Click
        Dim myIndex As Integer = getControlIndex(CType(sender, Button))
        Dim RegAdd As Integer = myIndex
        Dim rB() As Byte = ReadI2C(I2Caddress, 0, myIndex, False, 1, False, False, False)
        RegVal2D(myIndex, 0) = rB(0)
        UpdateDisplay_Reg88(rB, myIndex)
        Sleep(10)
    End Sub
    ''' <summary>
    ''' index is not used here because the register is fixed at 88. Bit 6 yields only 0 or 1, so
    ''' cboBypass_Active_LDO3 only ever gets item 0 or 1 even though the loop runs to 3. &amp;H72
    ''' restores bypass 1 and discharges 3, 0, 2.
    ''' </summary>
    Sub UpdateDisplay_Reg88(ByVal data_bytes() As Byte, ByVal index As Integer)
        Dim mydata() As Byte = data_bytes
        Dim myrdB As Byte

        myrdB = (mydata(0) And &H40) >> 6
        For i As Integer = 0 To 3
            If myrdB = i Then cboBypass_Active_LDO3.SelectedIndex = i
        Next

        myrdB = (mydata(0) And &H30) >> 4
        For i As Integer = 0 To 3
            If myrdB = i Then cboDischarge_LDO3.SelectedIndex = i
        Next
        myrdB = (mydata(0) And &HC) >> 2
        For i As Integer = 0 To 3
            If myrdB = i Then cboDischarge_LDO2.SelectedIndex = i
        Next
        myrdB = (mydata(0) And &H3) >> 0
        For i As Integer = 0 To 3
            If myrdB = i Then cboDischarge_LDO1.SelectedIndex = i
        Next
    End Sub

#End Region
End Class
