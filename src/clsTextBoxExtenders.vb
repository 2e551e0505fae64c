Imports System.Reflection
Imports System.Runtime.CompilerServices
''' <summary>
''' Runs a register's Read or Write button from code. PerformClick does nothing for a button that
''' is not shown, such as one on a tab page that is not selected, so the Click handlers are run
''' directly.
''' </summary>
Public Module clsTextBoxExtenders

    <Extension()>
    Public Sub Button_Write(ByVal btn As Button)
        RunClick(btn)
    End Sub

    <Extension()>
    Public Sub Button_Read(ByVal btn As Button)
        RunClick(btn)
    End Sub

    Private Sub RunClick(ByVal btn As Button)
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        onClick.Invoke(btn, New Object() {EventArgs.Empty})
    End Sub

End Module
