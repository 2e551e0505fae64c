' Watches Windows device-change messages to reconnect the HID device, and runs a cancellable
' background loop that polls it for reports. WndProc asks HID.isilhid_systemHIDchanged whether a
' change matters and, if so, replays the connect button's click. DoAsync creates the shared cts
' source, awaits HIDReportLoopReadAsync and shows how many polls ran. The loop stops on
' cancellation or when isHIDconnected turns false, and MarshalAsyncButtonReady then re-enables the
' listen button.
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows message sent when devices are added or removed.
    ''' </summary>
    Const WM_DEVICECHANGE As Integer = &H219
    Dim HIDchangedWParam As Long
    Dim HIDchangedLParam As Long
    <System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Try
            Select Case m.Msg
                Case WM_DEVICECHANGE
                    HIDchangedWParam = m.WParam.ToInt64
                    HIDchangedLParam = m.LParam.ToInt64
                    If (HID.isilhid_systemHIDchanged(HIDchangedWParam, HIDchangedLParam)) Then
                        btnHIDConnect_Click(btnHIDConnect, EventArgs.Empty)
                    Else

                    End If
            End Select
        Catch ex As Exception
            ' Errors are only traced, so a failure never escapes the message loop.
            System.Diagnostics.Trace.WriteLine("WndProc device change handling failed: " + ex.ToString)
        Finally
            ' Runs in every case, so Windows still gets default handling of each message, device
            ' changes included.
            MyBase.WndProc(m)
        End Try
    End Sub
    Public Async Sub DoAsync()
        ' Kept in a field so the running loop can be cancelled through cts.
        cts = New CancellationTokenSource
        Try
            Dim HIDreportLoopReadAsyncTask As Tasks.Task(Of Integer) = HIDReportLoopReadAsync(cts.Token, 0)
            Dim resul = Await HIDreportLoopReadAsyncTask
            ' resul is the number of polls the loop counted.
            myMsgBox("Cancelled listening to HID endpoint! " + vbNewLine + resul.ToString + " :: " + HIDreportLoopReadAsyncTask.Status.ToString, "Elmerex", MsgBoxStyle.Information)
        Catch ioe As InvalidOperationException
            MsgBox("DoAsync invalid operation exception")
            Throw ioe
        Catch ex As Exception
            MsgBox("DoAsync exception")
            MarshalAsyncButtonReady()
        End Try
        ' Not reached when the invalid operation catch block rethrows.
        cts = Nothing
    End Sub
    Public Async Function HIDReportLoopReadAsync(cts As CancellationToken, counter As Integer) As Task(Of Integer)
        Dim i As Integer = counter
        Dim tempcounter As Integer = 0
        Me.Invoke(CType(Sub()
                            listBox_HID.Items.Add("Listening for appropriate HID reports...")
                        End Sub, MethodInvoker))
        Try

            While Not cts.IsCancellationRequested
                If isHIDconnected Then
                    HIDReportLoopRead()
                    Me.Invoke(CType(Sub()
                                        With btnAsync
                                            .BackColor = Color.BurlyWood
                                            .Enabled = False
                                        End With
                                    End Sub, MethodInvoker))
                    tempcounter += 1
                Else
                    Exit While
                End If
                ' ConfigureAwait(False) lets the loop resume on a pool thread, which is why every
                ' control change goes through Me.Invoke.
                Await Tasks.Task.Delay(150).ConfigureAwait(False)
                ' The check follows the increment, so the counter wraps to 0 on reaching
                ' Integer.MaxValue instead of overflowing.
                If tempcounter = Integer.MaxValue Then
                    tempcounter = 0
                End If
            End While
            If cts.IsCancellationRequested Or Not isHIDconnected Then
                MarshalAsyncButtonReady()
            End If

        Catch oce As OperationCanceledException
            MsgBox("HIDreportloop read operation canceled exception")
        Catch ioe As InvalidOperationException
            MsgBox("HIDreportloop invalid operation exception")
            Throw ioe
        Catch ex As Exception
            MsgBox("HIDreportloop Function exception")
            Throw ex
        End Try
        Return tempcounter
    End Function

    ''' <summary>
    ''' Shows the listen button as stopped and enabled, so listening can be started again.
    ''' </summary>
    Private Sub MarshalAsyncButtonReady()
        ' Invoke waits for the UI thread to apply the change, so this works from the loop's pool
        ' thread as well as from DoAsync.
        Me.Invoke(CType(Sub()
                            With btnAsync
                                .BackColor = Color.OrangeRed
                                .Enabled = True
                            End With
                        End Sub, MethodInvoker))
    End Sub
End Class
