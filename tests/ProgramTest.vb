''' <summary>
''' Runs the program as it joins its forms: the default instance of D35892 is shown, so its Load
''' opens the controller (the device stand-in from stubs/native), and the tests then use its
''' controls and dialogs as a user would. Dialogs and message boxes are answered by scripted steps
''' that run inside their modal loops.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Const DataFile As String = "OBDEREN35892Data.dat"
    Protected Main As D35892
    Protected Messages As New List(Of String)
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private Deadline As Date
    Private Failure As Exception

    <SetUp> Public Sub StartProgram()
        Dim work As String = IO.Path.Combine(IO.Path.GetTempPath(), "dc1808bb-tests")
        IO.Directory.CreateDirectory(work)
        Environment.CurrentDirectory = work
        IO.File.Delete(DataFile)
        Messages.Clear()
        Steps.Clear()
        Failure = Nothing
        AddHandler Application.ThreadException, AddressOf Failed
        Start()
    End Sub

    <TearDown> Public Sub CloseProgram()
        If Not Main.IsDisposed Then Main.Close()
        My.MyProject.Forms.D35892 = Nothing
        RemoveHandler Application.ThreadException, AddressOf Failed
        If Failure IsNot Nothing Then Throw New Exception("the program failed", Failure)
    End Sub

    ''' <summary>An exception in one of the program's event handlers fails the test instead of showing a dialog.</summary>
    Private Sub Failed(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Failure = e.Exception
    End Sub

    Protected Sub Start()
        Main = My.MyProject.Forms.D35892
        Main.Show()
        Application.DoEvents()
    End Sub

    Protected Sub Restart()
        Main.Close()
        My.MyProject.Forms.D35892 = Nothing
        Start()
    End Sub

    ''' <summary>A click as the user makes it: buttons through PerformClick, check boxes through OnClick.</summary>
    Protected Shared Sub Click(ByVal c As Control)
        If TypeOf c Is IButtonControl Then
            CType(c, IButtonControl).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>A slider dragged to a position and let go.</summary>
    Protected Shared Sub Drag(ByVal bar As ScrollBar, ByVal value As Integer)
        bar.Value = value
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.EndScroll, value)})
    End Sub

    ''' <summary>Lets the program's own timer run for a while.</summary>
    Protected Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Protected Sub Readback()
        Click(Main.commandStatusReadback)
    End Sub

    ''' <summary>The next step runs on the next shown form whose type has this name.</summary>
    Protected Sub OnForm(ByVal typeName As String, ByVal action As Action(Of Form))
        Steps.Enqueue(New KeyValuePair(Of String, Action(Of Form))(typeName, action))
    End Sub

    ''' <summary>The next message box is noted in Messages and answered with this button.</summary>
    Protected Sub Answer(ByVal button As String)
        OnForm("MessageBoxForm", Sub(box)
                                     Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                     For Each b As Control In box.Controls
                                         If b.Text = button Then CType(b, Button).PerformClick()
                                     Next
                                 End Sub)
    End Sub

    ''' <summary>Does what the user does and runs the queued steps in the modal loops it opens.</summary>
    Protected Sub Run(ByVal userAction As Action)
        Deadline = Date.Now.AddSeconds(20)
        Watch()
        userAction()
        Do While Steps.Count > 0 AndAlso Date.Now < Deadline
            Application.DoEvents()
        Loop
        If Failure IsNot Nothing Then Throw New Exception("a step failed", Failure)
        Assert.That(Steps, [Is].Empty, "steps that found no form")
    End Sub

    ''' <summary>
    ''' Each step runs from a timer of its own, so the steps after it run in the modal loops it
    ''' opens. Past the deadline the open dialogs are closed, so a failing test ends.
    ''' </summary>
    Private Sub Watch()
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Steps.Count = 0 Then timer.Dispose() : Return
                                   For Each f As Form In New ArrayList(Application.OpenForms)
                                       If Date.Now > Deadline AndAlso f IsNot Main Then
                                           f.Close()
                                       ElseIf f.Visible AndAlso f.GetType().Name = Steps.Peek().Key Then
                                           timer.Dispose()
                                           Dim action As Action(Of Form) = Steps.Dequeue().Value
                                           Watch()
                                           Try
                                               action(f)
                                           Catch e As Exception
                                               Failure = e
                                               Deadline = Date.Now
                                           End Try
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Protected Shared Function Saved() As D35892.OBDEREN35892PersistentData
        Using s As New IO.FileStream(DataFile, IO.FileMode.Open)
            Return DirectCast(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(s), D35892.OBDEREN35892PersistentData)
        End Using
    End Function
End Class
