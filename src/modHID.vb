' Owns the single HID device object and the shared status field that the I2C calls write, and
' turns non-zero status codes into message boxes. IsilHIDsetup_dll sets VID, PID, exclusive access
' and timeout on the object. HIDconnection opens the device and, on failure, keeps asking the user
' until the device connects or Cancel is chosen. The remaining routines read version and ID
' values, set input buffers, register a form for device notifications and close the device when
' the form closes.
Imports System.Runtime.InteropServices
Public Module modHID

    Public HID As isilhid.HIDmicro = New isilhid.HIDmicroClass()
    ''' <summary>
    ''' Holds the result of the latest HID call; HandleStatus and HIDnotConnect read it, and each
    ''' I2C transfer overwrites it.
    ''' </summary>
    Public status As Long
    Public HIDnumber As Integer
    Public DLLinfo As String
    Public HIDinfo As String
    Public isHIDconnected As Boolean

    ''' <summary>
    ''' 0 returns quietly, 1 shows the NACK box, and -1, 2 to 11 and 255 show the error box with the
    ''' code. Any other value is ignored.
    ''' </summary>
    Public Sub HandleStatus()
        'to handle status messages from the HID connection

        Select Case status
            Case -1
                HIDnotConnect()
            Case 0
                Exit Sub
            Case 1
                i2cNACK()
            Case 2
                HIDnotConnect()
            Case 3
                HIDnotConnect()
            Case 4
                HIDnotConnect()
            Case 5
                HIDnotConnect()
            Case 6
                HIDnotConnect()
            Case 7
                HIDnotConnect()
            Case 8
                HIDnotConnect()
            Case 9
                HIDnotConnect()
            Case 10
                HIDnotConnect()
            Case 11
                HIDnotConnect()
            Case 255
                HIDnotConnect()
            Case Else
                'do nothing for now
        End Select

    End Sub

    ''' <summary>
    ''' Connects device 0 and needs both a zero result and a true isConnected. On success it resets
    ''' HIDnumber, reads the device count and calls setLED(1, 0). On failure it asks the user and
    ''' calls itself again, so each retry adds a stack frame until it connects or Cancel is chosen.
    ''' </summary>
    Public Sub HIDconnection()
        'connect to HID and check that connection is open
        status = HID.isilhid_connect(0)
        isHIDconnected = HID.isilhid_isConnected(0)
        If isHIDconnected AndAlso status = 0 Then
            'success
            Dim numDevices As Long
            HIDnumber = 0
            numDevices = HID.isilhid_getNumDevices()
            HID.isilhid_setLED(1, 0)
        Else
            'try again?
            If HIDtryConnect() = 0 Then
            Else
                HIDconnection()
            End If
        End If
    End Sub

    Public Function HIDtryConnect()
        Dim NoHIDFound As String = "Please check USB connection" & vbCrLf & "No Elmerex (Mivatra) HID module found"
        Dim ssA1 As MsgBoxResult
        ' The styles add to 53. Button bits 4 + 1 give 5, RetryCancel, and icon bits 16 + 32 give
        ' 48, Exclamation, so the box offers Retry and Cancel. Cancel returns 0 and stops the
        ' retries.
        ssA1 = MsgBox(NoHIDFound, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Elmerex")
        If ssA1 = MsgBoxResult.Cancel Then
            Return 0
        Else
            Return 1
        End If
    End Function

    Public Sub i2cNACK()
        Dim NACKmessage As String = "Please check connections." & vbCrLf & "I2C NACK occured."
        MsgBox(NACKmessage, MsgBoxStyle.Exclamation, "Elmerex")
    End Sub

    Public Sub HIDnotConnect()
        ' The current status code is put into the text, so status must be set before this is
        ' called.
        Dim NoHIDFound As String = "HID Communication: Error " & status & vbCrLf & "Please check USB and HID connectivity."
        MsgBox(NoHIDFound, MsgBoxStyle.Exclamation, "Elmerex")
    End Sub

    Public Sub GetDLLinfo()
        Dim Vstr As String = "0"
        Dim v2, v3 As Byte
        Dim L7 As Long
        Dim v5, v6 As Byte
        HID.isilhid_getDLLVersion(Vstr, v2, v3, L7, v5, v6)
        DLLinfo = Vstr
    End Sub

    Public Sub GetHIDinfo()
        Dim Vstr As String = "0"
        Dim v2, v3 As Byte
        Dim L7 As Long
        Dim v5, v6 As Byte
        ' On error HIDinfo keeps its previous value.
        status = HID.isilhid_getFirmwareVersion(Vstr, v2, v3, L7, v5, v6)
        If status = 0 Then
        Else
            HandleStatus()
            Exit Sub
        End If
        HIDinfo = Vstr
    End Sub

    Public Function GetVID()
        Dim vid As String
        vid = HID.isilhid_getVid()
        Return vid
    End Function

    Public Function GetPID()
        Dim pid As String
        pid = HID.isilhid_getPid()
        Return pid
    End Function

    Public Function GetnumINreports_dll()
        Dim numReports As Integer
        ' The count comes back through the argument, not as the return value.
        HID.isilhid_getNumInputBuffers(numReports)
        Return numReports
    End Function

    Public Sub SetNumINreports_dll(ByVal numINreports As Integer)
        'set the number of input reports
        '32 is max (currently)
        '0 disables HID input function call
        HID.isilhid_setNumInputBuffers(numINreports)
    End Sub

    Public Sub SetRWtimeout_dll(ByVal timeout)
        HID.isilhid_setTimeout(timeout)
    End Sub

    ''' <summary>
    ''' Each default is passed unchanged unless the caller overrides it: the identifiers first, then
    ''' exclusive access, then the timeout.
    ''' </summary>
    Public Sub IsilHIDsetup_dll(Optional VID As Integer = 2474, Optional PID As Integer = 8217, Optional RWtimeout As Integer = 1000, Optional ExclusiveAccess As Boolean = False)
        SetHIDVIDPID_dll(VID, PID)
        SetHIDExclusiveAccess_dll(ExclusiveAccess)
        SetRWtimeout_dll(RWtimeout)
    End Sub

    Private Sub SetHIDExclusiveAccess_dll(ByVal ExclusiveAccess As Boolean)
        HID.isilhid_setExclusiveAccess(ExclusiveAccess)
    End Sub

    Private Sub SetHIDVIDPID_dll(ByVal VID, ByVal PID)
        HID.isilhid_setVid(VID)
        HID.isilhid_setPid(PID)
    End Sub

    Public Sub registerfordevicenotifications(ByRef myForm As System.Windows.Forms.Form)
        ' Passes the form's window handle, converted to Integer, to the HID object's notification
        ' registration.
        HID.isilhid_registerForDeviceNotifications(CInt(myForm.Handle()))
    End Sub

    Public Sub formclosingHIDtasks()
        ' Notifications are stopped before the device is closed.
        HID.isilhid_stopReceivingDeviceNotifications()
        HID.isilhid_close()
    End Sub

End Module
