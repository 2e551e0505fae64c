' Provides Windows Forms helpers: a blocking sleep, a case-insensitive search for a control by
' name through nested containers, reading an index from the digits that end a control's name, and
' a delay that keeps handling window messages while it waits.
Option Strict Off
Option Explicit On
Module modSupport
    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        System.Threading.Thread.Sleep(dwMilliseconds)
    End Sub

    Public Function getControlFromName(Page As Control, controlName As String) As Control
        Dim found As Boolean = False

        getControlFromName = getControlFromNameRecurse(Page, controlName, found)
    End Function
    ''' <summary>
    ''' Searches depth-first, children before later siblings, and the shared ByRef flag stops all
    ''' levels once the first match is found; returns Nothing if no name matches.
    ''' </summary>
    Private Function getControlFromNameRecurse(Page As Control, controlName As String, ByRef found As Boolean) As Control
        Dim foundControl As Control = Nothing
        For Each control As Control In Page.Controls
            If (found = False) Then
                If (String.Compare(control.Name, controlName, True) = 0) Then
                    found = True
                    foundControl = control
                Else
                    If (control.Controls.Count > 0) Then
                        foundControl = getControlFromNameRecurse(control, controlName, found)
                    End If
                End If
            End If
        Next

        getControlFromNameRecurse = foundControl
    End Function
    Public Function getControlIndex(ByVal sender As Control) As Integer
        Dim index As Integer
        Dim tLen As Integer
        Dim tText As String

        index = 0
        tText = sender.Name
        tLen = tText.Length
        ' Counts trailing digits, so "Button12" gives index 2 and Val("12") returns 12.
        Do While IsNumeric(tText.Substring(tLen - 1, 1))
            index = index + 1
            tLen = tLen - 1
            If tLen = 0 Then Exit Do
        Loop

        ' A name without trailing digits also returns 0, the same result as a name ending in "0".
        If index = 0 Then
            MsgBox("Not a control array")
            getControlIndex = 0
        Else
            getControlIndex = Val(tText.Substring(tText.Length - index, index))
        End If
    End Function
    Sub Pause(ByVal msDelay As Integer)
        Dim d As Date
        Dim t As Date
        d = Now
        t = d.AddMilliseconds(msDelay)

        ' Polls every 4 ms and calls DoEvents, so the form keeps responding; a zero or negative
        ' delay returns at once.
        Do While d < t
            Sleep(4)
            Application.DoEvents()
            d = Now
        Loop
    End Sub
End Module
