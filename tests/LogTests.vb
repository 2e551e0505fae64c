''' <summary>
''' Runs each test inside App.Run, makes I2C transfers with WriteI2C or ReadI2C, and then checks the
''' newest line of the transfer log list box or drives the log's Enter key and Clear handlers. The
''' first test pins down the field layout of a log line, which the Enter replay test depends on.
''' </summary>
Public Class LogTests

    <Fact>
    Public Sub TransferLineCarriesTheFieldsTheReplayReads()
        App.Run(Sub(f)
                    WriteI2C(&H12, 0, 0, &H6C, 0, &H5A, False, False, False, False, False, 0, 0, False, False)
                    ' Splits the line on runs of two or more spaces. Field 0 is skipped, fields 1
                    ' to 5 are address, direction, register, data and result, and field 6 starts
                    ' with "I2C ".
                    Dim fields() As String = System.Text.RegularExpressions.Regex.Split(CStr(f.listBox_LOG.Items(f.listBox_LOG.Items.Count - 1)), " {2,}")
                    Assert.Equal({"0x12", "WRITE", "0x6C", "0x5A", "OK"}, fields.Skip(1).Take(5).ToArray())
                    Assert.StartsWith("I2C ", fields(6))
                End Sub)
    End Sub

    <Fact>
    Public Sub EnterOnALogLineRepeatsThatTransferThenTheOneAbove()
        App.Run(Sub(f)
                    ' 0x21 gets 0x0B, and 0x6C gets 0x33 and then 0x44. line keeps the index of
                    ' the 0x33 write, and 0x21 is then zeroed so that both replays can be seen.
                    WriteI2C(&H12, 0, 0, &H21, 0, &HB, False, False, False, False, False, 0, 0, False, False)
                    WriteI2C(&H12, 0, 0, &H6C, 0, &H33, False, False, False, False, False, 0, 0, False, False)
                    Dim line As Integer = f.listBox_LOG.Items.Count - 1
                    WriteI2C(&H12, 0, 0, &H6C, 0, &H44, False, False, False, False, False, 0, 0, False, False)
                    SetChipRegister(&H12, &H21, 0)
                    f.listBox_LOG.SelectedIndex = line
                    ' Calls the non-public KeyDown handler by reflection with Keys.Enter.
                    Dim enter = Sub() f.GetType().GetMethod("listBox_LOG_KeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.listBox_LOG, New KeyEventArgs(Keys.Enter)})
                    enter()
                    Assert.Equal(&H33, ChipRegister(&H12, &H6C))
                    ' The second Enter replays the line above the first one, which is the 0x21
                    ' write of 0x0B, while 0x6C keeps 0x33.
                    enter()
                    Assert.Equal({&HB, &H33}, {ChipRegister(&H12, &H21), ChipRegister(&H12, &H6C)})
                    f.listBox_LOG.SelectedIndex = -1
                    ' With nothing selected, Enter must return without throwing.
                    enter()
                End Sub)
    End Sub

    <Fact>
    Public Sub FailedReadIsLoggedAsNack()
        App.Run(Sub(f)
                    ' No chip answers at 0x55, so the read is logged with data 0xFFFF and result
                    ' NACK.
                    ReadI2C(&H55, 0, &H20, False, 1, False, False, True)
                    Dim fields() As String = System.Text.RegularExpressions.Regex.Split(CStr(f.listBox_LOG.Items(f.listBox_LOG.Items.Count - 1)), " {2,}")
                    Assert.Equal({"0x55", "READ", "0x20", "0xFFFF", "NACK"}, fields.Skip(1).Take(5).ToArray())
                End Sub)
    End Sub

    <Fact>
    Public Sub ClearLogAsksFirst()
        App.Run(Sub(f)
                    WriteI2C(&H12, 0, 0, &H6C, 0, 1, False, False, False, False, False, 0, 0, False, False)
                    ' The answer is queued before the click. No must leave every line in place.
                    App.Answer(DialogResult.No)
                    f.clearlog1.PerformClick()
                    Assert.NotEmpty(f.listBox_LOG.Items)
                    App.Answer(DialogResult.Yes)
                    f.clearlog1.PerformClick()
                    Assert.Empty(f.listBox_LOG.Items)
                    Assert.All(App.Messages, Sub(m) Assert.StartsWith("You are about to clear Log.", m))
                End Sub)
    End Sub

End Class
