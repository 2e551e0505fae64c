' Holds the form's state fields, its constructor and its disposal; the constructor builds the
' designer controls, and disposal releases the designer's component container before the base form
' cleans up.
Partial Public Class frmExtras

    Inherits System.Windows.Forms.Form

    Dim bw As New System.ComponentModel.BackgroundWorker()
    Public UseB14 As Boolean = False
    Public TestRegCount As Byte = 0
    Public SearchResult As String = ""
    Dim TestTabCount As Byte = 0
    Dim doHIDconnect As Boolean = False
    Dim isHIDdonglesetup As Boolean = True
  Dim WP_SLAVE_ADDR_0 As Object = 0
  Dim WP_SLAVE_ADDR_1 As Object = 0
  Dim SLAVE_ADDR_0 As Object = 0
  Dim SLAVE_ADDR_1 As Object = 0

  Dim isMultiLineTabs As Object = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's disposal run even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
