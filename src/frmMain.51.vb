<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Marshalled from the HID report listener"
    Private Sub MarshalDebugPrints_add(ByVal report() As Integer)
        HIDreportListBox.setvalues(status, report, cboInterfaceSel.SelectedIndex)
    End Sub

    ''' <summary>
    ''' A bridge register reply: byte 10 names the register, byte 6 master (0) or slave (1).
    ''' </summary>
    Private Sub MarshalParseValueToGUI(ByVal report() As Integer, ByVal value() As Byte)
        Select Case report(10)
            Case 0
                If report(6) = 0 Then UpdateDisplay_RegMaster_MID(value) Else UpdateDisplay_RegSlave_Config(value)
            Case &H10
                UpdateDisplay_RegMaster_SPMIFrequency(value)
            Case &H16
                UpdateDisplay_RegMaster_ReadLatency(value)
        End Select
    End Sub

    ''' <summary>
    ''' Shows the byte of a manual read that came back as a report.
    ''' </summary>
    Private Sub MarshalComboBoxDevIDReset(ByVal data_bytes() As Byte)
        txtUpDnManual.Value = CDec(data_bytes(0))
    End Sub

    Private Sub MarshalTxTbxUpdate(ByVal formstr As String, ByVal data_bytes() As Byte)
        CallByName(Me, formstr, CallType.Method, data_bytes, ReadRegClicked_freeze)
    End Sub

    Private Sub MarshalButtonsThreadSafe(ByVal buttonName As String)
        MarshalEnableButtonsThreadSafe(buttonName)
    End Sub

    Private Sub MarshalEnableButtonsThreadSafe(ByVal buttonName As String)
        Dim found() As Control = Me.Controls.Find(buttonName, True)
        If found.Length > 0 Then found(0).Enabled = True
    End Sub
#End Region

End Class
