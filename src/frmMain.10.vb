' Declares a batch of the main form's controls and a background worker, handles the About and Exit
' menu items, and saves register values to a text file. The Save menu item calls FileSave with a
' fixed suffix, and other callers can pass DoDump to write the dump array instead. FileSave reads
' the form-level arrays RegVal2D or dumpRegVal2D and the TwoByteWrite flag, so these must be
' filled before it runs. While writing, it puts the target path in the form caption, then restores
' the old caption once the rows are written.
Option Strict On
Option Explicit On
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnWrite0 As System.Windows.Forms.Button
    Friend WithEvents numUpDnRTC_SecondsMSB As RAA215300.NumericUpDownExt
    Friend WithEvents cboScript_NACK_Setup As System.Windows.Forms.ComboBox
    Friend WithEvents btnWrite31 As System.Windows.Forms.Button
    Friend WithEvents GroupBox142 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMaskHIDerrMsg As System.Windows.Forms.CheckBox
    Friend WithEvents btnRead109 As System.Windows.Forms.Button
    Friend WithEvents btnWrite109 As System.Windows.Forms.Button
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents cboReset As System.Windows.Forms.ComboBox
    Friend WithEvents chkBox_FindAddr_RWall As System.Windows.Forms.CheckBox
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gBox_Search_I2C_ADDR As System.Windows.Forms.GroupBox
    Friend WithEvents numUpDnSlaveAddrSweep2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDnSlaveAddrSweep1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDnSlaveAddrSweep0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents btnSearchAllSlaveAddr0 As System.Windows.Forms.Button
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents chkboxLinkRegAddrStSp As System.Windows.Forms.CheckBox
    Friend WithEvents numUpDnSlaveAddrSweep3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox143 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRead144 As System.Windows.Forms.Button
    Friend WithEvents btnWrite144 As System.Windows.Forms.Button
    Friend WithEvents cboPWRON_POL As System.Windows.Forms.ComboBox
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Private WithEvents DVCloop As System.ComponentModel.BackgroundWorker

#Region "Menu Items and Help"

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' The About form is shown modally through its default instance, so the main form is
        ' blocked until it closes.
        frmAbout.ShowDialog()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

#End Region

#Region "File I/O - Executed from Run tab as procedure calls"


    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        ' Together with the fixed prefix in FileSave, this suffix gives the default name
        ' "RAA215300_DATASET_1.txt".
        Dim myFileSuffix = "_DATASET_1.txt"

        FileSave(myFileSuffix)

    End Sub

    ''' <summary>
    ''' Writes column 0 of RegVal2D (then column 1 in two-byte mode), or of dumpRegVal2D when DoDump is True, one line per row.
    ''' Cancelling the dialog writes nothing and shows nothing. Any exception is shown in a message
    ''' box and not rethrown.
    ''' </summary>
    Public Sub FileSave(ByVal myFileSuffix As String, Optional ByVal DoDump As Boolean = False)
        Dim file As System.IO.StreamWriter
        Dim mySaveFileDialog As System.Windows.Forms.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Dim myCaption = Me.Text
        Dim StartIndex As Integer
        Dim StopIndex As Integer
        Dim i As Integer
        Dim tmpByte As Integer
        Dim tmpHexStrLCase As String

        file = Nothing

        With mySaveFileDialog
            .Title = "Save File"
            ' CheckPathExists makes the dialog refuse a folder that does not exist, and
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .CheckPathExists = True
            .RestoreDirectory = True
            .Filter = "Plain Text (*.txt)|*.txt"
            .FileName = "RAA215300" & myFileSuffix
        End With

        Try
            If mySaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' A StreamWriter opened from a path alone overwrites any existing file rather than
                ' appending.
                file = New System.IO.StreamWriter(mySaveFileDialog.FileName)
                'file open for write (normal viewing)

                If Not file Is Nothing Then

                    Me.Text = "Processing " & mySaveFileDialog.FileName
                    Sleep(750)

                    If DoDump = False Then
                        ' The loop runs from LBound+1 to UBound+1 and indexes i-1, so every row of
                        ' the first dimension is written; a 256-row array gives i = 1..256 and
                        ' reads rows 0..255.
                        StartIndex = LBound(RegVal2D) + 1
                        StopIndex = UBound(RegVal2D) + 1
                        For i = StartIndex To StopIndex
                            tmpByte = RegVal2D(i - 1, 0)
                            ' Hex returns uppercase digits without leading zeros, so lowering and
                            ' padding turn 10 into "A", then "a", then "0a". PadLeft never
                            ' truncates, so a value above 255 would give more than two digits.
                            tmpHexStrLCase = Hex(tmpByte).ToString.ToLower.PadLeft(2, "0"c)
                            ' In two-byte mode, column 1 is appended on the same line, so values
                            ' 0x12 and 0x3 produce "1203".
                            If TwoByteWrite Then tmpHexStrLCase &= Hex(RegVal2D(i - 1, 1)).ToString.ToLower.PadLeft(2, "0"c)
                            file.WriteLine(tmpHexStrLCase)          'file open for write (normal viewing)
                        Next i
                    Else
                        ' The dump branch writes only column 0 and ignores TwoByteWrite.
                        StartIndex = LBound(dumpRegVal2D) + 1
                        StopIndex = UBound(dumpRegVal2D) + 1
                        For i = StartIndex To StopIndex
                            tmpByte = dumpRegVal2D(i - 1, 0)
                            tmpHexStrLCase = Hex(tmpByte).ToString.ToLower.PadLeft(2, "0"c)
                            file.WriteLine(tmpHexStrLCase)          'file open for write (normal viewing)
                        Next i
                    End If

                    'Saved
                    file.Close()
                    Me.Text = myCaption
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                    ' The second collection reclaims objects whose finalizers ran during the first
                    ' pass.
                    GC.Collect()        ' does clean up and releases memory
                    GC.WaitForPendingFinalizers()

                End If
            End If

        Catch ex As Exception
            ' The error is reported, not rethrown, so callers cannot tell whether the save
            ' succeeded.
            MsgBox(ex.Message)
        Finally
            ' On success the writer was already closed, and closing it again has no effect. The
            ' empty Catch swallows any error raised while closing, such as a failed final flush.
            If Not file Is Nothing Then
                Try
                    file.Close()
                Catch
                End Try
            End If
        End Try

    End Sub

#End Region

End Class
