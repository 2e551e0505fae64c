' Records each HID report passed in and, when global logging is on, writes it as hex text to the
' main form's HID list box, scrolling to the newest entry. setvalues first stores the report and
' clamps its declared payload length to what the array holds. It then picks which bytes to print
' from UARTReadOptions and the command byte at index 1. Reports of maxByteDataPerRow bytes or more
' are split into two list lines at splitReport. Clearlogfile asks for a Yes/No answer through
' CALLISILINPUTBOXinclass and hands it to Clearlogwithargument, which empties the list and resets
' the shared log counter.
Imports RAA215300.modGeneric
Imports RAA215300.modGlobalSub
Imports System.Runtime.InteropServices
Public Class HID_ReadLog
    Public status_logclass As Integer
    Public address_logclass As Integer
    Public data_logclass() As Integer
    Public slave_address_logclass As Integer
    Public read_writebar As UInt16
    Public status_readwriteI2C_logclass As Long
    Public comm_interface As Integer
    ''' <summary>
    ''' Reports at least this long are logged as two list lines instead of one.
    ''' </summary>
    Public maxByteDataPerRow As Byte = 40
    ''' <summary>
    ''' Index where the second line of a split report starts, so the first line shows bytes 0 to 31.
    ''' </summary>
    Public splitReport As Byte = 32
    ''' <summary>
    ''' Logging filter: 2 logs every report, 1 only commands &amp;H41 to &amp;H43, and 0 only the
    ''' reads &amp;H42 and &amp;H43.
    ''' </summary>
    Public UARTReadOptions As Integer = 0
    ''' <summary>
    ''' The command code sits at data(1); writes (&amp;H41) carry their payload length at data(2)
    ''' and end at index data(2)+2, while reads carry it at data(3) and end at data(3)+3.
    ''' </summary>
    Sub setvalues(ByVal status As Integer, ByVal data() As Integer, Optional communication As Integer = 0)

        status_logclass = status
        data_logclass = data
        comm_interface = communication

        Dim readwrite_message As String = "Read"
        Dim addressbytes_message As String
        Dim responsebytes_message As String
        Dim dataReadLog As String
        Dim interface_message As String = "I2C"
        dataReadLog = "0"
        responsebytes_message = "0"
        addressbytes_message = "0"

        If read_writebar = 1 Then
            readwrite_message = "Read"
        ElseIf read_writebar = 0 Then
            readwrite_message = "Write"
        End If
        ' Clamps the length byte so the later loops stop at the array end. The array reference is
        ' shared, so the caller's report changes too. For a 64-byte write, a length of 70 becomes
        ' 61, making the last payload index data(2)+2 equal 63.
        If data(1) = &H41 Then 'SPI N-byte write
            If data(2) > data.Length - 3 Then
                data(2) = data.Length - 3
                frmMain.listBox_HID.Items.Add("Write message length exceeds HID Report size")
                frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1
            End If
        ElseIf data(1) = &H42 Or data(1) = &H43 Then 'SPI N-byte read
            ' For reads the length sits one byte later, so the limit is Length-4; a 64-byte read
            ' claiming 100 becomes 60, and its last index data(3)+3 is 63.
            If data(3) > data.Length - 4 Then
                data(3) = data.Length - 4
                frmMain.listBox_HID.Items.Add("Read message length exceeds HID Report size. Suspected garbage report received")
                frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1
            End If
        End If
        ' Counted for every report, even when logging is off.
        log_counter_HID += 1
        If ToLog_Global Then
            Dim line1 As String = ""
            Dim line2 As String = ""
            Dim index As Integer
            ' Short reports fit on a single list line.
            If data.Length < maxByteDataPerRow Then
                If UARTReadOptions = 2 Then
                    ' Prints through the payload end for the command's layout, capped at the last
                    ' array index because data(2) is not clamped for other command codes.
                    For index = 0 To Math.Min(If(data(1) = &H42 Or data(1) = &H43, data(3) + 3, data(2) + 2), data.Length - 1)
                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1
                ElseIf UARTReadOptions = 1 AndAlso (data(1) = &H41 Or data(1) = &H42 Or data(1) = &H43) Then
                    For index = 0 To If(data(1) = &H41, data(2) + 2, data(3) + 3)
                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1

                ElseIf UARTReadOptions = 0 AndAlso (data(1) = &H42 Or data(1) = &H43) Then
                    For index = 0 To data(3) + 3
                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1
                End If
            Else

                ' Bytes 0 to splitReport-1 go on the first line, and the rest up to the payload
                ' end go on the second.
                If UARTReadOptions = 2 Then
                    For index = 0 To splitReport - 1

                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    ' In this mode a report with any other command code gets only its first line.
                    If data(1) = &H41 Then 'SPI N-byte write
                        For index = splitReport To data(2) + 2

                            line2 = line2 + hexpad(data(index), 8) + ", "

                        Next
                        frmMain.listBox_HID.Items.Add(String.Format(line2))
                        frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1
                    ElseIf data(1) = &H42 Or data(1) = &H43 Then 'SPI N-byte read
                        For index = splitReport To data(3) + 3
                            line2 = line2 + hexpad(data(index), 8) + ", "

                        Next
                        frmMain.listBox_HID.Items.Add(String.Format(line2))
                        frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1

                    End If

                ElseIf UARTReadOptions = 1 AndAlso (data(1) = &H41 Or data(1) = &H42 Or data(1) = &H43) Then


                    For index = 0 To splitReport - 1

                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    If data(1) = &H41 Then 'SPI N-byte write
                        For index = splitReport To data(2) + 2

                            line2 = line2 + hexpad(data(index), 8) + ", "

                        Next
                    ElseIf data(1) = &H42 Or data(1) = &H43 Then 'SPI N-byte read
                        For index = splitReport To data(3) + 3
                            line2 = line2 + hexpad(data(index), 8) + ", "

                        Next
                    End If
                    frmMain.listBox_HID.Items.Add(String.Format(line2))
                    frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1

                ElseIf UARTReadOptions = 0 AndAlso (data(1) = &H42 Or data(1) = &H43) Then


                    For index = 0 To splitReport - 1

                        line1 = line1 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line1))
                    ' For a clamped 64-byte read, the second line holds indices 32 to 63.
                    For index = splitReport To data(3) + 3
                        line2 = line2 + hexpad(data(index), 8) + ", "

                    Next
                    frmMain.listBox_HID.Items.Add(String.Format(line2))
                    frmMain.listBox_HID.SelectedIndex = frmMain.listBox_HID.Items.Count - 1

                End If
            End If


        Else
        End If

    End Sub
    ''' <summary>
    ''' Clearing needs a Yes; any other answer leaves both the list and the counter as they are.
    ''' </summary>
    Sub Clearlogfile()
        Dim msgboxI As String = "You are about to clear Log." + vbNewLine + "Click <Yes> to Clear else click <No>"
        Dim temp As UInt16 = 0
        temp = CALLISILINPUTBOXinclass(msgboxI)
        Clearlogwithargument(temp)

    End Sub

    ''' <summary>
    ''' A value of 1 clears the list and sets log_counter_HID to its type's default; every other
    ''' value does nothing.
    ''' </summary>
    Sub Clearlogwithargument(ByVal responsebool As UInt16)

        If responsebool = 1 Then
            frmMain.listBox_HID.Items.Clear()
            log_counter_HID = Nothing
        ElseIf responsebool = 0 Then

        End If

    End Sub
    ''' <summary>
    ''' Maps Yes to 1 and every other result to 0, so callers test a single value.
    ''' </summary>
    Function CALLISILINPUTBOXinclass(ByVal Msg As String) As UInt16
        'This MsgBox does not have an option for Cancel, so only Yes or No
        Dim title As String = "Elmerex"
        Dim MsgBoxResult As MsgBoxResult = MsgBox(Msg, MsgBoxStyle.YesNo, Nothing)
        If MsgBoxResult = MsgBoxResult.Yes Then
            Return 1
        ElseIf MsgBoxResult = MsgBoxResult.No Then
            Return 0
        ElseIf MsgBoxResult = MsgBoxResult.Cancel Then
            Return 0
        Else
            Return 0
        End If
    End Function
    Sub CALLISILMSGBOXinclass(ByVal Msg As String)
        'This MsgBox just displays information, such as an update
        Dim title As String = "Elmerex"
        Dim MsgBoxResult As MsgBoxResult = MsgBox(Msg, MsgBoxStyle.OkOnly, Nothing)
    End Sub
End Class
