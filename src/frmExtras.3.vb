' Extra bench tools for a USB HID bridge, driven through the isilhid library's HID object:
' connecting, configuring and reading/writing GPIO, setting I2C and SPI options, showing library
' and device info, unlocking test mode, moving the test slave address and choosing an IO page. The
' shared field status holds the last library return code, where 0 means success; a nonzero code
' goes to HandleStatus, or to HIDnotConnect for a failed GPIO read. Each connect, whether from the
' button or from form load, runs the same sequence: HIDconnection, then setupGPIO, setupI2C with
' repeat start on, and setupSPI(0, 0, 1). Register writes build the 8-bit write address by
' doubling the 7-bit address, and each write is logged through listboxobject. Load must call
' setupformobjectattributes before use, because that is where the I2C frequency radios are wired
' and the test-word checkboxes are created.
Imports isilhid

Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    Private Sub btnHIDConnect_Click(sender As Object, e As EventArgs) Handles btnHIDConnect.Click
        HIDconnection()

        ' Both branches set the same caption, so only the back colour shows whether HIDconnection
        ' succeeded. The configuration below runs even when the connect failed.
        If status = 0 Then 'RaaHidConnect: If status is 0 then HID device is connected
            btnHIDConnect.BackColor = Color.LimeGreen
            btnHIDConnect.Text = "CONNECT"
        Else
            btnHIDConnect.BackColor = Color.LightSalmon
            btnHIDConnect.Text = "CONNECT"
        End If

        setupGPIO()
        ' setupI2C reads RepeatStart, so it has to be set before that call. This resets the flag
        ' to on at every connect, whatever chkRepeatStart currently shows.
        RepeatStart = True 'default repeat start is enabled
        setupI2C()
        ' Default SPI setup: clock polarity 0, clock phase 0, slave select 1. These match
        ' unchecked CPOL and CPHA boxes and a checked CS box in chkSPIconfig_CheckedChanged.
        setupSPI(0, 0, 1)

    End Sub

    Sub setupGPIO()

        'set GPIO
        HID.isilhid_setGPIOvalue(0, 0)
        HID.isilhid_setGPIOconfig(0, 1, 0)

    End Sub

    Sub setupI2C()

        'set i2c
        If RepeatStart = False Then
            ' The first argument is the repeat-start flag: 0 here and 1 in the Else branch. The
            ' other two arguments are always 0.
            HID.isilhid_setI2Cconfig(0, 0, 0)
        Else 'I2C Repeat start
            HID.isilhid_setI2Cconfig(1, 0, 0)
        End If

    End Sub

    Sub setupSPI(clockPolarity As Byte, clockPhase As Byte, slaveSelect As Byte)

        ''set spi
        HID.isilhid_setSPIconfig(clockPolarity, clockPhase, slaveSelect)

    End Sub

    Private Sub btnGetDLLinfo_Click(sender As Object, e As EventArgs) Handles btnGetDLLinfo.Click
        GetDLLinfo()
        ' GetDLLinfo fills the shared DLLinfo string, which is shown here. GetHIDinfo below works
        ' the same way with HIDinfo.
        txtGetDLLinfo.Text = DLLinfo
    End Sub

    Private Sub btnGetHIDinfo_Click(sender As Object, e As EventArgs) Handles btnGetHIDinfo.Click
        GetHIDinfo()
        txtGetHIDinfo.Text = HIDinfo
    End Sub

    Private Sub btnClearHIDinfo_Click(sender As Object, e As EventArgs) Handles btnClearHIDinfo.Click
        txtGetHIDinfo.Text = ""
        txtGetDLLinfo.Text = ""
    End Sub


    Private Sub chkRepeatStart_CheckedChanged(sender As Object, e As EventArgs) Handles chkRepeatStart.CheckedChanged
        'Repeat Start
        If chkRepeatStart.Checked = False Then
            RepeatStart = False
        Else 'I2C Repeat start
            RepeatStart = True
        End If

        ' Sends the new setting to the bridge straight away rather than waiting for the next
        ' connect.
        setupI2C()

    End Sub

    ''' <summary>
    ''' One handler serves all three boxes, so any change rebuilds and sends all three SPI values
    ''' together. Each value is 0 or 1 depending on its box.
    ''' </summary>
    Private Sub chkSPIconfig_CheckedChanged(sender As Object, e As EventArgs) Handles chkCS.CheckedChanged, chkCPHA.CheckedChanged, chkCPOL.CheckedChanged
        'SPI Config
        Dim clkPolarity As Byte = 0
        Dim clkPhase As Byte = 0
        Dim slavsel As Byte = 0

        If chkCPOL.CheckState = CheckState.Checked Then clkPolarity = 1
        If chkCPHA.CheckState = CheckState.Checked Then clkPhase = 1
        If chkCS.CheckState = CheckState.Checked Then slavsel = 1

        setupSPI(clkPolarity, clkPhase, slavsel)

    End Sub
    Private Sub radioI2Cfreq_CheckedChanged(sender As Object, e As EventArgs)
        ' This handler is wired to radioI2Cfreq0 to radioI2Cfreq5 at run time in
        ' setupformobjectattributes. Sender.Checked is not tested, so it also runs for the radio
        ' being switched off.
        Dim selecteditem As Integer = getControlIndex(CType(sender, RadioButton))

        'I2C
        Select Case selecteditem
            Case 0
                I2Cfreq = 100
            Case 1
                I2Cfreq = 200
            Case 3
                I2Cfreq = 600
            Case 4
                I2Cfreq = 800
            Case 5
                I2Cfreq = 1000
            Case 10 '100kHz, PEC-EN
                I2Cfreq = 100
            Case 11 '200kHz, PEC-EN
                I2Cfreq = 200
            ' Index 2 has no Case of its own and lands here, giving 400. Frequencies appear to be
            ' in kHz, going by the inline comments.
            Case Else '400kHz default
                I2Cfreq = 400
        End Select

        status = HID.isilhid_setI2Cfrequency(I2Cfreq)

        If status = 0 Then
        Else
            HandleStatus()
        End If

    End Sub
    ''' <summary>
    ''' Handles all sixteen GPIO boxes. The "one" or "two" in the sender's name picks which shared
    ''' byte is rebuilt: CurrentGPIO1 or CurrentGPIO2. BtnWriteGPIO sends those two bytes.
    ''' </summary>
    Private Sub ChkGPIOport_CheckedChanged(sender As Object, e As EventArgs) Handles chkGPIOport_two0.CheckedChanged, chkGPIOport_two1.CheckedChanged, chkGPIOport_two2.CheckedChanged, chkGPIOport_two3.CheckedChanged, chkGPIOport_two4.CheckedChanged, chkGPIOport_two5.CheckedChanged, chkGPIOport_two6.CheckedChanged, chkGPIOport_two7.CheckedChanged, chkGPIOport_one0.CheckedChanged, chkGPIOport_one1.CheckedChanged, chkGPIOport_one2.CheckedChanged, chkGPIOport_one3.CheckedChanged, chkGPIOport_one4.CheckedChanged, chkGPIOport_one5.CheckedChanged, chkGPIOport_one6.CheckedChanged, chkGPIOport_one7.CheckedChanged
        'IYK checkbox handle from: form loading, changing value, writing to a port
        ReDim wordTemp(0 To 0)

        Dim tempbox As CheckBox = sender
        wordTemp = ValueSetGPIOport(tempbox)

        If tempbox.Name.Contains("one") Then CurrentGPIO1 = wordTemp(0)
        If tempbox.Name.Contains("two") Then CurrentGPIO2 = wordTemp(0)

    End Sub
    ''' <summary>
    ''' Rebuilds the whole 8-bit value of the port that contains myctrl, with box i giving bit i.
    ''' Example: only chkGPIOport_one0 and chkGPIOport_one3 checked gives 1 + 8 = 9 in element 0.
    ''' Element 1 is left at 0, and names with neither "one" nor "two" also return 0.
    ''' </summary>
    Private Function ValueSetGPIOport(myctrl As Control)
        Dim wordValue(0 To 1) As Byte
        Dim tmpByte As Byte = 0
        Dim mychkbox As String = myctrl.Name

        If myctrl.Name.Contains("one") Then
            For i As Integer = 0 To 7
                If DirectCast(getControlFromName(Me, "chkGPIOport_one" & i), CheckBox).CheckState = CheckState.Checked Then
                    tmpByte = tmpByte Or 2 ^ i
                End If
            Next

        ElseIf myctrl.Name.Contains("two") Then
            For i As Integer = 0 To 7
                If DirectCast(getControlFromName(Me, "chkGPIOport_two" & i), CheckBox).CheckState = CheckState.Checked Then
                    tmpByte = tmpByte Or 2 ^ i
                End If
            Next
        End If

        wordValue(0) = tmpByte ''0 is the same as 0.Low.BY , 1 is the same as 1.High.BY
        Return wordValue

    End Function
    Sub BtnReadGPIO_Click(sender As Object, e As EventArgs) Handles btnReadGPIO.Click
        Dim GPIOvalue As Byte
        Dim GPIOpinout As Byte

        Try
            ' The &H1 argument is passed as is. GPIOvalue and GPIOpinout come back through ByRef.
            ' GPIOvalue goes to the "one" boxes and GPIOpinout to the "two" boxes.
            status = HID.isilhid_getGPIOvalue(&H1, GPIOvalue, GPIOpinout)
            If status = 0 Then 'If statement is 0 then it is successful and the actions in here-if can be performed
                For i As Integer = 0 To 7
                    ' The expression is nonzero exactly when bit i is set. Example: GPIOvalue =
                    ' &H05 checks boxes 0 and 2 and clears the rest. Each change of CheckState
                    ' fires ChkGPIOport_CheckedChanged, so CurrentGPIO1 and CurrentGPIO2 end up
                    ' matching the read.
                    If ((GPIOvalue And (2 ^ i)) >> i) And True Then
                        DirectCast(getControlFromName(Me, "chkGPIOport_one" & i), CheckBox).CheckState = CheckState.Checked ''IYK checkbox handle
                    Else
                        DirectCast(getControlFromName(Me, "chkGPIOport_one" & i), CheckBox).CheckState = CheckState.Unchecked ''IYK checkbox handle

                    End If
                Next
                For i As Integer = 0 To 7
                    If ((GPIOpinout And (2 ^ i)) >> i) And True Then
                        DirectCast(getControlFromName(Me, "chkGPIOport_two" & i), CheckBox).CheckState = CheckState.Checked ''IYK checkbox handle
                    Else
                        DirectCast(getControlFromName(Me, "chkGPIOport_two" & i), CheckBox).CheckState = CheckState.Unchecked ''IYK checkbox handle
                    End If
                Next

            Else
                HIDnotConnect()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''writing GPIO
    Private Sub BtnWriteGPIO_Click(sender As Object, e As EventArgs) Handles btnWriteGPIO.Click

        Dim GPIOvalue As Byte
        Dim GPIOpinout As Byte

        ''IYK checking if the currentGPIO value can be passed to GPIOvalue and GPIOpinout
        GPIOvalue = CByte(CurrentGPIO1)
        GPIOpinout = CByte(CurrentGPIO2)

        Try
            HID.isilhid_setGPIOvalue(GPIOvalue, GPIOpinout)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnEnREAregspace_Click(sender As Object, e As EventArgs) Handles btnEnREAregspace.Click

        Dim slaveReadAddr, slaveWriteAddress As Byte
        Dim addr As Byte
        Dim writeNumBytes As Byte
        Dim readNumBytes As Byte
        Dim dataArray() As Integer
        Dim addrArray() As Integer
        Dim logAddr As Integer

        addr = I2Caddress
        ' Doubling shifts the 7-bit address into bits 7 to 1 and leaves bit 0 (the R/W bit) at 0
        ' for a write. Example: address &H12 becomes &H24.
        slaveWriteAddress = CByte((addr * 2) Or 0)
        writeNumBytes = 1
        ReDim addrArray(0 To writeNumBytes - 1)
        readNumBytes = 1
        ReDim dataArray(0 To readNumBytes - 1)

        ' Writes the single data byte 2 to register 149 (&H95) of the device at I2Caddress. The
        ' button turns green only if the write returns status 0.
        addrArray(0) = 149 'OTP Programming Enable
        dataArray(0) = 2 'Enable for OTP Programing delay

        status = HID.isilhid_writeI2C(slaveWriteAddress, readNumBytes, writeNumBytes, dataArray, addrArray, False)

        logAddr = addrArray(0)

        ' Only the register address and the first data byte are logged. The interface index is
        ' read from frmMain's combo box.
        listboxobject.setvalues(status, logAddr, dataArray(0), 0, SPIaddress, addr, My.Forms.frmMain.cboInterfaceSel.SelectedIndex)

        If status = 0 Then
        Else
            HandleStatus()
        End If

        If status = 0 Then
            btnEnREAregspace.BackColor = Color.LimeGreen
        Else
            btnEnREAregspace.ResetBackColor()
            btnEnREAregspace.UseVisualStyleBackColor = True
        End If

    End Sub

    ''' <summary>
    ''' Button index 0 enables test mode and index 1 disables it. The non-PMIC and PMIC paths write
    ''' different register sequences. Any failed write calls HandleStatus and exits before the
    ''' labels change, so the labels only report a fully completed sequence.
    ''' </summary>
    Private Sub btnTestModeAccess_Click(sender As Object, e As EventArgs) Handles btnTestModeAccess0.Click, btnTestModeAccess1.Click
        Dim index As Integer = getControlIndex(CType(sender, Button))
        Dim addr As Byte
        Dim slaveReadAddr, slaveWriteAddress As Byte
        Dim testRegAddr As Byte
        Dim regaddr As Byte

        Dim writeNumBytes As Byte
        Dim readNumBytes As Byte
        Dim dataArray() As Integer
        Dim addrArray() As Integer
        Dim logAddr As Integer

        If Not isPMIC Then              'NPMIC: non-PMIC

            addr = I2Caddress
            slaveWriteAddress = CByte((addr * 2) Or 0)

            ' The text box holds hex digits without a prefix, so "&H" is added before Val.
            ' txtI2Ctestaddr_TextChanged keeps the value within 0 to 127.
            testRegAddr = CByte(Val("&H" & txtI2Ctestaddr.Text))
            regaddr = CByte((testRegAddr * 2) Or 0)

            writeNumBytes = 1
            ReDim addrArray(0 To writeNumBytes - 1)
            readNumBytes = 3
            ReDim dataArray(0 To readNumBytes - 1)

            addrArray(0) = &HBD ''Register 0xBD
            If index = 0 Then
                Dim msb As Byte = (1 << 7)
                dataArray(0) = &H8B ''Access Code 0x8B
                dataArray(1) = &HD3 ''Access Code 0xD3
                ' Third data byte: bit 7 set, with the 7-bit test address below it. Example: test
                ' address &H1D gives &H80 Or &H1D = &H9D. On success the address is stored in
                ' I2Ctestaddress, which btnUpdateTestAddr_Click uses as its target.
                dataArray(2) = msb Or testRegAddr ''bit 7 is 1'b and the rest is value of test register addr

                status = HID.isilhid_writeI2C(slaveWriteAddress, readNumBytes, writeNumBytes, dataArray, addrArray, False)

                logAddr = addrArray(0)

                listboxobject.setvalues(status, logAddr, dataArray(0), 0, SPIaddress, addr, My.Forms.frmMain.cboInterfaceSel.SelectedIndex)

                If status = 0 Then
                    I2Ctestaddress = testRegAddr
                Else
                    HandleStatus()
                    Exit Sub
                End If
            Else
                'disable test mode, unlock test modes
                addrArray(0) = &HBF ''Register 0xBF
                ' The disable path writes 0 to register &HBF first and then two zero bytes at
                ' &HBD. ReDim without Preserve makes a new zeroed array of the required size each
                ' time.
                readNumBytes = 1
                ReDim dataArray(readNumBytes - 1)
                dataArray(0) = 0

                status = HID.isilhid_writeI2C(slaveWriteAddress, readNumBytes, writeNumBytes, dataArray, addrArray, False)

                logAddr = addrArray(0)

                listboxobject.setvalues(status, logAddr, dataArray(0), 0, SPIaddress, addr, My.Forms.frmMain.cboInterfaceSel.SelectedIndex)
                If status = 0 Then
                Else
                    HandleStatus()
                    Exit Sub
                End If

                'enable test mode, lock test modes
                addrArray(0) = &HBD ''Register 0xBD
                readNumBytes = 2
                ReDim dataArray(readNumBytes - 1)
                dataArray(0) = 0
                dataArray(1) = 0

                status = HID.isilhid_writeI2C(slaveWriteAddress, readNumBytes, writeNumBytes, dataArray, addrArray, False)

                logAddr = addrArray(0)

                listboxobject.setvalues(status, logAddr, dataArray(0), 0, SPIaddress, addr, My.Forms.frmMain.cboInterfaceSel.SelectedIndex)
                If status = 0 Then
                Else
                    HandleStatus()
                    Exit Sub
                End If
            End If

        Else

            addr = I2Caddress
            slaveWriteAddress = CByte((addr * 2) Or 0)
            writeNumBytes = 1
            ReDim addrArray(0 To writeNumBytes - 1)

            readNumBytes = 1
            ReDim dataArray(0 To readNumBytes - 1)

            ' Writes one byte to each register in IO_KEY_REGADDR: the matching IO_KEY entry to
            ' enable, or 0 to disable. IO_KEY needs at least as many entries as IO_KEY_REGADDR.
            For i As Integer = 0 To UBound(IO_KEY_REGADDR)

                addrArray(0) = IO_KEY_REGADDR(i)
                If index = 0 Then
                    dataArray(0) = IO_KEY(i)
                Else
                    dataArray(0) = &H0
                End If

                status = HID.isilhid_writeI2C(slaveWriteAddress, readNumBytes, writeNumBytes, dataArray, addrArray, False)

                logAddr = addrArray(0)

                listboxobject.setvalues(status, logAddr, dataArray(0), 0, SPIaddress, addr, My.Forms.frmMain.cboInterfaceSel.SelectedIndex)

                If status = 0 Then
                Else
                    HandleStatus()
                    Exit Sub
                End If

            Next i

        End If

        If index = 0 Then
            lblInTestMode.Text = "Test Mode Enabled"
            lblInTestMode.ForeColor = Color.Green
            lblDeviceAddr.ForeColor = SystemColors.ControlText
        Else
            lblInTestMode.Text = "Test Mode Disabled"
            lblInTestMode.ForeColor = Color.Red
            lblDeviceAddr.ForeColor = Color.DimGray
        End If

    End Sub

    Private Sub txtI2Ctestaddr_TextChanged(sender As Object, e As EventArgs) Handles txtI2Ctestaddr.TextChanged
        If preventInputPause = False Then
            ' Unless preventInputPause is set, the check waits 800 ms on each keystroke so a
            ' partly typed value is not clamped.
            Pause(800) 'wait after some time after the user finishes typing in input to start check
        End If

        ' Non-numeric or empty text is reset to 0. Values above 127 are clamped to 127, the
        ' largest 7-bit I2C address. Example: "FF" is 255 and becomes 127.
        If numberIsNotValid("&H" & txtI2Ctestaddr.Text) Then txtI2Ctestaddr.Text = hexpad(0, 8)

        If Val("&H" & txtI2Ctestaddr.Text) > 127 Then txtI2Ctestaddr.Text = hexpad(127, 8)
        If Val("&H" & txtI2Ctestaddr.Text) < 0 Then txtI2Ctestaddr.Text = hexpad(0, 8)

    End Sub
    Function numberIsNotValid(Num As String) As Boolean
        ' Or evaluates both sides. The caller always passes "&H" plus the text, so Num is never
        ' empty here, and the prefix lets IsNumeric accept hex digits.
        Return Num = "" Or Not (IsNumeric(Num))
    End Function

    Private Sub btnUpdateTestAddr_Click(sender As Object, e As EventArgs) Handles btnUpdateTestAddr.Click

        Dim addr As Byte
        Dim writeNumBytes As Byte
        Dim readNumBytes As Byte
        Dim addrArray() As Integer
        Dim dataArray() As Integer

        ' The target is the test-mode slave address last stored by this form, shifted for a write.
        addr = CByte((I2Ctestaddress * 2) Or 0)
        writeNumBytes = 2
        ReDim addrArray(0 To writeNumBytes - 1)

        If TwoByteWrite = False Then readNumBytes = 1 Else readNumBytes = 2
        ReDim dataArray(0 To readNumBytes)

        ' Register address bytes 0 and 191 (&HBF). TwoByteWrite decides whether the new address
        ' goes alone or after a leading 0 byte.
        addrArray(0) = 0 'programceil
        addrArray(1) = 191 'programceil

        If TwoByteWrite = False Then
            dataArray(0) = CInt(Val("&H" & txtI2Ctestaddr.Text))
        Else
            dataArray(0) = 0
            dataArray(1) = CInt(Val("&H" & txtI2Ctestaddr.Text))
        End If

        status = HID.isilhid_writeI2C(addr, readNumBytes, writeNumBytes, dataArray, addrArray, False)

        If status = 0 Then
            ' Stores the new address only after a successful write, so the next update is sent to
            ' the address the device now answers on.
            I2Ctestaddress = CByte(Val("&H" & txtI2Ctestaddr.Text))
        Else
            HandleStatus()
        End If

    End Sub

    Private Sub btnIOPAGEset_Click(sender As Object, e As EventArgs) Handles btnIOPAGEset.Click
        Dim myPage As Byte
        ' The combo index is used as the page number directly, because the combo holds one entry
        ' per isPageUsed element in order. "N/A" entries can still be selected and sent.
        myPage = cboIOPAGE.SelectedIndex
        SetIO_PAGE_PMIC(myPage)

    End Sub

    Private Sub SetIO_PAGE_PMIC(myPage As Integer)
        Dim tmpMask As Integer = &H0
        Dim tmpWord(0 To 0) As Integer

        tmpWord(0) = myPage

        ' On non-PMIC parts nothing is written. The page number is passed as the data word to
        ' WriteI2C along with a mask of 0.
        If isPMIC Then
            WriteI2C(I2Caddress, 0, 0, tmpMask, 0, tmpWord(0), False, False, False, False, False, 0, 30, False, False)
        End If

    End Sub

    Private Sub frmExtras_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Clears the shared status so leftover codes from other forms are not treated as failures.
        status = 0

        ''IYK Clear board data
        Array.Clear(RegVal2D, 0, RegVal2D.Length)
        Array.Clear(dumpRegVal2D, 0, dumpRegVal2D.Length)

        'IYK for hiding hiddongle
        GroupBox1.Visible = isHIDdonglesetup
        GroupBox19.Visible = isHIDdonglesetup
        GroupBox27.Visible = isHIDdonglesetup

        '''''IYK attempting HIDconnect

        If doHIDconnect Then

            ' Same connect and setup sequence as btnHIDConnect_Click, run only when doHIDconnect
            ' is set.
            HIDconnection()

            If status = 0 Then 'RaaHidConnect: If status is 0 then HID device is connected
                btnHIDConnect.BackColor = Color.LimeGreen
                btnHIDConnect.Text = "CONNECT"
            Else
                btnHIDConnect.BackColor = Color.LightSalmon
                btnHIDConnect.Text = "CONNECT"
            End If

            setupGPIO()
            RepeatStart = True 'default repeat start is enabled
            setupI2C()
            setupSPI(0, 0, 1)

        End If
        'As MultiLines, or only 1 Line with tabs
        If isMultiLineTabs = True Then
            tabBank.Multiline = True
            tabBank.SizeMode = TabSizeMode.FillToRight
        Else
            'if not multiline, can set the tabs anyway you want here.
        End If


        ' The tab control is hidden while OpenLoadFile and setupformobjectattributes build its
        ' content, and shown once afterwards. setupformobjectattributes may remove TabPage7, so
        ' TabCount below is read after that removal.
        tabBank.Visible = False
        OpenLoadFile()
        setupformobjectattributes()
        tabBank.Visible = True

        If tabBank.TabCount >= 2 Then
            'there might be some tabs as made below
            'if isEngineeringMode then select tab(1), else select tab(0)
            If isEngineeringMode Then tabBank.SelectedIndex = 1 Else tabBank.SelectedIndex = 0
        Else
            tabBank.SelectedIndex = 0
        End If


        txtTotalReg.Text = CStr(TestRegCount)
        txtRegSize.Text = CStr(TestRegSize)
        txtWPaddr.Text = hexpad(SlaveAddr1A, 8) & ", " & hexpad(SlaveAddr1B, 8)
        txtSlaveAddr.Text = hexpad(SlaveAddr2A, 8) & ", " & hexpad(SlaveAddr2B, 8)


        ' The worker supports progress reports and cancellation. Its handlers are attached here,
        ' once per load.
        bw.WorkerReportsProgress = True
        bw.WorkerSupportsCancellation = True
        AddHandler bw.DoWork, AddressOf bw_DoWork
        AddHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted
    End Sub

    Private Sub setupformobjectattributes()

        Text = PARTNUM + " " + TITLE

        lblInTestMode.Text = "Test Mode Disabled"
        lblInTestMode.ForeColor = Color.Red
        lblDeviceAddr.ForeColor = Color.DimGray

        ' The access register and access code labels are shown only for one specific part number.
        ' Other parts hide the access code label.
        If PARTNUM = "RAA215300" Then
            lblAccessReg.Text = "Access Reg: 0xBD/BE"
            lblAccessCode.Text = "Access Code: 0x" & hexpad(&H8B, 8) & "/" & hexpad(&HD3, 8)
        Else
            lblAccessCode.Visible = False
        End If

        ' Starts disabled, so the update button cannot be used at load.
        btnUpdateTestAddr.Enabled = False

        ''I2C
        AddHandler radioI2Cfreq0.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq1.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq2.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq3.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq4.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged
        AddHandler radioI2Cfreq5.CheckedChanged, AddressOf radioI2Cfreq_CheckedChanged

        Dim manualbit As CheckBox

        For i As Integer = 0 To 7
            ''IYK manual testrequirements -- special cases will be 10, 11, 14, 35h.
            manualbit = New CheckBox
            With manualbit
                .Size = New Size(29, 31)
                ' Lays out bits right to left, 22 pixels apart: b0 at x=470 down to b7 at x=316.
                ' The second loop places b8 at 274 and b15 at 120, leaving an extra 20-pixel gap
                ' between the two bytes.
                .Location = New Point(470 - 22 * i, 16)
                .Name = "chkTestWord" & i
                .CheckAlign = ContentAlignment.BottomCenter
                .Text = "b" & i
                .Font = New Font("Microsoft Sans Serif", 7, FontStyle.Regular)
                .TextAlign = ContentAlignment.BottomCenter
            End With
            manualbox.Controls.Add(manualbit)
            AddHandler manualbit.CheckedChanged, AddressOf chkTestWord_CheckedChanged
        Next i

        For i As Integer = 8 To 15
            ''IYK manual testrequirements -- special cases will be 10, 11, 14, 35h.
            manualbit = New CheckBox
            With manualbit
                .Size = New Size(29, 31)
                .Location = New Point(450 - 22 * i, 16)
                .Name = "chkTestWord" & i
                .CheckAlign = ContentAlignment.BottomCenter
                .Text = "b" & i
                .Font = New Font("Microsoft Sans Serif", 7, FontStyle.Regular)
                .TextAlign = ContentAlignment.BottomCenter
            End With
            manualbox.Controls.Add(manualbit)
            AddHandler manualbit.CheckedChanged, AddressOf chkTestWord_CheckedChanged
        Next i

        ' For registers of 8 bits or fewer, the upper-byte boxes b8 to b15 and the MSB text box
        ' are disabled.
        If TestRegSize <= 8 Then
            For i As Integer = 8 To 15
                CType(getControlFromName(Me, "chkTestWord" & i), CheckBox).Enabled = False
            Next
            txtUpDnManualMSB.Enabled = False
        End If

        If UseB14 = False Then btnSetAllBit14.Visible = False

        If isPMIC = False Then
            Dim isPMICisFALSE As Boolean = True
            gboxIOPAGE.Visible = False

        Else

            Dim isPMICisTRUE As Boolean = False

            'set value of IO page and their text
            Dim pagenum As Byte = &H0

            With cboIOPAGE
                ' Adds one combo entry per isPageUsed flag, so the item index equals the page
                ' number. Example: the third flag, if true, adds "Page 2".
                For Each pageUsed As Boolean In isPageUsed
                    If pageUsed = True Then
                        .Items.Add("Page " & pagenum)
                    Else
                        .Items.Add("N/A")
                    End If
                    pagenum = pagenum + 1
                Next pageUsed
                .SelectedIndex = 0
                .Enabled = True

            End With
        End If

        ' Outside engineering mode the test-mode and manual controls are hidden and TabPage7 is
        ' removed. That removal can leave fewer than two tabs for the check in frmExtras_Load.
        If isEngineeringMode Then
            Text = PARTNUM + " Bitwise Access (Engineering Mode)"
        Else
            manualbox.Visible = False
            lblInTestMode.Visible = False
            btnTestModeAccess0.Visible = False
            btnTestModeAccess1.Visible = False
            gboxIOPAGE.Visible = False

            'remove tabpage if not enabled
            tabBank.TabPages.Remove(TabPage7)
        End If

        ' Setting this text fires txtI2Ctestaddr_TextChanged, including its pause unless
        ' preventInputPause is set. &H1D is within the 0 to 127 range, so it is kept.
        txtI2Ctestaddr.Text = hexpad(&H1D, 8)
        txtManAddr.Text = hexpad(&H1D, 8)
        ' Copies the loaded slave addresses into the shared fields used elsewhere.
        WP_SLAVE_ADDR_0 = SlaveAddr1A
        WP_SLAVE_ADDR_1 = SlaveAddr1B
        SLAVE_ADDR_0 = SlaveAddr2A
        SLAVE_ADDR_1 = SlaveAddr2B
    End Sub

End Class
