' Runs frmMain's bulk and file operations and checks the results in chip registers, RegVal2D, the
' log list box, App.Messages and files in the temp folder. Tests seed the chip with
' SetChipRegister or FillChip, give App.Answer a path from NewPath before any click that opens a
' file dialog, and then inspect the outcome. LogFields turns log lines into field arrays, and
' Snapshot records the state of every control so that a saved dataset can be compared after it is
' opened again. Most tests untick chkBox_FindAddr_RWall so that Read All and Write All use the
' addresses already set instead of searching first.
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Read All / Write All, File Save / Open, Reg Dump, Load/Run Script and Save Log, run through
''' frmMain's own buttons and menus against the stand-in.
''' </summary>
Public Class BulkFileTests

    ''' <summary>
    ''' The first line of the script files written here. SavedLogRunsAgainAsAScript expects a saved
    ''' log to start with the same line.
    ''' </summary>
    Private Const Header As String = "Sr No,Slave Add,R/W,Address,Data,Status,Timestamp"

    ''' <summary>Sets every main register of ValidRegVal and RTC registers 0-19 on the chip.</summary>
    Private Sub FillChip(ByVal value As Func(Of Integer, Integer))
        For Each r In ValidRegVal
            SetChipRegister(&H12, r, value(r))
        Next
        ' RTC registers 0 to 19 are the same rows, 0 to 19, that
        ' WriteAllWritesTheGuiRegisterSetRtcFirst fills in RegVal2D.
        For r = 0 To 19
            SetChipRegister(&H6F, r, value(r))
        Next
    End Sub

    ''' <summary>
    ''' A GUID in "N" format gives each call a new name with no dashes. With no lines, no file is
    ''' created, which FailedDumpReadAbortsWithoutSaving relies on to show that nothing was written.
    ''' </summary>
    Private Function NewPath(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        If lines.Length > 0 Then File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>(slave, R/W, register, data) of the log lines.</summary>
    Private Function LogFields(ByVal f As frmMain) As List(Of String())
        ' Log columns are separated by two or more spaces. Skip(1) drops the first column and
        ' Take(4) keeps the next four. For example, a line with columns n, 0x12, READ, 0x6E, 0x3C
        ' and so on gives {0x12, READ, 0x6E, 0x3C}.
        Return f.listBox_LOG.Items.Cast(Of String).Select(Function(l) Regex.Split(l, " {2,}").Skip(1).Take(4).ToArray()).ToList()
    End Function

    ''' <summary>
    ''' Walks the whole control tree depth first, keyed by control Name, so a control deeper down
    ''' with the same name overwrites an earlier entry. Buttons record their text plus their back
    ''' colour name, so bit button texts and the connect colour are compared too.
    ''' </summary>
    Private Function Snapshot(ByVal c As Control) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each x As Control In c.Controls
            If TypeOf x Is ComboBox Then d(x.Name) = CStr(CType(x, ComboBox).SelectedIndex)
            If TypeOf x Is NumericUpDown Then d(x.Name) = CStr(CType(x, NumericUpDown).Value)
            If TypeOf x Is CheckBox Then d(x.Name) = CStr(CType(x, CheckBox).Checked)
            If TypeOf x Is TextBox Then d(x.Name) = x.Text
            If TypeOf x Is Button Then d(x.Name) = x.Text & x.BackColor.Name
            ' Recursing into every child, including tab pages and group boxes, records controls on
            ' all tabs and not only the visible one.
            For Each kv In Snapshot(x)
                d(kv.Key) = kv.Value
            Next
        Next
        Return d
    End Function

    ''' <summary>
    ''' Read All is expected to read the RTC first and then every ValidRegVal register at 0x12,
    ''' filling RegVal2D and the controls.
    ''' </summary>
    <Fact>
    Public Sub ReadAllReadsRtcFirstThenEveryRegisterThroughItsButton()
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = False
                    SetChipRegister(&H6F, 3, &H17)
                    SetChipRegister(&H12, &H6E, &HA5)
                    ' The log is cleared so that index 0 is the first access of this Read All.
                    f.listBox_LOG.Items.Clear()
                    f.btnReadAllReg.PerformClick()
                    Dim reads = LogFields(f).Where(Function(x) x(1) = "READ").ToList()
                    ' The first read goes to the RTC at 0x6F, register 0.
                    Assert.Equal({"0x6F", "READ", "0x00"}, reads(0).Take(3).ToArray())
                    ' Each ValidRegVal register must appear in some read at 0x12, with the
                    ' register written as "0x" plus hexpad(r, 8).
                    Assert.All(ValidRegVal, Sub(r) Assert.Contains(reads, Function(x) x(0) = "0x12" AndAlso x(2) = "0x" & hexpad(r, 8)))
                    ' The RTC value read from register 3 lands in RegVal2D row 3, and main
                    ' register 0x6E shows up in numUpDnI2CPwrOffKey.
                    Assert.Equal(&H17, RegVal2D(3, 0))
                    Assert.Equal(&HA5, f.numUpDnI2CPwrOffKey.Value)
                    Assert.Equal({"Read All completed."}, App.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' Write All sends RegVal2D to the chip, starting with the RTC. The listed registers are left
    ''' out of the comparison.
    ''' </summary>
    <Fact>
    Public Sub WriteAllWritesTheGuiRegisterSetRtcFirst()
        Dim readOnlyRegs() As Integer = {89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 126, 129, 131, 132, 133, 247, 248, 254}
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = False
                    ' The chip is zeroed first, so each compared register must have been written
                    ' by this Write All.
                    FillChip(Function(r) 0)
                    For Each r In ValidRegVal.Concat(Enumerable.Range(0, 20))
                        ' Each row gets r Xor 0xA5, a different value per row; for example, row
                        ' 0x13 gets 0x13 Xor 0xA5 = 0xB6. Rows 0 to 19 also serve as the RTC
                        ' values.
                        RegVal2D(r, 0) = CByte(r Xor &HA5)
                    Next
                    f.listBox_LOG.Items.Clear()
                    f.btnWriteAllReg.PerformClick()
                    Assert.Equal({"0x6F", "WRITE", "0x00"}, LogFields(f)(0).Take(3).ToArray())
                    Assert.All(ValidRegVal.Except(readOnlyRegs), Sub(r) Assert.Equal(r Xor &HA5, ChipRegister(&H12, r)))
                    ' RTC register 0x13 (19) is written from RegVal2D row 19.
                    Assert.Equal(&H13 Xor &HA5, ChipRegister(&H6F, &H13))
                    Assert.Equal({"Write All completed."}, App.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' With the box ticked, Read All first searches for the addresses, and then reads at the
    ''' address it found.
    ''' </summary>
    <Fact>
    Public Sub TickedAddressSearchRunsBeforeReadAll()
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = True
                    ' Register 0x1E holds the main address, so storing 0x13 makes the chip answer
                    ' at 0x13. The search must find that address and Read All must use it.
                    SetChipRegister(&H12, &H1E, &H13)
                    Try
                        f.btnReadAllReg.PerformClick()
                        Assert.Equal(&H13, I2Caddress)
                        Assert.StartsWith("I2C Main Slave address: 13", App.Messages(0))
                        Assert.Equal("Read All completed.", App.Messages.Last())
                    Finally
                        ' The write goes to 0x13, where the chip now answers, to move it back to
                        ' 0x12. The combo and I2Caddress are reset as well.
                        SetChipRegister(&H13, &H1E, &H12)
                        f.cboDeviceAddr0.SelectedIndex = &H12
                        I2Caddress = &H12
                    End Try
                End Sub)
    End Sub

    ''' <summary>
    ''' Both a NACK from the first RTC access and a missing device must end Read All and Write All
    ''' with their "terminated" messages.
    ''' </summary>
    <Fact>
    Public Sub FailedTransferOrNoDeviceTerminatesReadAllAndWriteAll()
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = False
                    ' Nothing answers at RTC address 0x55, and both operations start with the RTC,
                    ' so both stop there.
                    I2CRTCaddress = &H55
                    Try
                        f.btnReadAllReg.PerformClick()
                        f.btnWriteAllReg.PerformClick()
                    Finally
                        I2CRTCaddress = &H6F
                    End Try
                    ' No device: the connection was cancelled and a later access cleared status.
                    isHIDconnected = False
                    ' Status is cleared so that the abort can only come from isHIDconnected being
                    ' False, not from an error left over from the first pair.
                    modHID.status = 0
                    Try
                        f.btnReadAllReg.PerformClick()
                        f.btnWriteAllReg.PerformClick()
                    Finally
                        isHIDconnected = True
                    End Try
                    ' Only messages containing " All " are kept, so any NACK messages from the
                    ' first pair do not affect the comparison.
                    Assert.Equal({"Read All terminated.", "Write All terminated.", "Read All terminated.", "Write All terminated."}, App.Messages.Where(Function(m) m.Contains(" All ")).ToArray())
                End Sub)
    End Sub

    ''' <summary>
    ''' File Save writes RegVal2D row by row, one line per index from 0 to 255, as lower-case
    ''' two-digit hex.
    ''' </summary>
    <Fact>
    Public Sub FileSaveWritesOneLowerCaseHexBytePerRegister()
        Dim path As String = NewPath()
        App.Run(Sub(f)
                    RegVal2D(&H21, 0) = &HA
                    RegVal2D(&HFF, 0) = &HC3
                    App.Answer(path)
                    f.mnuFileSave.PerformClick()
                End Sub)
        ' The file is read after App.Run returns, once the save click has finished.
        Dim lines() As String = File.ReadAllLines(path)
        Assert.Equal(256, lines.Length)
        Assert.Equal("0a", lines(&H21))
        Assert.Equal("c3", lines(&HFF))
    End Sub

    ''' <summary>
    ''' Saving and then reopening a dataset must bring every control on every tab back to its saved
    ''' state, even after the chip was refilled with other values.
    ''' </summary>
    <Fact>
    Public Sub SavedDatasetOpensAgainToTheSameControls()
        Dim path As String = NewPath()
        ' A fixed seed of 12 makes the random refill repeat from run to run.
        Dim rnd As New Random(12)
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = False
                    FillChip(Function(r) 0)
                    ' Nonzero values are set in a few registers, so the saved state differs from a
                    ' zeroed chip in more than the addresses.
                    SetChipRegister(&H12, &H21, &H13) : SetChipRegister(&H12, &H6C, &H71) : SetChipRegister(&H12, &H80, &H15)
                    f.btnReadAllReg.PerformClick()
                    App.Answer(path)
                    f.mnuFileSave.PerformClick()
                    ' The snapshot is taken right after saving, so it reflects exactly what the
                    ' file holds.
                    Dim saved As Dictionary(Of String, String) = Snapshot(f)
                    ' Other values on every tab; the RTC keeps its 12 hour format.
                    FillChip(Function(r) rnd.Next(256))
                    SetChipRegister(&H6F, 2, &H11)
                    f.btnReadAllReg.PerformClick()
                    ' Messages are cleared so that only the message from opening the file is
                    ' compared.
                    App.Messages.Clear()
                    App.Answer(path)
                    f.mnuFileOpen.PerformClick()
                    Assert.Equal({"File Load completed"}, App.Messages)
                    ' saved(kv.Key) would throw if reopening added a control whose name was not in
                    ' the first snapshot.
                    Assert.Empty(Snapshot(f).Where(Function(kv) saved(kv.Key) <> kv.Value))
                End Sub)
    End Sub

    ''' <summary>
    ''' With the auto-write option selected, File Open is expected to follow the load with Write
    ''' All.
    ''' </summary>
    <Fact>
    Public Sub FileOpenWithAutoWriteRegWritesAll()
        Dim lines() As String = Enumerable.Repeat("00", 256).ToArray()
        lines(30) = "12" : lines(31) = "6f" : lines(&H6E) = "5c"
        App.Run(Sub(f)
                    f.chkBox_FindAddr_RWall.Checked = False
                    SetChipRegister(&H12, &H6E, 0)
                    ' rbtn_CSVwrite0 is selected again in Finally, so later opens only load.
                    f.rbtn_CSVwrite1.Checked = True
                    Try
                        App.Answer(NewPath(lines))
                        f.mnuFileOpen.PerformClick()
                    Finally
                        f.rbtn_CSVwrite0.Checked = True
                    End Try
                    Assert.Equal(&H5C, ChipRegister(&H12, &H6E))
                    Assert.Equal({"File Load completed", "Write All completed."}, App.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' A line that is not hex, here "zz", stops the load. The shown message starts with the parse
    ''' error's own text.
    ''' </summary>
    <Fact>
    Public Sub NonHexDatasetLineGivesTheCodesMessage()
        App.Run(Sub(f)
                    App.Answer(NewPath("00", "zz"))
                    f.mnuFileOpen.PerformClick()
                    Assert.StartsWith("Could not find any recognizable digits.", Assert.Single(App.Messages))
                    ' The window title must not keep a "Processing" marker after the failure.
                    Assert.DoesNotContain("Processing", f.Text)
                End Sub)
    End Sub

    ''' <summary>
    ''' Reg Dump reads both chips and saves 256 lines. The RTC registers and the main registers are
    ''' set to different values at the same addresses, so each line shows which chip it came from.
    ''' </summary>
    <Fact>
    Public Sub RegDumpSavesRtcThenMainRegisters()
        Dim path As String = NewPath()
        App.Run(Sub(f)
                    SetChipRegister(&H6F, 5, &H21) : SetChipRegister(&H12, 5, &H99)
                    SetChipRegister(&H6F, &H14, &HAA) : SetChipRegister(&H12, &H14, &H44)
                    f.tabBank.SelectedTab = f.TabPage90
                    App.Answer(path)
                    f.btnReadDump.PerformClick()
                    Assert.Equal({"dump completed"}, App.Messages)
                End Sub)
        Dim lines() As String = File.ReadAllLines(path)
        Assert.Equal(256, lines.Length)
        Assert.Equal("21", lines(5))
        Assert.Equal("44", lines(&H14))
    End Sub

    ''' <summary>
    ''' If a read fails, the dump must stop before its file is written.
    ''' </summary>
    <Fact>
    Public Sub FailedDumpReadAbortsWithoutSaving()
        Dim path As String = NewPath()
        App.Run(Sub(f)
                    f.tabBank.SelectedTab = f.TabPage90
                    I2CRTCaddress = &H55
                    Try
                        App.Answer(path)
                        f.btnReadDump.PerformClick()
                    Finally
                        I2CRTCaddress = &H6F
                    End Try
                    Assert.Contains("An error occured while reading the IC registers." & vbCrLf & "Dump process aborted!", App.Messages)
                End Sub)
        ' NewPath was called without lines, so the file exists only if the aborted dump wrote it.
        Assert.False(File.Exists(path))
    End Sub

    ''' <summary>
    ''' Script lines give number, slave, R/W, register, data, status and interface, with an optional
    ''' loop count at the end. The "//" comment line is expected to be skipped.
    ''' </summary>
    <Fact>
    Public Sub ScriptRunsWritesAndLoopedReads()
        App.Run(Sub(f)
                    SetChipRegister(&H12, &H6E, 0)
                    f.listBox_LOG.Items.Clear()
                    ' The lower-case "read" and "0x6e" are accepted, and the trailing 3 repeats
                    ' the read three times.
                    App.Answer(NewPath(Header, "// comment", "1,0x12,WRITE,0x6E,0x3C,OK,I2C", "2,0x12,read,0x6e,0x00,OK,I2C,3"))
                    f.btnScriptPath.PerformClick()
                    Assert.Equal(&H3C, ChipRegister(&H12, &H6E))
                    ' There are three log entries for the read, and each sees the 0x3C that the
                    ' line before wrote.
                    Assert.Equal(3, LogFields(f).Where(Function(x) String.Join(" ", x) = "0x12 READ 0x6E 0x3C").Count())
                    Assert.Equal({"File Load completed"}, App.Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub ScriptLoopCountSpmiLineAndNackGiveTheCodesMessages()
        App.Run(Sub(f)
                    SetChipRegister(&H12, &H6E, 0)
                    ' The lines carry a bad loop count "abc", the SPMI interface, and slave 0x55,
                    ' which does not answer.
                    App.Answer(NewPath(Header, "1,0x12,WRITE,0x6E,0x01,OK,I2C,abc", "2,0x12,WRITE,0x6E,0x02,OK,SPMI",
                                       "3,0x55,WRITE,0x6E,0x03,OK,I2C", "4,0x12,WRITE,0x6E,0x04,OK,I2C"), DialogResult.No)
                    f.btnScriptPath.PerformClick()
                    Assert.Equal(0, ChipRegister(&H12, &H6E))
                    Assert.StartsWith("Incorrect format (not numeric) for number of loops at line::2", App.Messages(0))
                    Assert.StartsWith("Mismatch in Script file interface and GUI selected interface type at line::3", App.Messages(1))
                    Assert.Equal("Got I2C NACK. Script routine terminated at line::4", App.Messages.Last())
                End Sub)
    End Sub

    ''' <summary>
    ''' A saved log must start with Header, and it must run unchanged as a script.
    ''' </summary>
    <Fact>
    Public Sub SavedLogRunsAgainAsAScript()
        Dim path As String = NewPath()
        App.Run(Sub(f)
                    f.listBox_LOG.Items.Clear()
                    ' A direct write of 0x77 to register 0x6E at 0x12 puts one entry in the log.
                    WriteI2C(&H12, 0, 0, &H6E, 0, &H77, False, False, False, False, False, 0, 0, False, False)
                    App.Answer(path)
                    f.savelog1.PerformClick()
                    Dim lines() As String = File.ReadAllLines(path)
                    Assert.Equal(Header, lines(0))
                    ' The interface and a time with milliseconds share the last field, separated
                    ' by a space. The replay below shows that the script reader still accepts
                    ' this.
                    Assert.Matches("^\d+,0x12,WRITE,0x6E,0x77,OK,I2C \d\d:\d\d:\d\d\.\d{3}$", lines(1))
                    ' The register is cleared so that only the replay can bring back 0x77.
                    SetChipRegister(&H12, &H6E, 0)
                    App.Answer(path)
                    f.btnScriptPath.PerformClick()
                    Assert.Equal(&H77, ChipRegister(&H12, &H6E))
                End Sub)
    End Sub

End Class
