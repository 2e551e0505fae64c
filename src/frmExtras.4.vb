Imports System
Imports System.Math      ' Math library
Imports System.Globalization  'Number parse
Imports System.Diagnostics.Debug   'Debug.Print 
Imports System.Windows.Forms
Imports System.Drawing          ' Point, Size and Icon objects
Imports System.IO


Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    'Declarations
    '
    '


    'Loads the register definition file of this form and builds the register tabs
    Private Sub OpenLoadFile()

        ' The load file holds one item per line, with the value in column 1. In order: a header
        ' line, the part number, the title, three I2C address lines (A in column 1, B in column
        ' 2), the register size in bits, Y or N for b14, and eight more lines. Then come TABNAME
        ' blocks, each holding up to four REG lines, with every REG line followed by a row of bit
        ' names. Lines starting with ' are skipped as comments.
        Dim MyLoadFileTFP As FileIO.TextFieldParser = Nothing
        Dim MyFileOpenDlg As OpenFileDialog = New OpenFileDialog
        Dim MyDataArray() As String = Nothing
        ' A bare file name is resolved against the process's current directory, which need not be
        ' the folder of the executable.
        Dim MyFileName As String = "testdef215300.csv"

        '====test case specific
        preventInputPause = True            'allows ProcessKeyDown to ignore InputBox popUps
        '====

        MyFileName = "testdef215300.csv"

        Try

            'Open the CSV file
            If System.IO.File.Exists(MyFileName) Then
                MyLoadFileTFP = New FileIO.TextFieldParser(MyFileName)

                If Not MyLoadFileTFP Is Nothing Then
                    'Set up parameters for the TextFieldParser object
                    preventInputPause = True
                    MyLoadFileTFP.TextFieldType = FileIO.FieldType.Delimited
                    MyLoadFileTFP.HasFieldsEnclosedInQuotes = False
                    MyLoadFileTFP.SetDelimiters(",")
                    MyLoadFileTFP.TrimWhiteSpace = True
                    MyLoadFileTFP.CommentTokens = {"'"}

                    '*** Read the comment line in load file, first line
                    MyDataArray = MyLoadFileTFP.ReadFields

                    '*** Read the Part Number
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    ' Column 0 of each header line is a label. A line without column 1 throws
                    ' IndexOutOfRangeException, which the outer Catch handles.
                    PARTNUM = UCase(Trim(MyDataArray(1)))
                    ' The part number match ignores case and surrounding spaces.
                    If LCase(Trim("RAA215300")) <> LCase(Trim(MyDataArray(1))) Then
                        MsgBox("Invalid part number in file, not matching " & "RAA215300" & ". Please verify load file.")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If

                    'Test case title
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    TITLE = Trim(MyDataArray(1))
                    '*** Read the I2C address for Device1, no '0x' required
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    ' Only field 1 is range-checked. Field 2 goes straight to CByte, so
                    ' non-numeric text or a value outside 0 to 255 throws and ends the load
                    ' through the outer Catch.
                    If Not (IsNumeric(MyDataArray(1)) AndAlso _
                            CDbl(MyDataArray(1)) >= 0 AndAlso _
                            CDbl(MyDataArray(1)) < 128) Then
                        MsgBox("Invalid info in load file. Valid input for I2C address is 0~127(dec)")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If
                    SlaveAddr1A = CByte(MyDataArray(1))     'Write I2C address 1 on form
                    SlaveAddr1B = CByte(MyDataArray(2))     'Write I2C address 2 on form

                    '*** Read the I2C address for Device2, no '0x' required
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    If Not (IsNumeric(MyDataArray(1)) AndAlso _
                            CDbl(MyDataArray(1)) >= 0 AndAlso _
                            CDbl(MyDataArray(1)) < 128) Then
                        MsgBox("Invalid info in load file. Valid input for I2C address is 0~127(dec)")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If
                    SlaveAddr2A = CByte(MyDataArray(1))     'Write I2C address 1 on form
                    SlaveAddr2B = CByte(MyDataArray(2))     'Write I2C address 2 on form


                    '*** Read the I2C address for Device3, no '0x' required
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    If Not (IsNumeric(MyDataArray(1)) AndAlso _
                            CDbl(MyDataArray(1)) >= 0 AndAlso _
                            CDbl(MyDataArray(1)) < 128) Then
                        MsgBox("Invalid info in load file. Valid input for I2C address is 0~127(dec)")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If
                    SlaveAddr3A = CByte(MyDataArray(1))     'Write I2C address 1 on form
                    SlaveAddr3B = CByte(MyDataArray(2))     'Write I2C address 2 on form

                    '*** Read the device register size, in number of bits
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    ' This test only checks that the field is numeric; the size itself is handled
                    ' by the tests below.
                    If Not (IsNumeric(MyDataArray(1))) Then
                        MsgBox("Invalid info in load file. Valid input for RegSize is 8 to 16bits")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If
                    TestRegSize = CByte(MyDataArray(1))  'Write register size, in number of bits
                    ' Sizes 9 to 16 set TwoByteWrite and sizes of 8 or less clear it. A size above
                    ' 16 leaves TwoByteWrite at its previous value. CByte throws for values
                    ' outside 0 to 255, which ends the load through the outer Catch.
                    If Not (TestRegSize > 16) Then                          ', MAXregister as 16 bits (word)
                        'assuming only 8, or 16 bit regsize option, so
                        TwoByteWrite = True
                        If TestRegSize <= 8 Then       ', MINregister as 8 bits
                            TwoByteWrite = False
                        End If
                    End If

                    ' Determine if bit b14 is used by reading this entry
                    MyDataArray = MyLoadFileTFP.ReadFields()
                    ' Y and N are matched without regard to case; anything else stops the load.
                    If LCase(Trim(MyDataArray(1))) = LCase(Trim("Y")) Then
                        UseB14 = True
                    ElseIf LCase(Trim(MyDataArray(1))) = LCase(Trim("N")) Then
                        UseB14 = False
                    Else
                        MsgBox("Invalid info in load file. Valid input for bit b14 use is 'Y' or 'N'")
                        MyLoadFileTFP.Close()
                        MyLoadFileTFP.Dispose()
                        Exit Sub
                    End If

                    '====Generate the Controls based on read in file

                    ' Skip reading the comment section till first TABNAME
                    For i As Integer = 0 To 7
                        MyDataArray = MyLoadFileTFP.ReadFields()
                    Next

                    'Populate tabs, each with 4 Register set
                    Dim TabNameReadCount As Byte = 0
                    Dim TotalRegCountWhenTabEntryOngoingInFile As Byte = 0

                    ' Tabs are built only while the next line starts with TABNAME. The first line
                    ' of any other kind after a tab block ends loading, and the rest of the file
                    ' is ignored.
                    Do While Not (MyLoadFileTFP.EndOfData) AndAlso MyLoadFileTFP.PeekChars(7) = "TABNAME"
                        Try
                            ' Continue to read in the remaining part of the TABNAME line
                            MyDataArray = MyLoadFileTFP.ReadFields()
                            ' Create the Tab captions based on entry in load file
                            Dim myTab As New TabPage
                            myTab.Text = MyDataArray(1)
                            tabBank.TabPages.Add(myTab)

                            ' The new tab has to be selected first, because the group box below is
                            ' added through tabBank.SelectedTab.
                            tabBank.SelectedTab = myTab
                            'style newly added tab
                            With myTab
                                .BackColor = Color.White
                                ' isMultiLineTabs is an Object converted to Boolean at run time.
                                ' While it is Nothing it reads as False, and the tab does not
                                ' scroll.
                                If isMultiLineTabs Then .AutoScroll = True
                            End With

                            ' A tab holds at most four registers. A fifth REG line under one
                            ' TABNAME is not read here, and it then fails the TABNAME test above,
                            ' which ends loading. A tab with fewer REG lines leaves its remaining
                            ' slots empty, because the peek finds the next TABNAME instead of REG.
                            For RegNumInThisTab As Integer = 0 To 3              ', Each tab has 4 RegisterBox only (0 to 3)
                                ' First column holds some text, this is the start of a new register set
                                ' Must look for something in first column of a row
                                If Not MyDataArray Is Nothing Then

                                    If MyLoadFileTFP.PeekChars(3) = "REG" Then
                                        ' Continue to read in the remaining part of the REG line
                                        MyDataArray = MyLoadFileTFP.ReadFields()

                                        Dim RegisterGroupingBox As New System.Windows.Forms.GroupBox
                                        ' Add the register set control object
                                        With RegisterGroupingBox
                                            .Size = New System.Drawing.Size(888, 79)
                                            ' Slots are 85 pixels apart, so slot 0 starts at y 16
                                            ' and slot 3 at y 271.
                                            .Location = New System.Drawing.Point(11, 16 + 85 * RegNumInThisTab)
                                            ' TestRegCount keeps counting across tabs, so boxes
                                            ' are named RegBox0, RegBox1 and so on without gaps.
                                            ' The dataset loader walks these names from 0 to
                                            ' TestRegCount - 1.
                                            .Name = "RegBox" & TestRegCount
                                            ' The text after "::" must be the register address in
                                            ' hex without a prefix, because the dataset loader
                                            ' splits this caption on "::" and uses that part as
                                            ' the row index into RegVal2D. For the same reason the
                                            ' first field should not itself contain "::".
                                            .Text = MyDataArray(1) & "::" & MyDataArray(2)
                                        End With
                                        tabBank.SelectedTab.Controls.Add(RegisterGroupingBox)                   ', This is user added register grouping box

                                        ' Add appropriate number of bit-checkboxes to this register section
                                        For CBx As Integer = 0 To (TestRegSize - 1)
                                            Dim chkRegBit As New System.Windows.Forms.CheckBox
                                            With chkRegBit
                                                .Size = New System.Drawing.Size(29, 31)
                                                If TestRegSize > 8 Then
                                                    ' Bit 0 sits at the right at x 644 and higher bits
                                                    ' go left. Spacing is 52 pixels for wide registers
                                                    ' and 87 for 8 bit ones, where b7 lands at x 35.
                                                    .Location = New System.Drawing.Point(644 - 52 * CBx, 16)
                                                Else
                                                    .Location = New System.Drawing.Point(644 - 87 * CBx, 16)
                                                End If
                                                ' A checkbox name encodes register and bit as 100 *
                                                ' register + bit, so register 3 bit 5 is
                                                ' chkRegBit305. The reserved-bit code below finds
                                                ' checkboxes by this number.
                                                .Name = "chkRegBit" & CStr(CInt(100 * TestRegCount + CBx))          ', Statutory naming standard
                                                .CheckAlign = ContentAlignment.BottomCenter
                                                .Text = "b" & CBx
                                                .Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular)
                                                .TextAlign = ContentAlignment.BottomCenter              ', style text on it, usually use the checkbox properties "CheckAlign", rather than "TextAlign"
                                            End With
                                            ' Assuming Load file DOES NOT set the present state of the CheckBox
                                            'Easier to index by name here
                                            getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(chkRegBit)

                                            'Add the Click event handler
                                            AddHandler chkRegBit.CheckedChanged, AddressOf chkRegBit_CheckedChanged

                                        Next
                                        '*** Forced control add of bit 14 for primary bit b14 DAC EE/REG, if used
                                        If UseB14 Then
                                            Dim chkRegBit As New System.Windows.Forms.CheckBox
                                            With chkRegBit
                                                .Size = New System.Drawing.Size(29, 31)
                                                .Location = New System.Drawing.Point(644 - 52 * TestRegSize, 16)
                                                ' The extra box is named for bit 14 whatever its
                                                ' position. It sits one slot left of the highest
                                                ' regular bit and always uses the wide 52 pixel
                                                ' spacing.
                                                .Name = "chkRegBit" & CStr(CInt(100 * TestRegCount + 14))          ', Statutory naming standard
                                                .CheckAlign = ContentAlignment.BottomCenter
                                                .Text = "b" & CStr(14)
                                                .Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular)
                                                .TextAlign = ContentAlignment.BottomCenter              ', style text on it, usually use the checkbox properties "CheckAlign", rather than "TextAlign"
                                            End With
                                            ' Assuming Load file DOES NOT set the present state of the CheckBox
                                            'Easier to index by name here
                                            getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(chkRegBit)

                                            'Add a special tag on the special bit
                                            Dim myReg As Label = New Label
                                            With myReg
                                                .Size = New System.Drawing.Size(50, 26)
                                                .Location = New System.Drawing.Point(644 - 52 * TestRegSize - 10, 48)
                                                .Text = "Reg/EE"
                                                .Font = New System.Drawing.Font("Sans Serif", 7.0!, System.Drawing.FontStyle.Regular)
                                                .TextAlign = ContentAlignment.TopCenter                 ', style text on it
                                            End With
                                            getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(myReg)       ', This is user added register grouping box
                                        End If

                                        ' Add the register up-down control objects and Buttons
                                        '// Implemented MSB box for 2 byte register
                                        If TestRegSize > 8 Then
                                            Dim TxtMSB As New System.Windows.Forms.NumericUpDown
                                            With TxtMSB
                                                .Size = New System.Drawing.Size(50, 20)
                                                .Location = New System.Drawing.Point(715, 15)
                                                .Name = "txtUpDnRegMSBn" & TestRegCount
                                                .Text = "0"
                                                .TextAlign = HorizontalAlignment.Center
                                                ' This is the largest high byte value: FF for a 16
                                                ' bit register, and F for a 12 bit register (4096 /
                                                ' 256 - 1 = 15).
                                                .Maximum = Pow(2, TestRegSize) / 256 - 1
                                                .Hexadecimal = True
                                            End With
                                            getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(TxtMSB)
                                            'Add the event handler for Value Change
                                            AddHandler TxtMSB.ValueChanged, AddressOf txtUpDnRegMSBn_ValueChanged

                                            ' Add a special tag on the special Regbox
                                            Dim myReg As Label = New Label
                                            With myReg
                                                .Size = New System.Drawing.Size(24, 24)
                                                .Location = New System.Drawing.Point(692, 11)
                                                .Text = "HighByte"
                                                .Font = New System.Drawing.Font("Sans Serif", 6.75!, System.Drawing.FontStyle.Regular)
                                                .TextAlign = ContentAlignment.TopLeft                 ', style text on it
                                            End With
                                            getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(myReg)       ', This is user added register grouping box
                                        End If
                                        '// Implemented LSB box for 2 byte register
                                        Dim TxtLSB As New System.Windows.Forms.NumericUpDown
                                        With TxtLSB
                                            .Size = New System.Drawing.Size(50, 20)
                                            .Location = New System.Drawing.Point(715, 46)
                                            .Name = "txtUpDnRegLSBn" & TestRegCount
                                            .Text = "0"
                                            .TextAlign = HorizontalAlignment.Center
                                            .Maximum = 2 ^ 8 - 1
                                            .Hexadecimal = True
                                        End With
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(TxtLSB)
                                        'Add the event handler for Value Change
                                        AddHandler TxtLSB.ValueChanged, AddressOf txtUpDnRegLSBn_ValueChanged
                                        Dim LSBRegByteMark As Label = New Label
                                        With LSBRegByteMark
                                            .Size = New System.Drawing.Size(24, 24)
                                            .Location = New System.Drawing.Point(692, 41)
                                            .Text = "LowByte"
                                            .Font = New System.Drawing.Font("Sans Serif", 6.75!, System.Drawing.FontStyle.Regular)
                                            .TextAlign = ContentAlignment.TopLeft                 ', style text on it
                                        End With
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(LSBRegByteMark) 'add tags on the GroupingBox
                                        '// Add button for 1's and 0's for the Register Groupbox
                                        Dim btnSetRegn As New System.Windows.Forms.Button
                                        With btnSetRegn
                                            .Size = New System.Drawing.Size(26, 23)
                                            .Location = New System.Drawing.Point(771, 15)
                                            .Name = "btnSetRegn" & TestRegCount
                                            .Text = "1s"
                                            .BackColor = System.Drawing.Color.Transparent
                                        End With
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(btnSetRegn)
                                        AddHandler btnSetRegn.Click, AddressOf btnSetRegn_Click                'Event handler
                                        '
                                        Dim btnClearRegn As New System.Windows.Forms.Button
                                        Dim btnWriteTestRegn As New System.Windows.Forms.Button
                                        Dim btnReadTestRegn As New System.Windows.Forms.Button

                                        With btnClearRegn
                                            .Size = New System.Drawing.Size(26, 23)             'originally btnRead as 78 wide, so use 78/3 = 26
                                            .Location = New System.Drawing.Point(771, 46)
                                            .Name = "btnClearRegn" & TestRegCount
                                            .Text = "0s"
                                            .BackColor = System.Drawing.Color.Transparent
                                        End With
                                        AddHandler btnClearRegn.Click, AddressOf btnClearRegn_Click   'Event handler
                                        '
                                        With btnWriteTestRegn
                                            .Size = New System.Drawing.Size(78, 23)
                                            .Location = New System.Drawing.Point(804, 15)
                                            .Name = "btnWriteTestRegn" & TestRegCount
                                            .Text = "Write Reg"
                                            .BackColor = System.Drawing.Color.Transparent
                                        End With
                                        AddHandler btnWriteTestRegn.Click, AddressOf btnWriteTestRegn_Click   'Event handler
                                        '
                                        With btnReadTestRegn
                                            .Size = New System.Drawing.Size(78, 23)
                                            .Location = New System.Drawing.Point(804, 46)
                                            .Name = "btnReadTestRegn" & TestRegCount
                                            .Text = "Read Reg"
                                            .BackColor = System.Drawing.Color.Transparent
                                        End With
                                        AddHandler btnReadTestRegn.Click, AddressOf btnReadTestRegn_Click   'Event handler
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(btnClearRegn)
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(btnWriteTestRegn)
                                        getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(btnReadTestRegn)

                                        ' Read the Bit Names
                                        MyDataArray = MyLoadFileTFP.ReadFields()
                                        Try
                                            ' Add a special tag on the special Bits
                                            For bitpos As Integer = 0 To (TestRegSize - 1)
                                                ' Add a special tag on the special Bits, from first column of row
                                                Dim myContent As String = MyDataArray(TestRegSize - bitpos)
                                                Dim LabelTextLength As Integer = myContent.Length

                                                Dim myBitDescription As New Label
                                                With myBitDescription
                                                    If TestRegSize > 8 Then
                                                        .Size = New System.Drawing.Size(50, 26)
                                                        ' The 50 pixel label starts 10 pixels left of its
                                                        ' checkbox, which centres it under the 29 pixel box.
                                                        .Location = New System.Drawing.Point(644 - 52 * bitpos - 10, 48)
                                                        .Text = MyDataArray(TestRegSize - bitpos)
                                                        .Font = New System.Drawing.Font("Sans Serif", 7.0!, System.Drawing.FontStyle.Regular)
                                                        .TextAlign = ContentAlignment.TopCenter                 ', style text on it
                                                    Else
                                                        .AutoSize = True
                                                        .MaximumSize = New Size(80, 52)
                                                        ' In the 8 bit layout the label for bit 0 starts at
                                                        ' x 609 and the label for b7 at x 14, 85 pixels
                                                        ' apart.
                                                        .Location = New Point(644 - 85 * bitpos - 35, 48)
                                                        .Text = MyDataArray(TestRegSize - bitpos)
                                                        ' Names under 21 characters get 6.5 point text and
                                                        ' longer ones 5.5 point, so they fit within the 80
                                                        ' by 52 label limit.
                                                        If LabelTextLength < 21 Then '10 Chars on label wide page
                                                            .Font = New Font("Sans Serif", 6.5, FontStyle.Regular)
                                                        Else
                                                            .Font = New Font("Sans Serif", 5.5, FontStyle.Regular)
                                                        End If
                                                        .TextAlign = ContentAlignment.TopCenter
                                                        ' Reserved bits are greyed out only in the 8 bit
                                                        ' layout and only outside engineering mode. The
                                                        ' match on "RESERVED" ignores case, and the parser
                                                        ' has already trimmed surrounding spaces.
                                                        If Not isEngineeringMode Then
                                                            If MyDataArray(TestRegSize - bitpos).ToUpper = "RESERVED" Then
                                                                .Enabled = False
                                                                getControlFromName(Me, "chkRegBit" & CStr(100 * TestRegCount + bitpos)).Enabled = False
                                                            End If
                                                        End If

                                                    End If
                                                End With
                                                getControlFromName(Me, "RegBox" & TestRegCount).Controls.Add(myBitDescription)       ', This is user added register grouping box
                                            Next


                                        Catch axException As Exception
                                            MsgBox("Malformed load file format. Ensure bits named in file align w/ expected register size.")
                                            Exit Do

                                        End Try
                                        ' end of reading this tabs bit names

                                        ' the next register set gets the next register number
                                        TestRegCount += 1
                                    End If

                                End If

                            Next            '.... for each register area (register set) of current tab


                        Catch axException As FileIO.MalformedLineException
                            ' Exit Do ends tab building at the first malformed line. Tabs already
                            ' added stay on the form.
                            MsgBox("Malformed Text, line number " & MyLoadFileTFP.ErrorLineNumber & ". Line skipped.")
                            Exit Do
                        End Try

                        TestTabCount += 1
                        TotalRegCountWhenTabEntryOngoingInFile = TestTabCount + TabNameReadCount
                    Loop    '.... next tab


                    MyLoadFileTFP.Close()
                    preventInputPause = False
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End If
            Else
                MsgBox("The required load file doesn't exist")
                Exit Sub
            End If


        Catch axException As Exception
            MsgBox(axException.Message & vbCrLf _
                   & axException.Source() & vbCrLf _
                   & axException.StackTrace())
        Finally
            If Not MyLoadFileTFP Is Nothing Then MyLoadFileTFP.Close()
            preventInputPause = False
        End Try
    End Sub


    Private Sub mnuAboutExtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutExtras.Click
        frmAbout.ShowDialog()
    End Sub


    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub


    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' A dedicated Form for Extra RAA Registers

        Dim FileSuffix As String

        FileSuffix = "_DATASET_1.txt"
        ' The save menu always writes RegVal2D; only a caller passing DoDump True writes the dump.
        FileSaveExtras(FileSuffix, False)
    End Sub

    ' Saves the register values, or the dumped register values, one per line
    Public Sub FileSaveExtras(ByVal myFileSuffix As String, Optional ByVal DoDump As Boolean = False)
        Dim MySaveFileSR As StreamWriter = Nothing
        Dim MyFileSaveDlg As SaveFileDialog = New SaveFileDialog
        Dim oldForm1Text As String = Me.Text

        With MyFileSaveDlg
            .Title = "Save File"
            .CheckPathExists = True
            .RestoreDirectory = True
            .Filter = "Plain Text (*.txt)|*.txt"
            'default suggested file name
            .FileName = "RAA215300" & myFileSuffix
        End With

        Try
            If MyFileSaveDlg.ShowDialog = DialogResult.OK Then

                'Open the file
                MySaveFileSR = New StreamWriter(MyFileSaveDlg.FileName)     'No Append here

                If Not MySaveFileSR Is Nothing Then

                    '*** Write the register values for the 256 registers
                    Me.Text = "Processing " & MyFileSaveDlg.FileName
                    modSupport.Sleep(750)

                    If DoDump = False Then
                        Dim Index As Integer
                        Dim tmp As Integer
                        ' VB.NET arrays start at 0, so the loop runs 1 to 256 and reads rows 0 to
                        ' 255.
                        For Index = LBound(RegVal2D, 1) + 1 To 256              ', first entry index starts at 1
                            'NOTE only register values saved here not CACHE VALUES
                            tmp = RegVal2D(Index - 1, 0)
                            ' In one-byte mode only column 0 is written; in two-byte mode column 1
                            ' follows it. PadLeft only pads, so 10 becomes "0a",
                            ' while a value above FF keeps all its digits.
                            If TwoByteWrite Then
                                MySaveFileSR.WriteLine(Hex(tmp).ToString.ToLower.PadLeft(2, "0"c) & Hex(RegVal2D(Index - 1, 1)).ToString.ToLower.PadLeft(2, "0"c))
                            Else
                                MySaveFileSR.WriteLine(Hex(tmp).ToString.ToLower.PadLeft(2, "0"c))      ' Need leading 0, use second form of Padleft
                            End If
                        Next Index
                    Else
                        Dim Index As Integer
                        Dim tmp As Integer
                        For Index = LBound(dumpRegVal2D, 1) + 1 To 256              ', first entry index starts at 1
                            'NOTE only register values saved here not CACHE VALUES
                            tmp = dumpRegVal2D(Index - 1, 0)
                            MySaveFileSR.WriteLine(Hex(tmp).ToString.ToLower.PadLeft(2, "0"c))     ' Need leading 0, use second form of Padleft
                        Next Index
                    End If
                    '
                    MySaveFileSR.Close()            ' Close the register file
                    Me.Text = oldForm1Text
                    GC.Collect()                    ' Compact the memory just a little at runtime
                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End If
            End If


        Catch axException As Exception
            MsgBox(axException.Message)
        End Try

    End Sub


    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        'Load file open for Data Open File only

        Dim MyLoadFileTFP As FileIO.TextFieldParser = Nothing
        Dim MyFileOpenDlg As OpenFileDialog = New OpenFileDialog
        Dim MyDataArray() As String = Nothing

        With MyFileOpenDlg
            .Title = "Select File to Open"
            .RestoreDirectory = True
            .Filter = "Plain Text (*.txt)|*.txt"
            .FileName = "RAA215300_DATASET_1.txt"      ', default filename
        End With

        Dim oldForm1Text As String = Me.Text

        Try
            If MyFileOpenDlg.ShowDialog = DialogResult.OK Then
                'Open the file
                MyLoadFileTFP = New FileIO.TextFieldParser(MyFileOpenDlg.FileName)

                'Store the text in the file name into the array
                If Not MyLoadFileTFP Is Nothing Then
                    'Set up parameters for the TextFieldParser object
                    preventInputPause = True                        'Allows ProcessKeyDown to ignore Inputbox popUps
                    Me.Text = "Processing " & MyFileOpenDlg.FileName
                    modSupport.Sleep(750)

                    MyLoadFileTFP.TextFieldType = FileIO.FieldType.FixedWidth
                    ' In two-byte mode each line is read as two 2 character fields, high byte then
                    ' low byte. In one-byte mode it is read as a single 2 character field.
                    If TwoByteWrite Then MyLoadFileTFP.FieldWidths = New Integer() {2, 2}
                    If Not TwoByteWrite Then MyLoadFileTFP.FieldWidths = New Integer() {2}

                    '*** Read the hex bytes of each register line; 0 based index
                    Dim m As Integer = 0
                    While Not (MyLoadFileTFP.EndOfData)                 ', Not END of DATA in file yet
                        Try
                            MyDataArray = MyLoadFileTFP.ReadFields()

                            For WordNumberInController As Integer = 0 To UBound(MyDataArray)           'loop thru the 1 or 2 fields in each line
                                'Trim and convert uppercase
                                MyDataArray(WordNumberInController) = MyDataArray(WordNumberInController).Trim.ToUpper()
                                'Fill in the Scratch registers
                                RegVal2D(m, WordNumberInController) = Convert.ToByte(MyDataArray(WordNumberInController), 16)
                            Next WordNumberInController
                        Catch ex As FileIO.MalformedLineException
                            MsgBox(ex.Message & " The line will be skipped.")
                        Finally
                            ' Incrementing in Finally means a malformed line that is skipped still
                            ' uses up one register slot, so the nth data line always lands in
                            ' RegVal2D row n-1.
                            m = m + 1
                        End Try

                    End While
                    ' loop thru the file done


                    ' convert value to the required values on form 
                    Dim RegValue As String = ""
                    Dim RegVldBitPositions As String = ""
                    Dim RegTxtBoxVal As Integer = 0
                    Dim regIndexInAddrList As Integer

                    ' With no registers loaded the upper bound is -1, so the loop does not run.
                    For k As Integer = 0 To TestRegCount - 1                   'loop thru each register box, where each register name holds the address value
                        Dim RegValueName As String = getControlFromName(Me, "RegBox" & k).Text
                        ' register address is after the "::" of the name
                        Dim addressInTxtBox() As String = System.Text.RegularExpressions.Regex.Split(RegValueName, "::")
                        ' Val reads the "&H" prefix as hex, so an address field of "1A" selects
                        ' row 26. Val stops at the first character that is not hex and yields 0
                        ' when nothing can be parsed.
                        regIndexInAddrList = CInt(Val("&H" & addressInTxtBox(1)))
                        ' 1 byte only
                        If Not TwoByteWrite Then
                            ' Setting Value raises the box's ValueChanged handler. A value above
                            ' the box's Maximum makes NumericUpDown throw, and the outer Catch
                            ' then skips all remaining boxes.
                            DirectCast(getControlFromName(Me, "txtUpDnRegLSBn" & k), System.Windows.Forms.NumericUpDown).Value = CByte(RegVal2D(regIndexInAddrList, 0))
                        Else
                            ' The high byte box takes column 0 and the low byte box column 1,
                            ' matching how each line was split above. For a 12 bit register the
                            ' high byte box accepts only 0 to F.
                            DirectCast(getControlFromName(Me, "txtUpDnRegMSBn" & k), System.Windows.Forms.NumericUpDown).Value = CByte(RegVal2D(regIndexInAddrList, 0))
                            DirectCast(getControlFromName(Me, "txtUpDnRegLSBn" & k), System.Windows.Forms.NumericUpDown).Value = CByte(RegVal2D(regIndexInAddrList, 1))
                        End If

                    Next

                    MyLoadFileTFP.Close()
                    Me.Text = oldForm1Text
                    preventInputPause = False
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                End If
            End If

        Catch axException As Exception
            MsgBox(axException.Message & vbCrLf _
                   & axException.Source() & vbCrLf _
                   & axException.StackTrace())
        Finally
            If Not MyLoadFileTFP Is Nothing Then
                MyLoadFileTFP.Close()
                Me.Text = oldForm1Text
                preventInputPause = False
            End If
        End Try
    End Sub

End Class
