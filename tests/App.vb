Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: starts the program on its own UI thread as the compiled Main starts it, runs test
''' code on that thread, and answers the message boxes and file dialogs the program opens,
''' keeping the text of each message.
''' </summary>
Public Module App
    Public Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Object)
    Private uiThread As Thread
    Private mainForm As frmMain

    ''' <summary>
    ''' The shown main window; started on first use and again after it has been closed.
    ''' </summary>
    Public ReadOnly Property Main As frmMain
        Get
            If mainForm Is Nothing OrElse mainForm.IsDisposed OrElse Not uiThread.IsAlive Then Start()
            Return mainForm
        End Get
    End Property

    Private Sub Start()
        ' Mono's file dialogs open on the desktop folder and stop with a message where it is missing.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim ready As New ManualResetEvent(False)
        mainForm = Nothing
        uiThread = New Thread(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 30}
                AddHandler timer.Tick, AddressOf AnswerDialogs
                timer.Start()
                ' Application.Idle is shared by all threads under Mono: the handler goes once it has fired.
                Dim onIdle As EventHandler = Nothing
                onIdle = Sub()
                             If Application.OpenForms.Count > 0 Then
                                 RemoveHandler Application.Idle, onIdle
                                 mainForm = CType(Application.OpenForms(0), frmMain)
                                 ready.Set()
                             End If
                         End Sub
                AddHandler Application.Idle, onIdle
                GetType(frmMain).GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
            End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        If Not ready.WaitOne(120000) Then Throw New TimeoutException("main window not shown")
    End Sub

    ''' <summary>
    ''' Runs test code on the UI thread with the main window; messages shown meanwhile are kept
    ''' in Messages, which starts empty.
    ''' </summary>
    Public Sub Run(ByVal action As Action(Of frmMain))
        Dim form As frmMain = Main
        Messages.Clear()
        Dim failure As Exception = Nothing
        form.Invoke(New MethodInvoker(
            Sub()
                Try
                    action(form)
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        answers.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Queues answers for the next dialogs: a DialogResult for a message box, a path for a file
    ''' dialog (Nothing cancels it). A dialog with no queued answer takes OK or Yes, or Cancel for a
    ''' file dialog.
    ''' </summary>
    Public Sub Answer(ParamArray values() As Object)
        For Each value In values
            answers.Enqueue(value)
        Next
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim typeName As String = form.GetType().FullName
            If typeName.Contains("MessageBox") Then
                Messages.Add(CStr(GetField(form, "msgbox_text")))
                Dim result As DialogResult = DialogResult.OK
                If answers.Count > 0 AndAlso TypeOf answers.Peek() Is DialogResult Then
                    result = CType(answers.Dequeue(), DialogResult)
                ElseIf {MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel}.Contains(CType(GetField(form, "msgbox_buttons"), MessageBoxButtons)) Then
                    result = DialogResult.Yes
                End If
                form.DialogResult = result
            ElseIf TypeOf GetField(form, "owner") Is FileDialog Then
                Dim path As String = Nothing
                If answers.Count > 0 AndAlso (answers.Peek() Is Nothing OrElse TypeOf answers.Peek() Is String) Then path = CStr(answers.Dequeue())
                Dim dialog As Object = GetField(form, "owner")
                If path Is Nothing Then
                    form.DialogResult = DialogResult.Cancel
                Else
                    CType(GetField(dialog, "fileNameComboBox"), Control).Text = path
                    ' Clicked after this tick returns, so that a message the dialog shows is answered too.
                    Dim openSave As Button = CType(GetField(dialog, "openSaveButton"), Button)
                    form.BeginInvoke(New MethodInvoker(AddressOf openSave.PerformClick))
                End If
            End If
        Next
    End Sub

    ''' <summary>A main-chip or RTC register as the stand-in holds it.</summary>
    Public Function ChipRegister(ByVal slave As Byte, ByVal register As Integer) As Integer
        Dim data(0) As Integer
        Assert.Equal(0, HID.isilhid_readI2C(slave * 2, 1, 1, data, New Integer() {register}, False))
        Return data(0)
    End Function

    ''' <summary>A setting the bridge was last given.</summary>
    Public Function Bridge(ByVal name As String) As Object
        Return GetField(HID, name)
    End Function

    Public Sub SetChipRegister(ByVal slave As Byte, ByVal register As Integer, ByVal value As Integer)
        HID.isilhid_writeI2C(slave * 2, 1, 1, New Integer() {value}, New Integer() {register}, False)
    End Sub

    Private Function GetField(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        While type IsNot Nothing
            Dim field As FieldInfo = type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If field IsNot Nothing Then Return field.GetValue(target)
            type = type.BaseType
        End While
        Return Nothing
    End Function

End Module
