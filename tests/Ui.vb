Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the tests on one window thread, the way the program runs, and drives the real frmUSB
''' that My.Forms creates.
''' </summary>
Public Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private windowThread As Thread

    ''' <summary>Runs the action on the window thread and waits for it.</summary>
    Public Sub Run(ByVal action As Action)
        If windowThread Is Nothing Then
            windowThread = New Thread(Sub()
                                          For Each item In work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub)
            windowThread.SetApartmentState(ApartmentState.STA)
            windowThread.IsBackground = True
            windowThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the window thread did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' A new main form on the registry as it stands, created and shown as the start does; the
    ''' keep-alive timer is left out unless a test asks for it.
    ''' </summary>
    Public Function NewForm(Optional ByVal restart As Boolean = False) As frmUSB
        If Not restart Then Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\CyvaLor", False)
        Dim old As frmUSB = DALVOLIX.My.MyProject.Forms.frmUSB
        old.Close()
        old.Dispose()
        Dim form As frmUSB = DALVOLIX.My.MyProject.Forms.frmUSB
        form.Show()
        form.keepalive.Checked = False
        Pump(100)
        Return form
    End Function

    ''' <summary>Lets the window and the winder's stand-in work for a while.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        DALVOLIX.Delay(milliseconds)
    End Sub

    ''' <summary>Pumps until the condition holds, at most ten seconds.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim waited = Stopwatch.StartNew()
        Do Until condition()
            If waited.Elapsed.TotalSeconds > 10 Then Throw New TimeoutException("the condition never held")
            Pump(10)
        Loop
    End Sub

    ''' <summary>
    ''' Starts an action that may show message or input boxes; each box is answered in turn with
    ''' the next answer (a button's text, or text to type and then OK), and its message kept in
    ''' Messages. Returns when the action has finished.
    ''' </summary>
    Public Messages As New List(Of String)

    Public Sub Answering(ByVal action As Action, ParamArray answers() As String)
        Messages.Clear()
        Dim pending As New Queue(Of String)(answers)
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, Sub()
                                     For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If box.Modal AndAlso pending.Count > 0 Then
                                             watcher.Stop()
                                             Answer(box, pending.Dequeue())
                                             watcher.Start()
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
        Try
            action()
        Finally
            watcher.Dispose()
        End Try
    End Sub

    Private Sub Answer(ByVal box As Form, ByVal reply As String)
        Dim all = AllControls(box)
        Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Messages.Add(If(message IsNot Nothing, CStr(message.GetValue(box)), String.Join(" ", all.OfType(Of Label)().Select(Function(l) l.Text))))
        Dim typed As Control = all.OfType(Of TextBox)().FirstOrDefault()
        If typed Is Nothing Then typed = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        If typed IsNot Nothing Then
            typed.Text = reply
            reply = "OK"
        End If
        Dim accept = all.OfType(Of Button)().FirstOrDefault(Function(b) {reply, "Open", "Save"}.Contains(b.Text.Replace("&", "")))
        If accept Is Nothing Then Throw New InvalidOperationException("no button " & reply & " in: " & Messages.Last() & " / " & String.Join(",", all.Select(Function(c) c.GetType().Name & ":" & c.Text)))
        accept.PerformClick()
    End Sub

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a text box or a picture.</summary>
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Edits a click-to-edit box as a user does: a click, the new text, then Enter.
    ''' </summary>
    Public Sub Edit(ByVal form As Form, ByVal box As TextBox, ByVal text As String)
        Later(Sub()
                  box.Text = text
                  Press(form, Keys.Enter)
              End Sub)
        Click(box)
    End Sub

    ''' <summary>
    ''' Answers the next colour dialog as a user does: types its red, green and blue, then OK.
    ''' </summary>
    Public Sub ChooseColour(ByVal colour As Color)
        Later(Sub()
                  Dim dialog = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Modal)
                  Dim numbers = dialog.Controls.OfType(Of TextBox)().ToList()
                  For Each part In {New With {.box = numbers(3), .value = colour.R}, New With {.box = numbers(4), .value = colour.G}, New With {.box = numbers(5), .value = colour.B}}
                      GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(part.box, {New KeyPressEventArgs("0"c)})
                      part.box.Text = CStr(part.value)
                  Next
                  dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
              End Sub, 200)
    End Sub

    ''' <summary>Runs the action once, a little later, while the window thread waits elsewhere.</summary>
    Public Sub Later(ByVal action As Action, Optional ByVal milliseconds As Integer = 50)
        Dim once As New System.Windows.Forms.Timer With {.Interval = milliseconds}
        AddHandler once.Tick, Sub()
                                  once.Dispose()
                                  action()
                              End Sub
        once.Start()
    End Sub

    ''' <summary>Presses the stop button once the feeder has started to move.</summary>
    Public Sub StopOnTheWay(ByVal stopButton As Button)
        Dim start = HIDDLLInterface.FeederPosition
        Dim stopper As Action = Nothing
        stopper = Sub()
                      If HIDDLLInterface.FeederPosition <> start Then stopButton.PerformClick() Else Later(stopper, 10)
                  End Sub
        Later(stopper)
    End Sub

    ''' <summary>A key pressed over the form, as its KeyDown sees it.</summary>
    Public Sub Press(ByVal form As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {New KeyEventArgs(key)})
    End Sub

End Module
