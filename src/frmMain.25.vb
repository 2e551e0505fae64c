' Drives a form's hardware panel over an HID adapter: option controls push I2C and SPI settings,
' test-mode entry writes key registers, a register dump reads 256 addresses into a shared array
' and saves it, a sweep reports slave addresses whose reads succeed, and two script paths replay
' log lines or comma-separated files as I2C reads, I2C writes or SPMI writes. The transfer
' routines report through the shared form-level status value rather than through return codes, so
' each check of status has to come straight after the transaction it judges. Form-level arrays
' such as wordTemp and dumpRegVal2D carry read results between the calls and the save step.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Cancellation source for the background task. It stays Nothing until something assigns it,
    ''' which is why the cancel handler tests it before calling Cancel.
    ''' </summary>
    Private cts As System.Threading.CancellationTokenSource

    ''' <summary>
    ''' The flag is set before setupI2C runs, so the setup call always sees the checkbox's new
    ''' state.
    ''' </summary>
    Private Sub chkRepeatStart_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRepeatStart.CheckedChanged
        If Not chkRepeatStart.Checked Then
            RepeatStart = False
        Else
            RepeatStart = True
        End If
        setupI2C()
    End Sub

    ''' <summary>
    ''' One handler serves all three checkboxes and rebuilds every bit from the current check
    ''' states, so setupSPI always gets the full configuration, e.g. CPOL checked, CPHA clear and CS
    ''' checked gives setupSPI(1, 0, 1).
    ''' </summary>
    Private Sub chkSPIconfig_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkCPOL.CheckedChanged, chkCPHA.CheckedChanged, chkCS.CheckedChanged
        Dim clkPolarity As Byte = 0
        Dim phaseCtrl As Byte = 0
        Dim CS As Byte = 0
        If chkCPOL.CheckState = CheckState.Checked Then clkPolarity = 1
        If chkCPHA.CheckState = CheckState.Checked Then phaseCtrl = 1
        If chkCS.CheckState = CheckState.Checked Then CS = 1
        setupSPI(clkPolarity, phaseCtrl, CS)
    End Sub

    ''' <summary>
    ''' Maps the index of the sender from getControlIndex to a frequency, e.g. index 3 gives 600 and
    ''' index 11 gives 200. Index 2 and every index not listed (such as 12 to 14) fall to Case Else
    ''' and select 400. The value is sent to the adapter at once, and a nonzero status is passed to
    ''' HandleStatus.
    ''' </summary>
    Private Sub radioI2Cfreq_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim controlindex As Integer
        controlindex = getControlIndex(sender)
        Select Case controlindex
            Case 0
                I2Cfreq = 100
            Case 1
                I2Cfreq = 200
            Case 3 'current index jump from 2 to 3 due to the hidden 300k checkbox 
                I2Cfreq = 600
            Case 4
                I2Cfreq = 800
            Case 5
                I2Cfreq = 1000
            Case 10
                I2Cfreq = 100
            Case 11
                I2Cfreq = 200
            Case 15
                I2Cfreq = 1000
            Case Else
                I2Cfreq = 400
        End Select
        ' Zero means success and needs no action; any other code goes to HandleStatus.
        status = HID.isilhid_setI2Cfrequency(I2Cfreq)
        If status = 0 Then
        Else
            HandleStatus()
        End If
    End Sub
    Private Sub btnReadDump_Click(sender As System.Object, e As System.EventArgs) Handles btnReadDump.Click
        RegDump()
    End Sub
    'subroutine to enter IC test mode 
    'arguments: myindex, type Integer. 
    'When myindex=0, standard method to enter test mode will be used.
    'When myindex=1, entry method to enter test mode as utilized for RAA217001 family.
    Sub EnterTestMode(myindex As Integer)
        ' Method 0 writes the key values; any other value writes zeros to the same registers, or
        ' takes the branch with no confirmation prompt.
        Dim enterMethod As Integer 'Integer to identify the method to enter test mode
        enterMethod = myindex
        ' In this branch each register in IO_KEY_REGADDR gets its own one-byte write, in table
        ' order. IO_KEY must be at least as long as IO_KEY_REGADDR when method 0 is used.
        If (isPMIC = True) Then
            Dim i As Integer
            Dim ID As Byte = 0
            Dim slaveI2CAddress, newI2CAddress, devid_newI2CAddress As Byte
            Dim numbytes As Byte
            Dim Reg_Addr() As Integer
            Dim Reg_Data_temp() As Integer
            Dim maxbytes As Byte
            slaveI2CAddress = I2Caddress
            ' Shifts the 7-bit address left by one to form the write address with the read/write
            ' bit clear, e.g. 0x12 becomes 0x24; the Or 0 changes nothing.
            newI2CAddress = CByte((slaveI2CAddress * 2) Or 0)
            devid_newI2CAddress = CByte((ID * 2) Or 0)
            numbytes = 1
            maxbytes = 1
            ReDim Reg_Addr(numbytes - 1)
            ReDim Reg_Data_temp(maxbytes - 1)
            For i = 0 To UBound(IO_KEY_REGADDR)
                Reg_Addr(0) = IO_KEY_REGADDR(i)
                If enterMethod = 0 Then
                    Reg_Data_temp(0) = IO_KEY(i)
                Else
                    Reg_Data_temp(0) = 0
                End If
                ' The final False argument is passed with the address and data arrays; status from
                ' this call decides whether the sequence goes on.
                status = HID.isilhid_writeI2C(newI2CAddress, maxbytes, numbytes, Reg_Data_temp, Reg_Addr, False)
                'May check if register value has been applied
                Dim RegVal As Integer = Reg_Addr(0)
                ' Each write is logged with its status before the status is checked, so a failed
                ' write still appears in the log.
                listboxobject.setvalues(status, RegVal, Reg_Data_temp(0), 0, SPIaddress, slaveI2CAddress, cboInterfaceSel.SelectedIndex)
                ' The first failed write ends the routine, so the remaining keys are never written
                ' and the device may be only partly keyed.
                If status = 0 Then
                Else
                    HandleStatus()
                    Exit Sub
                End If
            Next i
        Else 'this segment of code will only be run for Elmerex PMICs
            ' This branch writes a fixed pair of registers, F8 and then F9, through WriteI2C.
            Dim vproglevel As Integer
            Dim registeraddress As Integer
            Dim bytearray As Byte() = {&H0, &H0}
            If enterMethod = 0 Then
                ' Asks the user to confirm the voltage condition; only a result of 6, the value of
                ' MsgBoxResult.Yes, goes on to the writes.
                vproglevel = myMsgBox("About to attempt Test Mode Access!" & vbCrLf & "Is VPROG_TEST > VIH?", "Elmerex", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If vproglevel = 6 Then
                    registeraddress = &HF8
                    bytearray(0) = &H0
                    bytearray(1) = &H8B
                    WriteI2C(I2Caddress, 0, 0, registeraddress, bytearray(0), bytearray(1), False, False, False, False, False, 0, 30, False, False)
                    ' F9 is written only if the F8 write left status at zero, which keeps the
                    ' two-step order.
                    If status = 0 Then
                        registeraddress = &HF9
                        bytearray(1) = &HD3
                        WriteI2C(I2Caddress, 0, 0, registeraddress, bytearray(0), bytearray(1), False, False, False, False, False, 0, 30, False, False)
                    End If
                Else
                End If
            Else
                ' The second method writes zero to both registers in the same F8-then-F9 order,
                ' without asking the user.
                bytearray(0) = &H0
                bytearray(1) = &H0
                registeraddress = &HF8
                WriteI2C(I2Caddress, 0, 0, registeraddress, bytearray(0), bytearray(1), False, False, False, False, False, 0, 30, False, False)
                If status = 0 Then
                    registeraddress = &HF9
                    WriteI2C(I2Caddress, 0, 0, registeraddress, bytearray(0), bytearray(1), False, False, False, False, False, 0, 30, False, False)
                End If
            End If
        End If
    End Sub
    'subroutine to set the page select for ChargerIC
    Private Sub SetIO_PAGE_PMIC(myPage As Integer) 'calling routine must check if IO_PAGE should be incremented
        'Flexible page select bit. By default for ChargerIC (RAA215300), page 0 (Register page) is required
        Dim registeraddress As Integer = 0
        ' The page number goes out as the data byte to register 0, and only when isPMIC is set;
        ' otherwise the routine does nothing. The caller decides which page to pass.
        Dim textArray(0) As Integer
        textArray(0) = myPage
        If isPMIC = True Then
            modGlobalSub.WriteI2C(I2Caddress, 0, 0, registeraddress, 0, textArray(0), False, False, False, False, False, 0, 30, False, False)
        End If
    End Sub
    'subroutine to dump all registers
    Public Sub RegDump()
        ' Reads addresses 0 to 255 one byte at a time into column 0 of dumpRegVal2D and then saves
        ' the result. Addresses 0 to 19 come from I2CRTCaddress and 20 to 255 from I2Caddress.
        Dim loopindex As Integer
        Dim filename As String
        ' Clears the shared dump array first so values left by an earlier dump cannot be saved
        ' with this one.
        Array.Clear(dumpRegVal2D, 0, dumpRegVal2D.Length)
        Dim regIndex As Long
        Dim macroDumpArray() As Integer
        Dim dumpLockObj = New Object
        Dim flagForComMismatch As Boolean = False

        Try
            For loopindex = 0 To &HFF

                If isHIDconnected Then
                    ' The two tests split the range with no overlap, e.g. index 19 reads from the
                    ' RTC address and index 20 from the main address.
                    If loopindex < 20 Then
                        wordTemp = ReadI2C(I2CRTCaddress, 0, loopindex, False, 1, False, False, False)
                    End If
                    If loopindex > 19 Then
                        wordTemp = ReadI2C(I2Caddress, 0, loopindex, False, 1, False, False, False)
                    End If

                    ' On a failed read, status is reset to zero so later code does not inherit the
                    ' error, and the jump skips FileSave, so an aborted dump writes no file.
                    If status = 0 Then
                        dumpRegVal2D(loopindex, 0) = wordTemp(0)
                    Else
                        'trap status here
                        status = 0
                        myMsgBox("An error occured while reading the IC registers." & vbCrLf & "Dump process aborted!", "Elmerex", MsgBoxStyle.Information)
                        GoTo EndDump
                    End If
                    ' Waits 5 ms between reads, so a full dump takes at least about 1.3 seconds.
                    Sleep(5)
                Else
                    ' If the HID link drops partway through, the routine jumps to cleanup and
                    ' saves nothing.
                    GoTo EndDump
                End If
            Next loopindex
            filename = "_REG_DUMP_1"
            ' The save runs before the arrays are cleared below, so any use of the dump values has
            ' to happen within this call.
            FileSave(filename, True)
' Both the success path and the abort paths arrive here, so both buffers are emptied and "dump
' completed" is shown even after an abort.
EndDump:
            Array.Clear(wordTemp, 0, wordTemp.Length)
            Array.Clear(dumpRegVal2D, 0, dumpRegVal2D.Length)
            MsgBox("dump completed")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
        End Try
    End Sub
    'subroutine to search all slave addresses where ACK is received
    Public Sub btnSearchAllSlaveAddr0_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchAllSlaveAddr0.Click
        ' Cleared at the start so the summary boxes below are shown unless something sets the flag
        ' during the sweep.
        preventMsgBox = False
        Dim newSlaveAddr As Byte
        Dim ID, maxbytes As Byte
        Dim regaddr(), bc() As Integer 'regaddr(): register address of the SMBUS transaction; bc(): number of data payload to be read/write
        Dim regvalue(0) As Integer 'regvalue(): register value of the SMBUS transaction
        Dim readarray() As Byte
        Dim AllSlaveAddrFound As String
        Dim stepregaddr, stepregaddr0, stepregaddr1 As Integer

        regvalue(0) = 0
        maxbytes = 1
        ReDim bc(maxbytes - 1)
        bc(0) = 2
        ID = 1
        ReDim regaddr(ID - 1)
        regaddr(0) = 0
        AllSlaveAddrFound = ""
        Try
            ' Each range picks a step of 1 or -1 so the For loop can count either way, e.g. a
            ' sweep from 0x50 down to 0x48 uses -1. Equal bounds use 1 and give a single pass.
            If numUpDnSlaveAddrSweep0.Value < numUpDnSlaveAddrSweep1.Value Or numUpDnSlaveAddrSweep0.Value = numUpDnSlaveAddrSweep1.Value Then stepregaddr0 = 1
            If numUpDnSlaveAddrSweep0.Value > numUpDnSlaveAddrSweep1.Value Then stepregaddr0 = -1

            If numUpDnSlaveAddrSweep2.Value < numUpDnSlaveAddrSweep3.Value Or numUpDnSlaveAddrSweep2.Value = numUpDnSlaveAddrSweep3.Value Then stepregaddr1 = 1
            If numUpDnSlaveAddrSweep2.Value > numUpDnSlaveAddrSweep3.Value Then stepregaddr1 = -1
            For i As Integer = numUpDnSlaveAddrSweep0.Value To numUpDnSlaveAddrSweep1.Value Step stepregaddr0
                newSlaveAddr = i
                ' Reads every register in the second range for the current address. Only the
                ' status left by the last read in this loop is tested below, so an address is
                ' reported when its final register read succeeds.
                For j As Integer = numUpDnSlaveAddrSweep2.Value To numUpDnSlaveAddrSweep3.Value Step stepregaddr1
                    stepregaddr = j
                    readarray = ReadI2C(newSlaveAddr, 0, j, False, 1, False, False, True)
                Next j
                If status = 0 Then
                    ' The found address is added to one string that is shown in a single box at
                    ' the end.
                    AllSlaveAddrFound &= vbCrLf & "Valid I2C Slave address: " & hexpad(newSlaveAddr, 8)
                End If
            Next i
            If Not (AllSlaveAddrFound = "") Then
                If preventMsgBox = False Then MsgBox(AllSlaveAddrFound)
            Else
                If preventMsgBox = False Then MsgBox("No I2C slave address found in the range.")
            End If
        Catch ex As Exception
            ' Rethrows to the caller, so a failure in the sweep is not reported here.
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' While the link is on, the end value is locked to the start value, so the register sweep
    ''' covers one register.
    ''' </summary>
    Private Sub chkboxLinkRegAddrStSp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkboxLinkRegAddrStSp.CheckedChanged
        If chkboxLinkRegAddrStSp.CheckState = CheckState.Checked Then
            numUpDnSlaveAddrSweep3.Enabled = False
            numUpDnSlaveAddrSweep3.Value = numUpDnSlaveAddrSweep2.Value
        Else
            numUpDnSlaveAddrSweep3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps the linked end value following the start value whenever the start changes.
    ''' </summary>
    Private Sub numUpDnSlaveAddrSweep2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numUpDnSlaveAddrSweep2.ValueChanged
        If chkboxLinkRegAddrStSp.CheckState = CheckState.Checked Then
            numUpDnSlaveAddrSweep3.Value = numUpDnSlaveAddrSweep2.Value
        Else
        End If
    End Sub

    'selected log section


    Private Sub clearlog1_Click(sender As Object, e As EventArgs) Handles clearlog1.Click
        listboxobject.Clearlogfile()
    End Sub

    Private Sub savelog1_Click(sender As Object, e As EventArgs) Handles savelog1.Click
        listboxobject.Savelogtotxtfile()
    End Sub

    ''' <summary>
    ''' Enter replays the selected log line as one transaction, and Space moves the selection to the
    ''' last item so replay can work backwards from the end.
    ''' </summary>
    Private Sub listBox_LOG_KeyDown(sender As Object, e As KeyEventArgs) Handles listBox_LOG.KeyDown 'used as a script entry function
        Dim linetoparse As String, slicedstring As String, parsedstring() As String
        Dim attemptmsgboxresult As MsgBoxResult
        If e.KeyCode = Keys.Enter Then
            If listBox_LOG.SelectedItem Is Nothing Then Return
            linetoparse = listBox_LOG.SelectedItem
            ' Runs of two or more spaces become commas so a column-aligned log line splits into
            ' fields, e.g. "a  0X50   WRITE" becomes "a,0X50,WRITE". Field 1 is the slave, 2 the
            ' operation, 3 the register, 4 the data and 6 the interface; field 5 is not read. A
            ' line with fewer than seven fields throws in the indexing and lands in the Catch.
            slicedstring = Regex.Replace(linetoparse, " {2,}", ",")
            Try
                parsedstring = slicedstring.Split(",")
                parsedstring(1) = parsedstring(1).Trim.ToUpper
                parsedstring(2) = parsedstring(2).Trim.ToUpper
                parsedstring(3) = parsedstring(3).Trim.ToUpper
                parsedstring(4) = parsedstring(4).Trim.ToUpper
                parsedstring(6) = parsedstring(6).Trim.ToUpper
                Dim slaveaddress, regaddress As Integer
                Dim myIntArray(0) As Integer

                slaveaddress = ConvertHexString(parsedstring(1))
                regaddress = ConvertHexString(parsedstring(3))
                myIntArray(0) = ConvertHexString(parsedstring(4))


                If isHIDconnected = True Then
                    ' The interface named in the line has to match the selector, index 0 for I2C
                    ' and index 1 for SPMI; any other pairing asks the user whether to continue.
                    If parsedstring(6).Contains("I2C") AndAlso cboInterfaceSel.SelectedIndex = 0 Then
                        If parsedstring(2) = "WRITE" Then
                            WriteI2C(slaveaddress, 0, 0, regaddress, 0, myIntArray(0), False, False, False, False, False, 0, 30, False, False)
                        End If
                        If parsedstring(2) = "READ" Then
                            ' Reads use the form's TwoByteWrite setting, so the width of the
                            ' register address follows the current GUI setting and not the log
                            ' line.
                            ReadI2C(slaveaddress, 0, regaddress, TwoByteWrite, 1, False, False, False)
                        End If
                        Sleep(10)
                        If status = 0 Then

                        Else
                            Return
                        End If
                    ElseIf parsedstring(6).Contains("SPMI") AndAlso cboInterfaceSel.SelectedIndex = 1 Then
                        doSPMI.CMD_ext_reg_write_long(slaveaddress, regaddress, myIntArray, 0, 0, 0)
                        Sleep(250)
                    Else
                        attemptmsgboxresult = CInt(myMsgBox("Mismatch in Log file interface and GUI selected interface type at selected line::" & (Me.listBox_LOG.SelectedIndex + 1) & vbCrLf & "Press <Ok> to continue, Press <Cancel> to end the script", "Elmerex", MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel))
                        If attemptmsgboxresult = MsgBoxResult.Cancel Then
                            Return
                        End If
                    End If
                Else
                    myMsgBox("Lost HID connection. Script routine terminated", "Elmerex", MsgBoxStyle.Exclamation)
                End If
                ' Moves the selection up one line so pressing Enter again replays the previous
                ' entry. From the first line the index becomes -1, which clears the selection, and
                ' the next Enter returns early.
                Me.listBox_LOG.SelectedIndex = Me.listBox_LOG.SelectedIndex - 1
            Catch ex As Exception
                MsgBox("exception")
                Throw ex
            End Try

        ElseIf e.KeyCode = Keys.Space Then

            ' Space selects the last log item, the starting point for stepping backwards with
            ' Enter.
            Me.listBox_LOG.SelectedIndex = Me.listBox_LOG.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' Runs a comma-separated script file line by line. The first line is skipped as a header,
    ''' lines whose first field contains "//" are skipped, and every other line becomes an I2C read
    ''' or write or an SPMI write, repeated by an optional eighth field.
    ''' </summary>
    Private Sub btnScriptPath_Click(sender As Object, e As EventArgs) Handles btnScriptPath.Click

        Dim newFileParser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim newfiledialog As New OpenFileDialog
        Dim parsedstring() As String
        Dim attemptmsgboxresult As MsgBoxResult
        ' The repeat count defaults to 1 and is reset after every line, so a count on one line
        ' never carries into the next.
        Dim loop_UI_val As Integer = 1
        Dim enteredFormBackTitle As String = Me.Text

        newfiledialog.Title = "Select File to Open"
        newfiledialog.RestoreDirectory = True
        newfiledialog.Filter = "Plain Text (*.txt)|*.txt"

        Try
            If newfiledialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                newFileParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(newfiledialog.FileName)
                If Not (newFileParser Is Nothing) Then
                    ' The caption shows the file while it runs; it is restored at EndScript and on
                    ' the rethrow path.
                    Me.Text = "Processing " & newfiledialog.FileName 'will hold the pop up filename
                    Sleep(750) 'add a delay for pop up form to show

                    newFileParser.TextFieldType = FileIO.FieldType.Delimited
                    newFileParser.SetDelimiters(",")
                    newFileParser.TrimWhiteSpace = True

                    Dim linecount As Integer = 0
                    While Not newFileParser.EndOfData
                        Try
                            parsedstring = newFileParser.ReadFields()

                            If linecount = 0 Then

                            Else
                                If parsedstring(0).Contains("//") Then 'use double cases when running a macro. single cases when in-field as log file.

                                Else
                                    parsedstring(1) = parsedstring(1).Trim.ToUpper
                                    parsedstring(2) = parsedstring(2).Trim.ToUpper
                                    parsedstring(3) = parsedstring(3).Trim.ToUpper
                                    parsedstring(4) = parsedstring(4).Trim.ToUpper
                                    parsedstring(6) = parsedstring(6).Trim.ToUpper

                                    Dim slaveaddress, regaddress As Integer
                                    Dim myIntArray(0) As Integer
                                    slaveaddress = ConvertHexString(parsedstring(1))
                                    regaddress = ConvertHexString(parsedstring(3))

                                    myIntArray(0) = ConvertHexString(parsedstring(4))

                                    ' With no eighth field the count stays 1. A numeric field that
                                    ' is not negative becomes the count, so "3" repeats three
                                    ' times and "0" skips the line; a negative number leaves 1. A
                                    ' "//" comment gives 1, and any other text asks the user
                                    ' whether to run once, skip the line or end the script.
                                    If UBound(parsedstring) < 7 Then
                                    Else

                                        'maybe add in a control for byte to device comparison... for legacy reason though, we might want to keep this option open.

                                        If IsNumeric(parsedstring(7)) Then
                                            If CDbl(parsedstring(7)) < 0 Then
                                            Else
                                                loop_UI_val = parsedstring(7)
                                            End If
                                        Else
                                            If parsedstring(7).Contains("//") Then
                                                loop_UI_val = 1 'force start loop starts at least once, regardless of preset setting on the GUI
                                            Else

                                                'scripting error handling - formatting error
                                                attemptmsgboxresult = CInt(myMsgBox("Incorrect format (not numeric) for number of loops at line::" & linecount + 1 & vbCrLf & "Proceed with 1 attempt (loop=1)?" & vbCrLf _
                                                                                  & "Click <Yes> continue" & vbCrLf & "Click <No> skip line::" & linecount + 1 _
                                                                                  & vbCrLf & "Click <Cancel> to Terminte Script", "Elmerex", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel))
                                                If (attemptmsgboxresult = MsgBoxResult.No) Then
                                                    GoTo nextline
                                                ElseIf (attemptmsgboxresult = MsgBoxResult.Cancel) Then
                                                    GoTo EndScript
                                                Else
                                                    loop_UI_val = 1
                                                End If
                                            End If
                                        End If


                                    End If
                                    Dim localNackflag As Boolean = False
                                    Dim localHIDflag As Boolean = False

                                    ' The two mask checkboxes are passed into each transfer so
                                    ' NACK or HID error messages can be held back during the
                                    ' script.
                                    If chkMaskNackMsg.CheckState = CheckState.Checked Then localNackflag = True
                                    If chkMaskHIDerrMsg.CheckState = CheckState.Checked Then localHIDflag = True

' retry restarts the whole line from here, including the loop from J = 1, so earlier repeats run
' again and a failing line can retry without limit.
retry:                              If isHIDconnected = True Then

                                        If parsedstring(6).Contains("I2C") AndAlso cboInterfaceSel.SelectedIndex = 0 Then

                                            ' A count of zero skips the line without any transfer.
                                            If loop_UI_val = 0 Then 'if loop_UI_val is set as zero - user will require to select disable script
                                                GoTo nextline
                                            Else
                                                For J As Integer = 1 To loop_UI_val
                                                    If parsedstring(2) = "WRITE" Then WriteI2C(slaveaddress, 0, 0, regaddress, 0, myIntArray(0), False, False, False, False, localNackflag, 0, 30, False, localHIDflag)
                                                    If parsedstring(2) = "READ" Then ReadI2C(slaveaddress, 0, regaddress, TwoByteWrite, 1, localNackflag, False, localHIDflag)
                                                    Sleep(10)
                                                    ' Status 0 moves to the next repeat, 1 is a NACK, 9
                                                    ' is a lost connection and 2 to 8 end the script.
                                                    ' With selector index 1, or a status above 9, no
                                                    ' branch matches and the loop goes on to the next
                                                    ' repeat.
                                                    If status = 0 Then
                                                        GoTo nextLoop_I2C
                                                    ElseIf status = 1 Then
                                                        'GUI control exist to specify what re-attempt action
                                                        If cboScript_NACK_Setup.SelectedIndex < 1 Then 'program to stop execution of script when encountering getting I2C nack
                                                            myMsgBox("Got I2C NACK. Script routine terminated at line::" & linecount + 1, "Elmerex", MsgBoxStyle.Exclamation)
                                                            GoTo EndScript
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 2 Then '  program to continue execution of script retry on transaction during encountering getting I2C nack
                                                            ' Indexes 2 and 4 both jump back to retry, which
                                                            ' re-runs the whole line.
                                                            GoTo retry
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 3 Then ' program to stop execution of script when encountering getting I2C nack
                                                            myMsgBox("Got I2C NACK. Script routine terminated at line::" & linecount + 1, "Elmerex", MsgBoxStyle.Exclamation)
                                                            GoTo EndScript
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 4 Then ' program to continue execution of script retry on script line during encountering getting I2C nack
                                                            GoTo retry
                                                        End If

                                                    ElseIf status = &H9 Then
                                                        'determine whether to reattempt the current transaction if critical connection lost
                                                        If cboScript_NACK_Setup.SelectedIndex < 1 Then ' stop execution of script
                                                            GoTo EndScript
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 2 Then ' stop execution of script
                                                            GoTo EndScript
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 3 Then ' Retry on this transaction  - will continous retry if not successful 
                                                            ' Index 3 closes the HID handle and reconnects
                                                            ' before retrying, so each failure forces a fresh
                                                            ' connection.
                                                            HID.isilhid_close()
                                                            HIDconnection()
                                                            GoTo retry
                                                        ElseIf cboScript_NACK_Setup.SelectedIndex = 4 Then ' Retry on this transaction
                                                            GoTo retry
                                                        End If
                                                    ElseIf (status > 1 And status < &H9) Then
                                                        'Status value 1 is an I2C NACK threw.
                                                        myMsgBox("Got HID Error. Script routine terminated at line::" & linecount + 1, "Elmerex", MsgBoxStyle.Exclamation)
                                                        GoTo EndScript
                                                    End If
' Target for a successful transfer, which goes straight to the next repeat.
nextLoop_I2C:
                                                Next J
                                            End If

                                        ElseIf parsedstring(6).Contains("SPMI") AndAlso cboInterfaceSel.SelectedIndex = 1 Then

                                            If loop_UI_val = 0 Then 'if loop_UI_val is set as zero - user will require to select disable script
                                                GoTo nextline
                                            Else
                                                For J As Integer = 1 To loop_UI_val
                                                    ' SPMI lines always write, whatever the operation
                                                    ' field says, and status is not checked, so a failed
                                                    ' write does not stop the script.
                                                    doSPMI.CMD_ext_reg_write_long(slaveaddress, regaddress, myIntArray, 0, 0, 0)
                                                    Sleep(10)
                                                Next J
                                            End If

                                        Else
                                            'scripting check - mismatch in read file and selected interface
                                            'ask user if they want to end the script run or force into the selected interface
                                            attemptmsgboxresult = CInt(myMsgBox("Mismatch in Script file interface and GUI selected interface type at line::" & linecount + 1 & vbCrLf & "Press <Ok> to continue, Press <Cancel> to end the script", "Elmerex", MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel))
                                            If attemptmsgboxresult = MsgBoxResult.Cancel Then
                                                GoTo EndScript
                                            End If
                                        End If

                                    Else
                                        ' linecount still holds the number of the last finished
                                        ' line, so the message names the line before the one that
                                        ' failed.
                                        myMsgBox("Lost HID connection. Script routine terminated after line::" & linecount, "Elmerex", MsgBoxStyle.Exclamation)
                                        GoTo EndScript
                                    End If
                                End If
                            End If

' Every path that finishes or skips a line comes here, so linecount keeps in step with the file
' for the line numbers in messages.
nextline:
                            linecount += 1
                        Catch exMalformedLine As FileIO.MalformedLineException
                            MsgBox(exMalformedLine.Message & " The line will be skipped.")
                            linecount += 1
                        Catch exScriptFileRead As Exception
                            MsgBox("Script File read exception")
                            newFileParser.Close()
                            Me.Text = enteredFormBackTitle
                            Throw exScriptFileRead
                        End Try
                        ' Reset after every line so the next line starts with one repeat.
                        loop_UI_val = 1
                    End While


                    MsgBox("File Load completed")


                End If

' Both the normal end and every early stop reach here, but "File Load completed" appears only when
' the whole file was read.
EndScript:


                ' Closing here releases the script file whether the script finished or was stopped
                ' early.
                newFileParser.Close() 'close the file that is being read

                'Return the form's caption back to the name of the entire software
                Me.Text = enteredFormBackTitle

                ' Forces two full collections, each followed by waiting for pending finalizers,
                ' after the parser is closed.
                GC.Collect()
                GC.WaitForPendingFinalizers()

                GC.Collect()
                GC.WaitForPendingFinalizers()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Converts only text starting with "0X"; callers upper-case the fields first so a lower-case
    ''' prefix matches too. Int32Converter reads the prefixed text as hex, e.g. "0X1F" gives 31,
    ''' while text without the prefix, such as "1F" or "31", returns 0.
    ''' </summary>
    Private Function ConvertHexString(parsed As String)
        Dim converter As Int32Converter = New Int32Converter()
        Dim result As Integer
        Try
            If parsed.StartsWith("0X") Then
                result = CInt(converter.ConvertFromString(parsed))
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Looks for the file relative to the current working directory and opens it with its
    ''' associated program. Any failure shows one generic message.
    ''' </summary>
    Private Sub btnScriptFormatExample_Click(sender As Object, e As EventArgs) Handles btnScriptFormatExample.Click
        Try
            Dim filePath As String = "script_file_format.txt"
            Dim exist As Boolean = IO.File.Exists(filePath)

            If exist = True Then
                Process.Start(filePath)
            Else
                MsgBox("File Does Not Exist")
            End If
        Catch ex As Exception
            MsgBox("An issue occured when attempting to open the file")
            Exit Sub
        End Try
    End Sub


    Private Sub btnClearLog1_Click(sender As Object, e As EventArgs)
        HIDreportListBox.Clearlogfile()
    End Sub

    ''' <summary>
    ''' Cancels only if the source has been created; an early click does nothing.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs)
        'If the program gets to this routine b4 the cancellation token source is instantiated from async routine
        If Not cts Is Nothing Then
            cts.Cancel()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Runs DoAsync on the default task scheduler. These handlers catch only errors from creating
    ''' or starting the task; exceptions thrown inside DoAsync are not seen here.
    ''' </summary>
    Private Sub BtnAsync_Click(sender As Object, e As EventArgs)
        Dim newtask As System.Threading.Tasks.Task
        Try
            newtask = New Threading.Tasks.Task(AddressOf DoAsync)
            newtask.Start()
        Catch exThreadStart As Threading.ThreadStartException 'thrown only from New Thread(. . .)
            MsgBox("btnAsync thread start exception")
            Throw exThreadStart
        Catch exThreadState As System.Threading.ThreadStateException 'thrown by thread.start()
            MsgBox("btnAsync thread state exception")
            Throw exThreadState
        Catch exTask As InvalidOperationException
            MsgBox("btnAsync invalid operation exception")
            Throw exTask
        Catch ex As Exception 'exception that does not belong to the above listed
            MsgBox("BtnAsync exception")
            Throw ex
        End Try
    End Sub

End Class
