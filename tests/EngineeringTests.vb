Imports System.IO
Imports System.Reflection

''' <summary>
''' Engineering mode (started with /engineering): the Engineering tab, the script extras and the
''' Bitwise Access form (frmExtras) that "Open Engr Access" opens.
''' </summary>
Public Class EngineeringTests
    Implements IClassFixture(Of NormalStartAfterwards)

    Private Shared ReadOnly srcDir As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src"))

    ''' <summary>Restarts the main window when it was started in the other mode.</summary>
    Friend Shared Sub StartIn(ByVal engineering As Boolean)
        isEngineeringMode = engineering
        Dim shown As Boolean
        App.Run(Sub(f) shown = f.tabBank.TabPages.Contains(f.TabPage99))
        If shown = engineering Then Return
        ' Mono keeps the Application.Idle handlers of all threads in one list, where the harness's
        ' handler from the earlier start would take the restarted window's signal: drop it first.
        Dim driver As Object = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetField("driver", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim idle As EventHandler = CType(driver.GetType().GetField("Idle", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(driver), EventHandler)
        For Each d As EventHandler In idle.GetInvocationList()
            If d.Method.DeclaringType.DeclaringType Is GetType(App) Then RemoveHandler Application.Idle, d
        Next
        App.Run(Sub(f) f.Close())
    End Sub

    Private Shared Function Chip(ByVal slave As Integer, ByVal register As Integer) As Integer
        Dim d(0) As Integer
        Assert.Equal(0, HID.isilhid_readI2C(slave * 2, 1, 1, d, New Integer() {register}, False))
        Return d(0)
    End Function

    Private Shared Sub SetChip(ByVal slave As Integer, ByVal register As Integer, ByVal value As Integer)
        HID.isilhid_writeI2C(slave * 2, 1, 1, New Integer() {value}, New Integer() {register}, False)
    End Sub

    ''' <summary>Runs test code with the engineering-mode main window and an open frmExtras.</summary>
    Private Shared Sub WithExtras(ByVal action As Action(Of frmMain, frmExtras))
        StartIn(True)
        App.Run(Sub(f)
                    Environment.CurrentDirectory = srcDir
                    f.tabBank.SelectedTab = f.TabPage99
                    f.btnTestTrimForm.PerformClick()
                    Dim x As frmExtras = Application.OpenForms.OfType(Of frmExtras)().Single()
                    Try
                        action(f, x)
                    Finally
                        x.Close()
                    End Try
                End Sub)
    End Sub

    Private Shared Function Box(Of T As Control)(ByVal x As frmExtras, ByVal name As String) As T
        Return CType(getControlFromName(x, name), T)
    End Function

    <Fact>
    Public Sub EngineeringTabOnlyInEngineeringMode()
        StartIn(True)
        App.Run(Sub(f)
                    Assert.Contains(f.TabPage99, f.tabBank.TabPages.Cast(Of TabPage))
                    Assert.EndsWith("(Engineering Mode)", f.Text)
                End Sub)
        StartIn(False)
        App.Run(Sub(f)
                    Assert.DoesNotContain(f.TabPage99, f.tabBank.TabPages.Cast(Of TabPage))
                    Assert.False(f.btnScriptFormatExample.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub I2CFrequencyRadioSetsTheBusFrequency()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    f.radioI2Cfreq0.PerformClick()
                    Assert.Equal(100, I2Cfreq)
                    f.radioI2Cfreq2.PerformClick()
                    Assert.Equal(400, I2Cfreq)
                End Sub)
    End Sub

    <Fact>
    Public Sub SweepListsTheSlavesThatAnswer()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    f.numUpDnSlaveAddrSweep0.Value = &H10
                    f.numUpDnSlaveAddrSweep1.Value = &H70
                    f.btnSearchAllSlaveAddr0.PerformClick()
                    Assert.Equal(vbCrLf & "Valid I2C Slave address: 12" & vbCrLf & "Valid I2C Slave address: 6F", App.Messages.Single())
                    App.Messages.Clear()
                    f.numUpDnSlaveAddrSweep0.Value = &H20
                    f.numUpDnSlaveAddrSweep1.Value = &H30
                    f.btnSearchAllSlaveAddr0.PerformClick()
                    Assert.Equal("No I2C slave address found in the range.", App.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub EepromBankWriteAndRecallSendTheCheckedBits()
        StartIn(True)
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage99
                    For i As Integer = 0 To 2
                        f.chkListBoxEEwrite.SetItemChecked(i, i > 0)
                    Next
                    f.chkListBoxEEwrite.SelectedIndex = -1
                    f.chkListBoxEEwrite.SelectedIndex = 2
                    f.btnCNTLBYTE1.PerformClick()
                    Assert.Equal(&H6, Chip(&H12, &HFF))
                    f.btnCNTLBYTE0.PerformClick()
                    Assert.Equal(&H7, Chip(&H12, &HFF))
                    f.chkListBoxEEwrite.SetItemChecked(1, False)
                    f.chkListBoxEEwrite.SetItemChecked(2, False)
                    f.chkListBoxEEwrite.SelectedIndex = 1
                    f.btnCNTLBYTE1.PerformClick()
                    Assert.Equal("Nothing selected", App.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub ExtrasBuildsItsTabsFromTheLoadFile()
        WithExtras(Sub(f, x)
                       Assert.Equal({"General", "EEPROM", "Config"}, x.tabBank.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
                       Assert.Equal("3", x.txtTotalReg.Text)
                       Assert.Equal("EEPROM Control::FF", Box(Of GroupBox)(x, "RegBox0").Text)
                       Assert.Equal("RAA215300 Bitwise Access (Engineering Mode)", x.Text)
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TestModeOpensTheTestRegistersForTheRegisterBoxes()
        WithExtras(Sub(f, x)
                       x.btnTestModeAccess0.PerformClick()
                       Assert.Equal("Test Mode Enabled", x.lblInTestMode.Text)
                       x.tabBank.SelectedIndex = 1
                       Box(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value = &H5A
                       Box(Of Button)(x, "btnWriteTestRegn1").PerformClick()
                       Assert.Equal(&H5A, Chip(&H1D, &HB0))
                       SetChip(&H1D, &HB0, &H33)
                       Box(Of Button)(x, "btnReadTestRegn1").PerformClick()
                       Assert.Equal(&H33, Box(Of NumericUpDown)(x, "txtUpDnRegLSBn1").Value)
                       x.btnTestModeAccess1.PerformClick()
                       Assert.Equal("Test Mode Disabled", x.lblInTestMode.Text)
                       Assert.Empty(App.Messages)
                   End Sub)
    End Sub

End Class

''' <summary>Leaves the main window in the normal start for the other test classes.</summary>
Public Class NormalStartAfterwards
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        EngineeringTests.StartIn(False)
    End Sub

End Class
