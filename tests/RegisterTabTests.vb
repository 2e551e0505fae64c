Imports System.Drawing

Public Class RegisterTabTests

    Private Function Chip(ByVal register As Integer) As Integer
        Dim data(0) As Integer
        HID.isilhid_readI2C(&H12 * 2, 1, 1, data, New Integer() {register}, False)
        Return data(0)
    End Function

    Private Sub SetChip(ByVal register As Integer, ByVal value As Integer)
        HID.isilhid_writeI2C(&H12 * 2, 1, 1, New Integer() {value}, New Integer() {register}, False)
    End Sub

    ''' <summary>Register, data and result fields of the newest Log line.</summary>
    Private Function LastLog(ByVal f As frmMain) As String()
        Dim line As String = CStr(f.listBox_LOG.Items(f.listBox_LOG.Items.Count - 1))
        Return System.Text.RegularExpressions.Regex.Split(line, " {2,}").Skip(2).Take(4).ToArray()
    End Function

    <Fact>
    Public Sub BuckTabsWriteAndReadTheirRegisters()
        App.Run(Sub(f)
                    For bit As Integer = 0 To 7
                        CType(f.Controls.Find("cboRegENbuckone_" & bit, True)(0), ComboBox).SelectedIndex = If(bit = 0 OrElse bit = 3, 1, 0)
                    Next
                    f.btnWrite32.Button_Write()
                    Assert.Equal({"WRITE", "0x20", "0x09", "OK"}, LastLog(f))
                    Assert.Equal(&H9, Chip(&H20))

                    f.cboDelay_PwrOn_BUCK3.SelectedIndex = 20
                    f.btnWrite49.Button_Write()
                    Assert.Equal(20, Chip(&H31))
                    f.cboSS_SR_BUCK4.SelectedIndex = 2
                    f.cboDVS_SRup_BUCK4.SelectedIndex = 3
                    f.btnWrite58.Button_Write()
                    Assert.Equal(&H8C, Chip(&H3A) And &HCC)
                    f.cboSWfreq_BUCK6.SelectedIndex = 5
                    f.cboDchg_BUCK6.SelectedIndex = 2
                    f.btnWrite73.Button_Write()
                    Assert.Equal(&H16, Chip(&H49) And &H1F)

                    SetChip(&H2E, &H5)
                    f.btnRead46.Button_Read()
                    Assert.Equal({"READ", "0x2E", "0x05", "OK"}, LastLog(f))
                    Assert.Equal({1, 0, 1}, {f.cboRegENbuckthree_0.SelectedIndex, f.cboRegENbuckthree_1.SelectedIndex, f.cboRegENbuckthree_2.SelectedIndex})
                    SetChip(&H3F, 33)
                    f.btnRead63.Button_Read()
                    Assert.Equal(33, f.cboDelay_PwrOn_BUCK5.SelectedIndex)
                End Sub)
    End Sub

    <Fact>
    Public Sub BuckVoltageAutoWriteSendsAtOnceAndReadShowsTheCode()
        App.Run(Sub(f)
                    f.chkAutoWrite_VoActive_BUCK2.Checked = True
                    f.cboVoModeActive_BUCK2.SelectedIndex = 1
                    f.numUpDnVoActive_BUCK2.Value = 3
                    f.chkAutoWrite_VoActive_BUCK2.Checked = False
                    Assert.Equal(&H13, Chip(&H28))
                    Assert.Equal({"WRITE", "0x28", "0x13", "OK"}, LastLog(f))
                    Assert.Equal(3, f.trkBarVoActive_BUCK2.Value)
                    Assert.Equal("1.25", f.txtVoActive_BUCK2.Text)

                    SetChip(&H30, &H15)
                    f.btnRead48.Button_Read()
                    Assert.Equal(5, f.numUpDnVoSleep_BUCK3.Value)
                    Assert.Equal(5, f.trkBarVoSleep_BUCK3.Value)
                    Assert.Equal(1, f.cboVoModeSleep_BUCK3.SelectedIndex)
                    Assert.Equal("2.30", f.txtVoSleep_BUCK3.Text)
                    SetChip(&H30, 0)
                    f.btnWrite48.Button_Write()
                    Assert.Equal(&H15, Chip(&H30))
                End Sub)
    End Sub

End Class
