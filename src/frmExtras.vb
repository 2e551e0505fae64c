Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.FileIO.FileSystem
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gboxIOPAGE As System.Windows.Forms.GroupBox
    Friend WithEvents btnIOPAGEset As System.Windows.Forms.Button
    Friend WithEvents chkProgram_Customer As System.Windows.Forms.CheckBox
    Friend WithEvents btnEnREAregspace As System.Windows.Forms.Button

    ''' <summary>
    ''' Public so other forms can set the part number and title before this form uses them.
    ''' </summary>
    Public PARTNUM As String
    Public TITLE As String
    ''' <summary>
    ''' Each is a Byte, so only 0 to 255 fits.
    ''' </summary>
    Public SlaveAddr1A, SlaveAddr1B As Byte 'We have 2 slave addr options for most parts, A and B
    Public SlaveAddr2A, SlaveAddr2B As Byte
    Public SlaveAddr3A, SlaveAddr3B As Byte
    Public TestRegSize As Byte 'only used for float
    Public TwoByteWrite As Boolean
    Private tempRegName As String
    ''' <summary>
    ''' Kept as a Byte while tempRegValue below is an Integer, so an address is limited to 0 to 255
    ''' but the value is not.
    ''' </summary>
    Private tempRegAddr As Byte
    Private tempRegType As String
    Private tempRegValue As Integer

End Class
