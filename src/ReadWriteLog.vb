Imports System.IO
Imports System.Text.RegularExpressions
''' <summary>
''' Writes each register transfer as a line in listBox_LOG on the main form, under the headers
''' Sr No, Slave Add, R/W, Address, Data, Status and Timestamp. Fields are set apart by runs of
''' spaces so that the replay on Enter and Save Log can split them again; the interface goes in
''' front of the time stamp, where the replay and the script loader look for I2C or SPMI.
''' </summary>
Public Class ReadWriteLog
    Public log_counter As Integer

    Sub setvalues(ByVal status As Integer, ByVal address As Integer, ByVal data As Integer, ByVal read_writebar As Integer,
                  ByVal spi_address As Integer, ByVal slave_address As Integer, ByVal comm_interface As Integer)
        Dim status_message As String
        Select Case status
            Case 0
                status_message = "OK"
            Case 1
                status_message = "NACK"
            Case Else
                status_message = "ERROR " & status
        End Select

        log_counter += 1
        Dim fields() As String = {CStr(log_counter), "0x" & hexpad(slave_address, 8),
                                  If(read_writebar = CBAD_enum.read, "READ", "WRITE"),
                                  "0x" & hexpad(address, If(address > &HFF, 16, 8)),
                                  "0x" & hexpad(data, If(data > &HFF, 16, 8)), status_message,
                                  If(comm_interface = CBAD_strobe_enum.SPMI, "SPMI", "I2C") & " " & Now.ToString("HH:mm:ss.fff")}
        frmMain.listBox_LOG.Items.Add(String.Join("    ", fields))
        frmMain.listBox_LOG.TopIndex = frmMain.listBox_LOG.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Only a Yes answer clears the log.
    ''' </summary>
    Sub Clearlogfile()
        If MsgBox("You are about to clear Log." + vbNewLine + "Click <Yes> to Clear else click <No>", MsgBoxStyle.YesNo, "Elmerex") = MsgBoxResult.Yes Then
            frmMain.listBox_LOG.Items.Clear()
            log_counter = 0
        End If
    End Sub

    ''' <summary>
    ''' Saves the log as comma separated lines under a header line, the form Load/Run Script reads.
    ''' </summary>
    Sub Savelogtotxtfile()
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = "Save Log"
        SaveFileDialog1.Filter = "Plain Text (*.txt)|*.txt"
        SaveFileDialog1.FileName = "RAA215300_LOG_1.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Using writer As New StreamWriter(SaveFileDialog1.FileName)
                writer.WriteLine("Sr No,Slave Add,R/W,Address,Data,Status,Timestamp")
                For Each line As String In frmMain.listBox_LOG.Items
                    writer.WriteLine(Regex.Replace(line, " {2,}", ","))
                Next
            End Using
        End If
    End Sub
End Class
