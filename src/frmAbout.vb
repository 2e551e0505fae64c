''' <summary>
''' About box: the program's title and version, taken from the assembly.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim lblInfo As New Label With {.AutoSize = True, .Location = New Point(12, 12),
            .Text = My.Application.Info.Title & vbNewLine & "Version " & My.Application.Info.Version.ToString()}
        ' Setting DialogResult to OK means a click closes the form when it is shown with
        ' ShowDialog, so no Click handler is needed.
        Dim btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(12, 60)}
        Me.Text = "About " & My.Application.Info.Title
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(260, 95)
        Me.Controls.Add(lblInfo)
        Me.Controls.Add(btnOK)
        ' With OK as the AcceptButton, pressing Enter also closes the box.
        Me.AcceptButton = btnOK
    End Sub

End Class
