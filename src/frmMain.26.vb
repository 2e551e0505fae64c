' Reads HID input reports from a worker thread, checks a rolling 3-bit report ID, and then acts on
' the command byte at index 9. Depending on that byte, it caches register values, steps the
' slave-address search, or shows write, read and interrupt results. Calls to Me.Invoke hand all
' GUI work to the UI thread. Because Invoke is synchronous, the report buffer is still intact
' while the UI code runs. The code shares form-level state: the frozen register index and byte
' count, RegVal2D, HIDreports2D, SPMIstatus, the last report ID and the address-search counters.
' MarshalGUIupdate reads the frozen fields, so it must run before MarshalBtnEnable, which zeroes
' them.
Imports System.Threading
Imports isilhid
Imports System.Drawing.Drawing2D


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "User Functions"
    '******************************************************************************************************************
#Region "HIDReportReadFunctions"
    ''' <summary>
    ''' Each call does one read of ReportSize values and dispatches on that single report. Only
    ''' reports with index 0 = 1, index 1 = 66 and an ID of 0 to 7 at index 2 reach the command
    ''' handling.
    ''' </summary>
    Public Sub HIDReportLoopRead()
        'This function is to be started in a separate thread, placing it in a continuous HID read loop
        'Read loop provides non-intrusive loop type communication using HID Input Reports
        'Input Reports are not processed but immediately overwritten, should a proper header + ID be detected
        Dim ReadLock As Object = New Object()
        ' Any exception shows a message box, re-enables the pending button through
        ' MarshalBtnEnable, and then rethrows to whatever started this method.
        Try
            Dim MySize As Long
            MySize = ReportSize
            ' The buffer holds ReportSize values, indices 0 to ReportSize-1. The handlers below
            ' read up to index 12, and register data starts at index 13, so ReportSize must cover
            ' those positions.
            Dim ReadReportBuffer(MySize - 1) As Integer
            ' When no device is connected, nothing is read and the waiting read button is only
            ' re-enabled (see the Else branch).
            If isHIDconnected Then
                'HID class module inherited from isilHID read
                status = HID.isilhid_read(ReportSize, ReadReportBuffer)
                'HID.status is an inherited property of the inherited isilhid class
                'If status = 0 then return value is good
                'Other use of HID.status for other functions use abides by the same
                If status = 0 Or status = 9 Then
                    'Continue
                Else
                    ' Any status other than 0 or 9 is reported once and then reset to 0, so later
                    ' checks of status start clean. Exit Try skips all processing and the buffer
                    ' clear.
                    HandleStatus()
                    status = 0
                    Exit Try
                End If

                ' Cleared for every report, so MarshalSPMIslaveaddrcheck only ever sees the result
                ' of the current report.
                SPMIstatus = 0
                ' A zero first value means nothing useful was read. Only the value 1 gets further
                ' handling; any other non-zero value is ignored.
                If ReadReportBuffer(0) <> 0 Then                '0x00 is the only value allowed after the inital 0x00 preceeding the report ID
                    If ReadReportBuffer(0) = 1 Then
                        ' Invoke blocks until the debug print has run, so the print sees the
                        ' report before it is cleared at the end of this method.
                        Me.Invoke(New MethodInvoker(Sub() MarshalDebugPrints_add(ReadReportBuffer)))
                        If ReadReportBuffer(1) = 66 Then 'Read Report
                            If (ReadReportBuffer(2) >= 0) AndAlso (ReadReportBuffer(2) <= 7) Then
                                'used to determine first read for special cases (first read of sorts)
                                If numUARTreads < 1 Then UARTreadLastID = ReadReportBuffer(2)
                                ' ReadInfo is the received ID. UARTreadIDnext is the ID that
                                ' should follow the last accepted one, wrapped to 0..7 by And 7.
                                Dim ReadInfo As Byte = ReadReportBuffer(2)
                                'address field counter with max value of 7, in Header byte nibble
                                Dim UARTreadIDnext As Byte = (UARTreadLastID + 1) And 7

                                ' Set by BtnSkewID_Click and used only once. It pushes the
                                ' received ID one step ahead to force the missed-report path.
                                ' Example: last = 3 and received = 4 becomes 5; expected is 4, so
                                ' 5 counts as a gap.
                                If tooSkew Then
                                    ReadInfo = (ReadInfo + 1) And 7
                                    tooSkew = False
                                End If
                                ' A repeated ID does nothing, and the next ID is accepted. Any
                                ' other ID means a report was skipped: the user is warned and the
                                ' expected ID is requested again. Example: last = 7, so expected =
                                ' (7+1) And 7 = 0; receiving 2 fetches ID 0, and 2 becomes the
                                ' last ID.
                                If ReadInfo = UARTreadLastID Then     'Only fetch if not already in memory location
                                ElseIf ReadInfo = UARTreadIDnext Then
                                    UARTreadLastID = ReadInfo
                                Else
                                    MsgBox("Missed a UART interrupt report: ID# " & CStr(UARTreadIDnext) & vbNewLine &
                                           "Perform any recent read activity again, to ensure no data was processed incorrectly.")
                                    UARTfetchReport(UARTreadIDnext)
                                    ' UARTfetchReport leaves status non-zero when its write fails.
                                    ' In that case the last ID stays put and the same gap is
                                    ' detected again on the next report.
                                    If status = 0 Then
                                        UARTreadLastID = ReadInfo
                                    End If
                                    ' Pauses this thread for 20 ms after the fetch request before
                                    ' the current report is processed further.
                                    Thread.Sleep(20)        'give time for the HID thread to handle the read report as needed
                                End If
                                ' Counts handled reports so the first-read check above fires only
                                ' once. The count wraps to 1 rather than 0, so that check never
                                ' fires again.
                                numUARTreads = numUARTreads + 1
                                If numUARTreads = Integer.MaxValue Then
                                    numUARTreads = 1
                                End If
                                ' Command 0x09 carries register read data. The clicked register
                                ' index and byte count are copied into the freeze fields.
                                ' MarshalGUIupdate and MarshalBtnEnable then work from those
                                ' copies, not from the live values the UI may change.
                                If ReadReportBuffer(9) = &H9 Then
                                    ReadRegClicked_freeze = ReadRegClicked
                                    ReadRegClicked_bytes_freeze = ReadRegClicked_bytes
                                    ' A non-zero value at index 10 is a read error. The data is
                                    ' discarded and the button is re-enabled; MarshalBtnEnable
                                    ' also zeroes the freeze fields.
                                    If ReadReportBuffer(10) <> 0 Then
                                        SPMIstatus = 1
                                        MsgBox("SPMI:: Ext_reg_read_long:: Read Error")
                                        Call MarshalBtnEnable()
                                    Else
                                        SPMIstatus = 0

                                        'SyncLock ensures that the reading of report buffer through to the Write 2D array has completely finished
                                        SyncLock ReadLock
                                            'update the respective Register column in the HIDreports2D with the returned values
                                            Dim strread = ""

                                            ' The whole report is copied into column HIDreportNum
                                            ' of HIDreports2D. The copy loop then takes the
                                            ' register bytes from column 0, starting at row 13.
                                            For p = 0 To ReadReportBuffer.Length - 1
                                                HIDreports2D(p, HIDreportNum) = ReadReportBuffer(p)
                                            Next
                                            ' Example: freeze index 0x105 with 2 bytes stores
                                            ' HIDreports2D(13,0) into RegVal2D(0x105,0) and
                                            ' HIDreports2D(14,0) into RegVal2D(0x106,0). CType to
                                            ' Byte throws for values above 255, which lands in the
                                            ' Catch.
                                            For i = 0 To ReadRegClicked_bytes_freeze - 1
                                                RegVal2D(ReadRegClicked_freeze + i, 0) = CType(HIDreports2D(13 + i, 0), Byte)
                                            Next
                                        End SyncLock
                                        ' Must run while the freeze fields still hold this read's
                                        ' index and byte count, because it ends by calling
                                        ' MarshalBtnEnable, which zeroes them.
                                        Call MarshalGUIupdate()
                                    End If
                                    SPMIstatus = 0
                                ElseIf ReadReportBuffer(9) = &H8 Then
                                    ' During the address search, a non-zero index 10 is a NACK.
                                    ' Below 15 attempts, the address to try advances modulo 16 (15
                                    ' wraps to 0), and the find button handler is invoked again on
                                    ' the UI thread to send the next attempt.
                                    If SPMIaddrfindClicked Then ' Continuous NACK checking mode for SPMI Slave address if connection is good
                                        If ReadReportBuffer(10) <> 0 Then
                                            SPMIstatus = 1
                                            If SPMIaddrfindloopCounter < 15 Then
                                                SPMIaddr2try = (SPMIaddr2try + 1) And 15
                                                ' At this point SPMIstatus is 1 and the counter is
                                                ' at most 14, so the check reports nothing and the
                                                ' search goes on.
                                                Call MarshalSPMIslaveaddrcheck()
                                                SPMIaddrfindloopCounter = SPMIaddrfindloopCounter + 1
                                                Me.Invoke(New MethodInvoker(Sub() btnFindI2Caddr_Click(btnFindI2Caddr, EventArgs.Empty)))
                                            Else
                                                ' The counter has reached 15, so the check takes its
                                                ' "not found" branch and resets the search state.
                                                Call MarshalSPMIslaveaddrcheck()
                                            End If
                                        Else
                                            ' An ACK leaves SPMIstatus at 0, so the check reports
                                            ' the address as found.
                                            Call MarshalSPMIslaveaddrcheck()
                                        End If
                                    Else 'Update NACK Error regardless of where SPMI error occurs
                                        ' Outside the search, a NACK on any write only raises a
                                        ' message box. Success is silent.
                                        If ReadReportBuffer(10) <> 0 Then
                                            SPMIstatus = 1
                                            MsgBox("SPMI:: Ext_reg_write_long:: NACK Error")
                                        Else
                                            'NACK successful
                                        End If
                                    End If
                                    SPMIstatus = 0
                                ElseIf ReadReportBuffer(9) = &H41 Then
                                    ' Command 0x41 is a master write (RCS) report: index 10 is the
                                    ' register address, 11 the data, and 12 an info byte. The high
                                    ' nibble of the info byte is compared with SPMIaddress, and
                                    ' the low nibble must be 1 or 3.
                                    Dim RCSInfotype = ""
                                    Dim RCSInfoprio = "undetermined"
                                    Dim RCSInfoUSID = "undetermined"
                                    Dim IRQOffset_Check As Boolean = True
                                    ' The IRQ offset is the low 7 bits of cached register 0x105.
                                    ' For example, a cached 0x85 gives an offset of 5. This uses
                                    ' RegVal2D, so the value is only as fresh as the last read of
                                    ' that register.
                                    Dim IRQOffset = RegVal2D(&H105, 0) And &H7F
                                    If ReadReportBuffer(12) <> 0 Then
                                        ' The USID is shown only when the info high nibble matches
                                        ' the current slave address; otherwise it stays
                                        ' "undetermined".
                                        If ((ReadReportBuffer(12) And &HF0) >> 4) = SPMIaddress Then RCSInfoUSID = hexpad(SPMIaddress, 8)
                                        Select Case (ReadReportBuffer(12) And &HF)
                                            Case &H1, &H3
                                                If (ReadReportBuffer(12) And &HF) = &H1 Then RCSInfoprio = "A bit"
                                                If (ReadReportBuffer(12) And &HF) = &H3 Then RCSInfoprio = "SR bit"
                                            Case Else
                                                ' An info byte of zero, or any low nibble other than
                                                ' 1 or 3, skips interrupt decoding and shows only
                                                ' the error box.
                                                IRQOffset_Check = False
                                                myMsgBox("Invalid Master Write UART communication - info byte low nibble value is not valid", "RCS Transaction Received", MsgBoxStyle.Critical)
                                        End Select
                                    Else
                                        IRQOffset_Check = False
                                        myMsgBox("Invalid Master Write UART communication - info byte=0x00 is not valid", "RCS Transaction Received", MsgBoxStyle.Critical)
                                    End If
                                    If IRQOffset_Check Then
                                        ' Data below the offset cannot be mapped to an interrupt
                                        ' number and is rejected.
                                        If ReadReportBuffer(11) < IRQOffset Then
                                            myMsgBox("Invalid Master Write/RCS transaction" & vbNewLine & vbNewLine &
                                                     "Interrupt value < Offset. Check IRQ Offset Register - 0x0105",
                                                     "RCS Transaction Received", MsgBoxStyle.Exclamation)
                                        Else
                                            ' Data below 207 has the offset subtracted: data 13
                                            ' with offset 5 looks up interrupt 8. Data 208 to 223
                                            ' is reduced by cached register 0x1127 instead. Data
                                            ' 239 is passed unchanged, and 207, 224 to 238 and 240
                                            ' up are reported as invalid.
                                            If ReadReportBuffer(11) < 207 Then
                                                RCSInfotype = IRQInfoQuery(ReadReportBuffer(11) - IRQOffset)
                                            ElseIf ReadReportBuffer(11) > 207 And ReadReportBuffer(11) < 224 Then
                                                RCSInfotype = IRQInfoQuery(ReadReportBuffer(11) - RegVal2D(&H1127, 0))
                                            ElseIf ReadReportBuffer(11) = 239 Then
                                                RCSInfotype = IRQInfoQuery(ReadReportBuffer(11))
                                            Else
                                                RCSInfotype = "Invalid or Reserved Interrupt"
                                            End If

                                            myMsgBox("Received a Master Write/RCS transaction" & vbNewLine & vbNewLine &
                                                 "Register Address - 0x" & hexpad(ReadReportBuffer(10), 8) & vbNewLine &
                                                 "Register Data - 0x" & hexpad(ReadReportBuffer(11), 8) & vbNewLine &
                                                 "IRQ Offset - " & CStr(IRQOffset) & " (Dec)" & vbNewLine & vbNewLine &
                                                 RCSInfotype & vbNewLine &
                                                 "Priority - " & RCSInfoprio &
                                                 vbNewLine & "RCS USID (hex)- " & RCSInfoUSID,
                                                 "RCS Transaction Received", MsgBoxStyle.Information)
                                        End If
                                    End If
                                ElseIf ReadReportBuffer(9) = &H1 Then
                                    ' Command 0x01 confirms a write. When index 10 is 0, index 6
                                    ' chooses the master (0) or slave (1) message. Addresses 0x10
                                    ' and 0x16 have their own messages, and any other address is
                                    ' reported as blocked.
                                    If ReadReportBuffer(10) = 0 Then
                                        If ReadReportBuffer(6) = 0 Then
                                            MsgBox("Successfully updated Master Control Register")
                                        ElseIf ReadReportBuffer(6) = 1 Then
                                            MsgBox("Successfully updated Slave Control Register")
                                        End If
                                    ElseIf ReadReportBuffer(10) = &H10 Then
                                        MsgBox("Successfully updated SPMI Master SCLK Frequency")
                                    ElseIf ReadReportBuffer(10) = &H16 Then
                                        MsgBox("Successfully updated SPMI Master Read Latency")
                                    Else
                                        MsgBox("Blocked SPMI Master Register Accessed!" & vbNewLine &
                                               "Master Register Accessed - " & hexpad(ReadReportBuffer(10), 8))
                                    End If
                                ElseIf ReadReportBuffer(9) = &H2 Then
                                    ' Command 0x02 returns one read value at index 11. It is
                                    ' wrapped in a one-byte array and handed, together with the
                                    ' full report, to MarshalParseValueToGUI on the UI thread. An
                                    ' index 6 of 2 produces no action here.
                                    If ReadReportBuffer(10) = 0 Then
                                        If ReadReportBuffer(6) = 0 Then 'spmi master read report ext reg read long single byte
                                            Dim RegValue_Return As Byte() = New Byte() {CByte(ReadReportBuffer(11))}
                                            Me.Invoke(New MethodInvoker(Sub() MarshalParseValueToGUI(ReadReportBuffer, RegValue_Return)))
                                        ElseIf ReadReportBuffer(6) = 1 Then ' register read request to chip = register value(s) has been returned to HID class from I2C read
                                            Dim RegValue_Return As Byte() = New Byte() {CByte(ReadReportBuffer(11))}
                                            Me.Invoke(New MethodInvoker(Sub() MarshalParseValueToGUI(ReadReportBuffer, RegValue_Return)))
                                        Else ' ReadReportBuffer(6) == 2 Reg Data in byte form in central report, fully processed according to chip pre/post processing, depending on subaddress return value
                                        End If
                                    ElseIf ReadReportBuffer(10) = &H10 Then
                                        Dim RegValue_Return As Byte() = New Byte() {CByte(ReadReportBuffer(11))}
                                        Me.Invoke(New MethodInvoker(Sub() MarshalParseValueToGUI(ReadReportBuffer, RegValue_Return)))
                                    ElseIf ReadReportBuffer(10) = &H16 Then
                                        Dim RegValue_Return As Byte() = New Byte() {CByte(ReadReportBuffer(11))}
                                        Me.Invoke(New MethodInvoker(Sub() MarshalParseValueToGUI(ReadReportBuffer, RegValue_Return)))
                                    Else
                                        MsgBox("Blocked SPMI Master Register Accessed!" & vbNewLine &
                                               "Master Register Accessed - " & hexpad(ReadReportBuffer(10), 8))
                                    End If
                                Else
                                    ' Any other command byte at index 9 only raises this message.
                                    MsgBox("SPMI:: Not Ext_Reg_read_long, or Ext_Reg_write_long command")
                                End If
                            Else
                                'report read info value not within known ID range
                            End If
                        Else
                            'First byte is other than a Read Report (66)
                        End If
                        ' This runs for every report whose index 0 is 1, whatever the later checks
                        ' found. The upper bound is clamped to the last buffer index: index 2 = 5
                        ' formats values 0 to 7.
                        Dim HIDreport As String = ""
                        For i = 0 To Math.Min(ReadReportBuffer(2) + 2, ReadReportBuffer.Length - 1)
                            HIDreport = HIDreport & hexpad(ReadReportBuffer(i), 8) & " , "
                        Next
                    Else
                        'First byte is other than a UART Read Report (1)
                    End If
                End If
            Else
                Call MarshalBtnEnable()
            End If
            ' Zeroes the buffer before returning; Exit Try and exceptions skip this step.
            Array.Clear(ReadReportBuffer, 0, ReadReportBuffer.Length)
        Catch ex As Exception
            MsgBox("read exception")
            MarshalBtnEnable()
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Maps a decoded interrupt number to three lines of text: number, name and event register. Any
    ''' number not listed, such as 1, 3 or 22 to 207, returns the invalid text. For 208, the number
    ''' shown adds cached register 0x1127 back. Example: with 0x1127 = 2, data 210 becomes 208 at
    ''' the caller and is displayed as 210.
    ''' </summary>
    Public Function IRQInfoQuery(InterruptValue As Integer) As String
        Select Case InterruptValue
            Case 0
                Return "Interrupt Number - 0 (Dec)" & vbNewLine &
                    "Interrupt Name - DVC_DONE" & vbNewLine &
                    "Register - EVENT1"
            Case 2
                Return "Interrupt Number - 2 (Dec)" & vbNewLine &
                    "Interrupt Name - SPMI_GROUP_ERROR" & vbNewLine &
                    "Register - EVENT1"
            Case 4
                Return "Interrupt Number - 4 (Dec)" & vbNewLine &
                    "Interrupt Name - OUT_OF_SYNC_ERROR" & vbNewLine &
                    "Register - EVENT1"
            Case 5
                Return "Interrupt Number - 5 (Dec)" & vbNewLine &
                    "Interrupt Name - PROTOCOL_ERROR" & vbNewLine &
                    "Register - EVENT1"
            Case 6
                Return "Interrupt Number - 6 (Dec)" & vbNewLine &
                    "Interrupt Name - DVC_TO_ERROR" & vbNewLine &
                    "Register - EVENT1"
            Case 7
                Return "Interrupt Number - 7 (Dec)" & vbNewLine &
                    "Interrupt Name - INTERNAL_RESET_DONE" & vbNewLine &
                    "Register - EVENT1"
            Case 8
                Return "Interrupt Number - 8 (Dec)" & vbNewLine &
                    "Interrupt Name - OUPUT_SHORT" & vbNewLine &
                    "Register - EVENT3"
            Case 9
                Return "Interrupt Number - 9 (Dec)" & vbNewLine &
                    "Interrupt Name - OC_LATCHED_OFF" & vbNewLine &
                    "Register - EVENT3"
            Case 10
                Return "Interrupt Number - 10 (Dec)" & vbNewLine &
                    "Interrupt Name - VO_OVP" & vbNewLine &
                    "Register - EVENT3"
            Case 11
                Return "Interrupt Number - 11 (Dec)" & vbNewLine &
                    "Interrupt Name - VDDA_UVLO" & vbNewLine &
                    "Register - EVENT3"
            Case 12
                Return "Interrupt Number - 12 (Dec)" & vbNewLine &
                    "Interrupt Name - VDDIO_UVLO" & vbNewLine &
                    "Register - EVENT3"
            Case 13
                Return "Interrupt Number - 13 (Dec)" & vbNewLine &
                    "Interrupt Name - TSD_LATCHED_OFF" & vbNewLine &
                    "Register - EVENT3"
            Case 14
                Return "Interrupt Number - 14 (Dec)" & vbNewLine &
                    "Interrupt Name - INPUT_VOLTAGE_DROOP_DETECT" & vbNewLine &
                    "Register - EVENT3"
            Case 15
                Return "Interrupt Number - 15 (Dec)" & vbNewLine &
                    "Interrupt Name - CbC_OCP" & vbNewLine &
                    "Register - EVENT3"
            Case 16
                Return "Interrupt Number - 16 (Dec)" & vbNewLine &
                    "Interrupt Name - EE_READ_ERROR" & vbNewLine &
                    "Register - EVENT4"
            Case 17
                Return "Interrupt Number - 17 (Dec)" & vbNewLine &
                    "Interrupt Name - C_VDD_PGOOD" & vbNewLine &
                    "Register - EVENT4"
            Case 18
                Return "Interrupt Number - 18 (Dec)" & vbNewLine &
                    "Interrupt Name - VO_PGOOD" & vbNewLine &
                    "Register - EVENT4"
            Case 19
                Return "Interrupt Number - 19 (Dec)" & vbNewLine &
                    "Interrupt Name - BT_PGOOD" & vbNewLine &
                    "Register - EVENT4"
            Case 20
                Return "Interrupt Number - 20 (Dec)" & vbNewLine &
                    "Interrupt Name - VIN_UVLO" & vbNewLine &
                    "Register - EVENT4"
            Case 21
                Return "Interrupt Number - 21 (Dec)" & vbNewLine &
                    "Interrupt Name - VGD_UVLO" & vbNewLine &
                    "Register - EVENT4"
            Case 208
                Return "Interrupt Number - " & CStr(208 + RegVal2D(&H1127, 0)) & " (Dec)" & vbNewLine &
                    "Interrupt Name - PD_DVC_DONE" & vbNewLine &
                    "Register - EVENT5"
            Case 239
                Return "Interrupt Number - 239 (Dec)" & vbNewLine &
                    "Interrupt Name - PD_DVC_ERROR" & vbNewLine &
                    "Register - EVENT5"
            Case Else
                Return "Invalid or Reserved Interrupt"
        End Select
    End Function
    ''' <summary>
    ''' Sends a three-value output report (1, 0x43, ID) asking the device to resend the report with
    ''' that ID. The local ReportSize hides the form-level one, so only three values are written.
    ''' </summary>
    Public Sub UARTfetchReport(UARTreadID As Byte)
        Try
            Dim ReportSize As Long = 3
            Dim HIDwriteBuffer(ReportSize - 1) As Integer
            HIDwriteBuffer(0) = 1
            HIDwriteBuffer(1) = &H43        'UART Read report
            HIDwriteBuffer(2) = UARTreadID
            status = HID.isilhid_write(ReportSize, HIDwriteBuffer)
            If status = 0 Then
            Else
                ' On a failed write, status is left non-zero for the caller, which then keeps its
                ' last accepted ID unchanged.
                HandleStatus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("UARTfetchReport exception")
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Arms tooSkew, so the next ID-checked report has its ID advanced by one and goes down the
    ''' missed-report path.
    ''' </summary>
    Private Sub BtnSkewID_Click(sender As Object, e As EventArgs)
        tooSkew = True
    End Sub
#End Region

    ''' <summary>
    ''' Picks a display routine name from the frozen register index, copies the frozen number of
    ''' cached bytes into a temporary buffer, and runs MarshalTxTbxUpdate on the UI thread. It then
    ''' re-enables the button. The buffer gets one more element than the byte count, because VB
    ''' array bounds are inclusive: 2 bytes make three elements, of which indices 0 and 1 are
    ''' filled.
    ''' </summary>
    Private Sub MarshalGUIupdate()
        Dim Regstr = ""
        Dim formstr = ""
        Dim bytebuffertemp(ReadRegClicked_bytes_freeze) As Byte
        ' Element 0 is filled before the Select. Cases without a copy loop, such as 20496,
        ' therefore still pass the first cached value along.
        bytebuffertemp(0) = RegVal2D(ReadRegClicked_freeze, 0)
        Try
            Regstr = "btnRead" & CStr(ReadRegClicked_freeze)
            Select Case ReadRegClicked_freeze
                Case 1, 5
                    formstr = "UpdateDisplay_RegIC_Info"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                ' This group builds the routine name from the index itself: index 31 gives
                ' "UpdateDisplay_Reg31". The other groups share one fixed name across several
                ' indices.
                Case 31, 256, 257, 258, 259, 260, 261, 321, 322, 323, 352, 353, 354, 355, 368,
                     4372, 4374, 4380, 4381, 4382, 4386, 4389, 4391, 4393,
                     8193, 8196, 8198, 8199, 8202, 8203, 8205, 8206, 8207, 8208, 8209, 8210, 8213, 8214, 8224
                    formstr = "UpdateDisplay_Reg" & CStr(ReadRegClicked_freeze)
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 224
                    formstr = "UpdateDisplay_RegDVC_Live"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 226, 227, 228
                    formstr = "UpdateDisplay_RegISH_ISL"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 138
                    formstr = "UpdateDisplay_RegEE_ECC"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 262, 263
                    formstr = "UpdateDisplay_Reg262"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4370, 4371
                    formstr = "UpdateDisplay_RegEnable"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4375, 4376, 4377
                    formstr = "UpdateDisplay_RegUVLO"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4384, 4385, 4387
                    formstr = "UpdateDisplay_RegDROOP"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4351, 4607, 8447, 12543, 20495
                    formstr = "UpdateDisplay_RegLOCK"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 8194, 8195
                    formstr = "UpdateDisplay_RegVoMaxMin"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 8197, 8217, 8218
                    formstr = "UpdateDisplay_RegGM"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 8200, 8201, 8204
                    formstr = "UpdateDisplay_RegOCP"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 8215, 8216
                    formstr = "UpdateDisplay_RegEE_FAULT"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 768
                    formstr = "UpdateDisplay_RegPD_VSEL_Target"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4160, 4162, 4163, 4164
                    formstr = "UpdateDisplay_RegIRQ"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 4224, 4226, 4227
                    formstr = "UpdateDisplay_RegSTATUS"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 369, 370, 371, 395, 398, 4288, 4289, 4290, 4291, 4292, 4293, 4294, 4320, 4322, 4323
                    formstr = "UpdateDisplay_RegCONFIG"
                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                        bytebuffertemp(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                    Next
                Case 20496      'btnPIDinfo = 20496 "ReadRegClicked = ReadPIDinfo"
                    ' The cached value is zeroed only after it was copied into the buffer, so the
                    ' combo box reset still receives the value that was read.
                    RegVal2D(ReadRegClicked_freeze, 0) = 0
                    Me.Invoke(New MethodInvoker(Sub() MarshalComboBoxDevIDReset(bytebuffertemp)))

                ' Index 223 has no display routine: formstr stays empty, so only the button is
                ' re-enabled.
                Case 223

                Case Else
                    ' An unknown index only raises a message, and the button is still re-enabled
                    ' below.
                    MsgBox("MarshalGUIupdate:: Case Else! Invalid Button Index" & vbNewLine &
                           "Case " & CStr(ReadRegClicked_freeze) & " Bytes = " & CStr(ReadRegClicked_bytes_freeze))
            End Select
            ' An empty formstr means no display update, as for indices 223 and 20496.
            If formstr <> "" Then
                Me.Invoke(New MethodInvoker(Sub() MarshalTxTbxUpdate(formstr, bytebuffertemp)))
            End If
            Call MarshalBtnEnable()

        Catch ex As Exception
            MsgBox("MarshalGUIupdate exception")
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables the button named "btnRead" plus the frozen index, then zeroes both freeze fields.
    ''' Any later call that relies on those fields will see index 0 and 0 bytes.
    ''' </summary>
    Private Sub MarshalBtnEnable()
        Dim l = ""
        Try
            Dim btnRegIndex = ReadRegClicked_freeze
            l = "btnRead" & CStr(btnRegIndex)
            Me.Invoke(New MethodInvoker(Sub() MarshalButtonsThreadSafe(l)))
            ReadRegClicked_freeze = 0
            ReadRegClicked_bytes_freeze = 0
        Catch ex As Exception
            MsgBox("MarshalBtnEnable exception")
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Manual recovery: re-enables the read button whose index is set in the numeric up-down
    ''' control, and clears the freeze fields. An exception shows one message and is not rethrown.
    ''' </summary>
    Private Sub BtnBtnEnable_Click(sender As Object, e As EventArgs)
        Dim t = ""
        Try
            Dim BtnEnableIndex = Convert.ToInt32(numUpDnBtnEnableIndex.Value)
            t = "btnRead" & CStr(BtnEnableIndex)
            Me.Invoke(New MethodInvoker(Sub() MarshalEnableButtonsThreadSafe(t)))
            ReadRegClicked_freeze = 0
            ReadRegClicked_bytes_freeze = 0
        Catch
            MsgBox("Btn Enable Exception:: Button index not valid")
        End Try
    End Sub
#Region "SPMIaddrfindLoop"
    ''' <summary>
    ''' Reports the end of the address search. SPMIstatus 0 means found: SPMIaddressSave becomes the
    ''' active address and the combo entry at that index is selected. A counter above 14 means not
    ''' found. Either outcome clears the counter and the search flag; otherwise nothing changes and
    ''' the search continues.
    ''' </summary>
    Private Sub MarshalSPMIslaveaddrcheck()
        Try
            If SPMIstatus = 0 Then
                SPMIaddress = SPMIaddressSave
                ' The attempt count is the counter plus one: a hit on the first try has counter 0
                ' and shows "1 attempt(s)".
                myMsgBox("RAA215300 SPMI slave address found: " & hexpad(SPMIaddress, 8) & vbNewLine & CStr(SPMIaddrfindloopCounter + 1) & " attempt(s) made.", "Elmerex", MsgBoxStyle.Information)
                Me.Invoke(New MethodInvoker(Sub() cboDeviceAddr1.SelectedIndex = SPMIaddressSave))
                SPMIaddrfindloopCounter = 0
                SPMIaddrfindClicked = False
                Exit Sub
            Else
                If SPMIaddrfindloopCounter > 14 Then
                    ' This is reached with the counter at 15, so the box reports 16 attempts.
                    myMsgBox("RAA215300 SPMI slave address not found." & vbNewLine & CStr(SPMIaddrfindloopCounter + 1) & " attempt(s) made." & vbNewLine & vbNewLine & "Verify IC and interface connections.", "Elmerex", MsgBoxStyle.Exclamation)
                    SPMIaddrfindloopCounter = 0
                    SPMIaddrfindClicked = False
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("MarshalSPMIslaveaddrcheck exception")
            Throw ex
        End Try
    End Sub
#End Region
#End Region
End Class
