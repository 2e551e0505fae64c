' Loads a text file of two-hex-digit register values into the shared RegVal2D table. For each
' address in ValidRegVal it then picks the name of a display method and calls that method on the
' UI thread. If frmExtras is open, it can copy the loaded values into its test/trim controls, and
' it can write everything back out. Form load and the connect button set up the HID adapter, its
' I2C mode and GPIO pins; RepeatStart must be set before setupI2C reads it. The SPMI handlers send
' config commands through doSPMI and apply replies to combo boxes, sharing the preventUART flag so
' a change caused by a reply is not sent back out.
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "FORM UI Security"

#End Region

#Region "Generic GUI"

    ''' <summary>
    ''' Each line of the file becomes one row of RegVal2D, so the zero-based line number is the
    ''' register address. The first two characters go to column 0 and, when TwoByteWrite is set, the
    ''' next two go to column 1. A hex parse error, or any exception rethrown by the inner blocks,
    ''' ends in the outer Catch. That Catch shows the message and stack trace and skips both the
    ''' completion message and the final write.
    ''' </summary>
    Private Sub mnuFileOpen_Click(sender As Object, e As EventArgs) Handles mnuFileOpen.Click
        Dim MyReader As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        'TextFieldParser
        Dim LoadFileDialog1 As New System.Windows.Forms.OpenFileDialog
        Dim BackupTitle As String
        Dim tempstring() As String
        Dim ReadRegClickedBackupString As String
        Dim invokeLoadFileGUIupdate As System.Windows.Forms.MethodInvoker

        ' The title is replaced with a progress text while processing and restored from this copy
        ' on the normal path and in the Finally block.
        BackupTitle = Me.Text

        LoadFileDialog1.Title = "Select File to Open"
        LoadFileDialog1.RestoreDirectory = True
        LoadFileDialog1.Filter = "Plain Text (*.txt)|*.txt"
        LoadFileDialog1.FileName = "RAA215300_DATASET_1.txt"

        Try
            If LoadFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                MyReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(LoadFileDialog1.FileName)
                If Not MyReader Is Nothing Then
                    Dim LoadFileGUIupdate As String
                    Dim LoadFileData() As Byte

                    '%%  Get Open File text
                    preventInputPause = True
                    ' preventInputPause stays True for the whole load; it is cleared on the normal
                    ' path and again in Finally when an exception left the reader open.
                    Me.Text = "Processing " & LoadFileDialog1.FileName
                    Sleep(750)

                    'get text from all lines in file and store in RegVal2d(,) the text is converted to integers
                    Dim SplitLine() As String
                    ' Fixed-width parsing takes exactly two characters per field, so a line "A5"
                    ' gives one field "A5", and with TwoByteWrite a line "12A5" gives "12" then
                    ' "A5".
                    MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.FixedWidth
                    If TwoByteWrite Then
                        'get text from all lines in file and store in RegVal2d(,) the text is converted to integers
                        MyReader.FieldWidths = {2, 2}
                    End If

                    If Not TwoByteWrite Then
                        'get text from all lines in file and store in RegVal2d(,) the text is converted to integers
                        MyReader.FieldWidths = {2}
                    End If
                    Dim currentRow As Integer
                    currentRow = 0

                    While Not MyReader.EndOfData

                        Try
                            SplitLine = MyReader.ReadFields()

                            For k0 = 0 To UBound(SplitLine)
                                SplitLine(k0) = SplitLine(k0).Trim.ToUpper
                                ' Base-16 conversion turns "A5" into &HA5 (165); a field that is
                                ' not valid hex throws and aborts the whole load through the outer
                                ' Catch.
                                RegVal2D(currentRow, k0) = Convert.ToByte(SplitLine(k0), 16)
                            Next
                            currentRow = currentRow + 1
                        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                            MsgBox(ex.Message + " The line will be skipped.")
                            ' A malformed line still advances currentRow, so every later line
                            ' keeps its row-equals-address mapping.
                            currentRow = currentRow + 1
                        End Try
                    End While

                    LoadFileGUIupdate = ""
                    ReadRegClickedBackupString = ""

                    Try
                        UpdateDisplay_RTCReg()

                        ' Each address in ValidRegVal chooses, through the Select Case, the
                        ' display method that handles it. Every group reads one byte from column 0
                        ' of the row at that address. For example, &H26 puts RegVal2D(&H26, 0)
                        ' into LoadFileData(0) and targets UpdateDisplay_RegConfiguration.
                        ' Addresses not listed in any Case show a message and jump to NextRead, so
                        ' no display method is called for them.
                        For i1 = 0 To ValidRegVal.Length - 1
                            ' ReadRegClicked_freeze is a shared field, not a loop local, and is
                            ' passed along with the data to the invoked method.
                            ReadRegClicked_freeze = ValidRegVal(i1)
                            ReadRegClickedBackupString = "btnRead" & ReadRegClicked_freeze
                            Select Case ReadRegClicked_freeze
                                Case &H58, &H6C, &H6E, &H6F, &H70, &H71, &H80, &H86, &H87, &H88, &H89, &H90, &HF7, &HF8, &HFE
                                    ReadRegClicked_bytes_freeze = 1

                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    ' For this group the method name is built from the address in
                                    ' decimal, e.g. &H58 gives "UpdateDisplay_Reg88", so a method
                                    ' with that exact suffix must exist for each listed address.
                                    LoadFileGUIupdate = "UpdateDisplay_Reg" & ReadRegClicked_freeze
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H72, &H73, &H74, &H75, &H76,
                                    &H77, &H78, &H79, &H7A, &H7B, &H7C, &H7D
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_MPIOPwrOnOff"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H7E, &H7F, &H81, &H82
                                    ReadRegClicked_bytes_freeze = 1

                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_MPIOstate"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H26, &H2D, &H34, &H3B, &H42, &H49
                                    ReadRegClicked_bytes_freeze = 1

                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegConfiguration"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H83, &H84, &H85

                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegEE_FAULT"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &HB0, &HB1
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegEEPROMID"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H20, &H27, &H2E, &H35, &H3C, &H43
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegEnable"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i

                                Case &H59, &H5A, &H5B, &H5C, &H5D, &H5E
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegLatch"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H5F, &H60, &H61, &H62, &H63
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegLive"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H23, &H24, &H2A, &H2B, &H31, &H32, &H38, &H39, &H3F, &H40, &H46, &H47,
                                    &H4C, &H4D, &H51, &H52, &H55, &H56
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegPowerOnOff"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H64, &H65, &H66, &H67,
                                    &H68, &H69, &H6A, &H6B
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegSetups"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H25, &H2C, &H33, &H3A, &H41, &H48, &H4E, &H53, &H57
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegSlewRate"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H21, &H22, &H28, &H29, &H2F, &H30, &H36, &H37, &H3D, &H3E, &H44, &H45
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegVoBUCK"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i
                                Case &H4A, &H4B, &H4F, &H50, &H54
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_RegVoLDO"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i

                                Case &H8A, &H8B, &H8C, &H8D, &H8E, &H8F
                                    ReadRegClicked_bytes_freeze = 1
                                    ReDim LoadFileData(ReadRegClicked_bytes_freeze)
                                    LoadFileGUIupdate = "UpdateDisplay_MPIOConfiguration"
                                    For i = 0 To ReadRegClicked_bytes_freeze - 1
                                        LoadFileData(i) = RegVal2D(ReadRegClicked_freeze + i, 0)
                                    Next i

                                Case Else

                                    MsgBox("LoadFileGUIupdate:: Case Else! Invalid Button Index" & vbNewLine _
                                           & "Case " & ReadRegClicked_freeze & " Bytes = " & ReadRegClicked_bytes_freeze)
                                    GoTo NextRead
                            End Select

                            ' CallByName finds the method by its string name at run time and
                            ' passes the byte array and the address. A missing method or a
                            ' mismatched parameter list raises an exception here, which the Catch
                            ' below reports and rethrows. Me.Invoke runs the call synchronously on
                            ' the UI thread, so the lambda sees LoadFileData and LoadFileGUIupdate
                            ' as set in this iteration.
                            invokeLoadFileGUIupdate = New System.Windows.Forms.MethodInvoker(Sub() CallByName(Me, LoadFileGUIupdate, CallType.Method, LoadFileData, ReadRegClicked_freeze))
                            Call Me.Invoke(invokeLoadFileGUIupdate)
NextRead:
                        Next i1
                        ' Reached only when every dispatched update ran without an exception;
                        ' addresses skipped through Case Else do not prevent it.
                        MsgBox("File Load completed")
                    Catch SGex As Exception
                        MsgBox("LoadFileGUIupdate exception")
                        Throw
                    End Try


                    Try
                        Dim varFrmExtras As Boolean
                        varFrmExtras = False

                        For Each myForm As Form In Application.OpenForms
                            If myForm.Name.Equals("frmExtras") Then
                                varFrmExtras = True
                            End If
                        Next

                        ' The prompt appears only when a form named frmExtras is open; answering
                        ' No leaves its controls unchanged.
                        If varFrmExtras Then
                            Dim Msg_box_result As MsgBoxResult
                            Msg_box_result = myMsgBox("Update Test/Trim Registers With values from Load File?", "Elmerex", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                            If Msg_box_result = MsgBoxResult.Yes Then
                                For RegVariable = 0 To frmExtras.TestRegCount - 1
                                    Dim RegAddress As Integer
                                    ' Each group box caption carries the register address after
                                    ' "::". A caption ending "::3F" gives tempstring(1) = "3F" and
                                    ' Val("&H3F") = 63, the row to read. A caption without "::"
                                    ' makes tempstring(1) out of range, which the Catch below
                                    ' reports and rethrows.
                                    tempstring = Regex.Split(CType(getControlFromName(frmExtras, "RegBox" & RegVariable), GroupBox).Text, "::")
                                    RegAddress = Val("&H" & tempstring(1))
                                    If Not TwoByteWrite Then
                                        CType(getControlFromName(frmExtras, "txtUpDnRegLSBn" & RegVariable), NumericUpDown).Value = RegVal2D(RegAddress, 0)
                                    Else
                                        ' In two-byte mode column 0 goes to the MSB box and column
                                        ' 1 to the LSB box, in the order the fields appear on each
                                        ' file line; a value outside a NumericUpDown's Minimum to
                                        ' Maximum range throws.
                                        CType(getControlFromName(frmExtras, "txtUpDnRegMSBn" & RegVariable), NumericUpDown).Value = RegVal2D(RegAddress, 0)
                                        CType(getControlFromName(frmExtras, "txtUpDnRegLSBn" & RegVariable), NumericUpDown).Value = RegVal2D(RegAddress, 1)
                                    End If

                                Next
                            Else : End If
                        End If

                    Catch SGex As Exception
                        MsgBox("LoadFileGUIupdate (Test/trim) exception")
                        Throw
                    End Try

                    ' The reader is closed and set to Nothing here, so the Finally block neither
                    ' closes it again nor repeats the title and flag restore.
                    MyReader.Close()
                    MyReader = Nothing
                    Me.Text = BackupTitle
                    preventInputPause = False
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                    GC.WaitForPendingFinalizers()

                End If
                ' Unless rbtn_CSVwrite0 is checked, the loaded values are written out by calling
                ' the Write All handler directly. This happens after any accepted dialog once
                ' loading finished without an exception.
                If Not rbtn_CSVwrite0.Checked Then
                    btnWriteAll_Click(btnWriteAllReg, EventArgs.Empty)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.Source + vbCrLf + ex.StackTrace)
        Finally
            ' A live reader here means an exception skipped the normal close, so only in that case
            ' are the title and input flag restored.
            If Not MyReader Is Nothing Then
                MyReader.Close()
                Me.Text = BackupTitle
                preventInputPause = False
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the form is closed
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' HID cleanup runs first, whatever the close reason.
        formclosingHIDtasks()
        ' Application.Exit raises FormClosing again with ApplicationExitCall; calling it from there
        ' again would recurse.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    ''' <summary>
    ''' Order matters here: RepeatStart is set before btnHIDConnect_Click because that handler calls
    ''' setupI2C, which reads RepeatStart. ReportSize is read only after the HID library setup call.
    ''' </summary>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        myBuildCases()

        '''''''''HID
        modHID.status = 0
        SPMIstatus = 0

        IsilHIDsetup_dll(2474, 8217, 1000, False)
        ReportSize = HID.isilhid_getReportSize()


        Call registerfordevicenotifications(Me)

        I2Caddress = &H12
        SPMIaddress = &H0
        I2Ctestaddress = &H1D
        I2CRTCaddress = &H6F

        setupformobjectattributes()
        RepeatStart = True
        btnHIDConnect_Click(btnHIDConnect, EventArgs.Empty)
        ' Selecting index 0 last leaves the interface on the first choice; the SPMI handlers below
        ' act only when index 1 is selected.
        cboInterfaceSel.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' The button colour reflects modHID.status after HIDconnection: 0 shows green, any other value
    ''' salmon, and the caption is "CONNECT" either way. I2C and GPIO setup run even when the
    ''' connection failed.
    ''' </summary>
    Private Sub btnHIDConnect_Click(sender As Object, e As EventArgs) Handles btnHIDConnect.Click
        HIDconnection()
        If modHID.status = 0 Then
            btnHIDConnect.BackColor = Color.LimeGreen
            btnHIDConnect.Text = "CONNECT"
        Else
            btnHIDConnect.BackColor = Color.LightSalmon
            btnHIDConnect.Text = "CONNECT"
        End If

        setupI2C()
        setupGPIO()
    End Sub
    Public Sub setupGPIO()
        'Outputs are set low, connected to resistive inputs to give high (circuitry allows for >5V on these lines)
        HID.isilhid_setGPIOvalue(CByte(&H0), CByte(&H0))
        'Set pin 0 and 2 to output, 1 is interrupt. All lines are high as they are pulled up by resistor.
        HID.isilhid_setGPIOconfig(CByte(0), CByte(1), CByte(0))

    End Sub
    ''' <summary>
    ''' RepeatStart changes only the first config byte, 1 for repeated start and 0 otherwise; the
    ''' other two bytes are 0 in both branches.
    ''' </summary>
    Public Sub setupI2C()

        'I2Cconfig: 0-Normal 100kb/s, 1-400kb/s
        '           1-Repeated Start (Save data from all I2C modules untill StopI2C() is executed.
        '           2-Save data from all I2C modules until a read operation to USB HID occurs
        '               (one RD then one WR will only transfer the first                  
        'I2Creply: The current I2C transfer will end after the number of bytes
        '          in.
        If RepeatStart = False Then
            HID.isilhid_setI2Cconfig(CByte(0), CByte(0), CByte(&H0))
        Else
            'I2Cconfig: 0-Normal 100kb/s, 1-400kb/s
            '           1-Repeated Start (Save data from all I2C modules untill StopI2C() is executed.
            HID.isilhid_setI2Cconfig(CByte(1), CByte(&H0), CByte(&H0))
        End If
    End Sub

    Public Sub setupSPI(clockPolarity As Byte, clockPhase As Byte, slaveSelect As Byte)

    End Sub


#End Region


#Region "SPMI"
    ''' <summary>
    ''' Sends the selected SCLK frequency as config &amp;H10 with value SelectedIndex + 1, so the
    ''' first list entry is sent as 1 and 0 is never sent. When preventUART is set, the change came
    ''' from a query reply, so the flag is cleared and nothing is sent.
    ''' </summary>
    Private Sub cboSPMIfreq_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSPMIfreq.SelectedIndexChanged
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer


        If cboInterfaceSel.SelectedIndex = 1 Then
            SPMIconfig = &H10
            k0(0) = cboSPMIfreq.SelectedIndex + 1


            'Send SPMI command out UART.
            If Not preventUART Then
                doSPMI.CMD_set_config(CByte(SPMIconfig), k0, 0, 0, 0)
            Else : preventUART = False
            End If
        Else

        End If
    End Sub
    ''' <summary>
    ''' preventUART is set before asking for config &amp;H10, so that applying the reply in
    ''' UpdateDisplay_RegMaster_SPMIFrequency does not cause a new set command.
    ''' </summary>
    Private Sub btnQuerySPMIFreq_Click(sender As Object, e As EventArgs) Handles btnQuerySPMIFreq.Click
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer

        If cboInterfaceSel.SelectedIndex = 1 Then
            preventUART = True
            SPMIconfig = &H10
            k0(0) = cboSPMIfreq.SelectedIndex + 1

            doSPMI.CMD_get_config(CByte(SPMIconfig), 0, 0, 0)
        Else
            MsgBox("Choose SPMI Interface and Turn on Read before Query")
        End If

    End Sub

    ''' <summary>
    ''' Reply value n selects list index n - 1, the inverse of the +1 used when sending; for example
    ''' 3 selects index 2. If that index is already selected, no SelectedIndexChanged event fires,
    ''' so the flag is cleared here; otherwise the event handler clears it. A value of 0 has no list
    ''' entry, so the flag is cleared and an error is shown.
    ''' </summary>
    Sub UpdateDisplay_RegMaster_SPMIFrequency(data_bytes() As Byte)
        Dim LoadFileData() As Byte = data_bytes
        Select Case LoadFileData(0)
            Case > 0
                If cboSPMIfreq.SelectedIndex = LoadFileData(0) - 1 Then
                    preventUART = False
                Else : cboSPMIfreq.SelectedIndex = LoadFileData(0) - 1
                End If
            Case Else
                preventUART = False
                MsgBox("SPMI SCLK Frequency - Incorrect setting received")
        End Select


    End Sub

    ''' <summary>
    ''' Same handshake as the frequency combo but with config &amp;H16 and the index sent unchanged,
    ''' so index 0 is sent as 0.
    ''' </summary>
    Private Sub cboSPMIReadLatency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSPMIReadLatency.SelectedIndexChanged
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer


        If cboInterfaceSel.SelectedIndex = 1 Then
            SPMIconfig = &H16
            k0(0) = cboSPMIReadLatency.SelectedIndex


            'Send SPMI command out UART.
            If Not preventUART Then
                doSPMI.CMD_set_config(CByte(SPMIconfig), k0, 0, 0, 0)
            Else : preventUART = False
            End If
        Else

        End If
    End Sub

    Private Sub btnSyncReadLatency_Click(sender As Object, e As EventArgs) Handles btnSyncReadLatency.Click
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer


        If cboInterfaceSel.SelectedIndex = 1 Then
            SPMIconfig = &H16
            ' Copies the stored value in row &H103 into the latency combo. If that changes the
            ' selection, SelectedIndexChanged sends it out unless preventUART is set; an unchanged
            ' selection sends nothing.
            cboSPMIReadLatency.SelectedIndex = CInt(RegVal2D(&H103, 0))


        Else

        End If
    End Sub

    Private Sub btnQueryReadLatency_Click(sender As Object, e As EventArgs) Handles btnQueryReadLatency.Click
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer

        If cboInterfaceSel.SelectedIndex = 1 Then
            ' preventUART is set before querying config &H16, so applying the reply in
            ' UpdateDisplay_RegMaster_ReadLatency does not echo a set command.
            preventUART = True
            SPMIconfig = &H16


            doSPMI.CMD_get_config(CByte(SPMIconfig), 0, 0, 0)
        Else
            MsgBox("Choose SPMI Interface and Turn on Read before Query")
        End If
    End Sub

    Sub UpdateDisplay_RegMaster_ReadLatency(data_bytes() As Byte)
        Dim LoadFileData() As Byte = data_bytes
        ' The reply value is used directly as the list index. When that index is already selected
        ' no change event fires, so the flag is cleared here instead; a value beyond the list
        ' makes the ComboBox throw.
        If cboSPMIReadLatency.SelectedIndex = LoadFileData(0) Then preventUART = False Else cboSPMIReadLatency.SelectedIndex = CInt(LoadFileData(0))
    End Sub

    Private Sub btnQuerySPMIMasterMID_Click(sender As Object, e As EventArgs) Handles btnQuerySPMIMasterMID.Click
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer

        If cboInterfaceSel.SelectedIndex = 1 Then
            ' Queries config &H0 without setting preventUART; its reply only fills a text box and
            ' triggers no send.
            SPMIconfig = &H0

            doSPMI.CMD_get_config(CByte(SPMIconfig), 0, 0, 0)
        Else
            MsgBox("Choose SPMI Interface and Turn on Read before Query")
        End If
    End Sub

    Sub UpdateDisplay_RegMaster_MID(data_bytes() As Byte)
        Dim LoadFileData() As Byte = data_bytes
        ' Only the low two bits are shown, so a reply of &H07 displays "3".
        txtSPMIMasterMID.Text = CStr(LoadFileData(0) And 3)
    End Sub

    Private Sub btnSetInternalSlaveConfig_Click(sender As Object, e As EventArgs)
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer

        If cboInterfaceSel.SelectedIndex = 1 Then
            SPMIconfig = &H0

            If cboInternalSlaveEn.SelectedIndex = 0 Then
                ' VB evaluates And before Or, so the value is (&H60 or &H70 masked to the high
                ' nibble) Or (USID masked to the low nibble). Enable index 1 with USID 5 sends
                ' &H75; index 0 with USID 5 sends &H65. Bit 4 is the only difference between the
                ' two choices.
                k0(0) = &H60 And &HF0 Or cboInternalSlaveUSID.SelectedIndex And &HF
            Else : k0(0) = &H70 And &HF0 Or cboInternalSlaveUSID.SelectedIndex And &HF
            End If
            doSPMI.CMD_set_config(CByte(SPMIconfig), k0, 0, 1, 1)

        Else
            MsgBox("Choose SPMI Interface and Turn on Read before Query")
        End If
    End Sub

    Private Sub btnQueryInternalSlaveConfig_Click(sender As Object, e As EventArgs) Handles btnQueryInternalSlaveConfig.Click
        Dim SPMIconfig As Integer
        Dim k0(0) As Integer

        If cboInterfaceSel.SelectedIndex = 1 Then
            SPMIconfig = &H0

            ' Uses the same trailing arguments 0, 1, 1 as the set command in
            ' btnSetInternalSlaveConfig_Click.
            doSPMI.CMD_get_config(CByte(SPMIconfig), 0, 1, 1)
        Else
            MsgBox("Choose SPMI Interface and Turn on Read before Query")
        End If
    End Sub

    Sub UpdateDisplay_RegSlave_Config(data_bytes() As Byte)
        Dim LoadFileData() As Byte = data_bytes
        ' Decodes the byte layout built by btnSetInternalSlaveConfig_Click: bit 4 gives the enable
        ' index and the low nibble the USID. So &H75 selects enable index 1 and USID 5, and the
        ' upper three bits are ignored.
        Dim EnBit As Byte = CByte((LoadFileData(0) And &H10) >> 4)
        Dim USID As Byte = CByte(LoadFileData(0) And &HF)

        cboInternalSlaveEn.SelectedIndex = EnBit
        cboInternalSlaveUSID.SelectedIndex = USID

    End Sub

#End Region


End Class
