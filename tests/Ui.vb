Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs each test on a thread of its own, so that the program's My.Forms gives it a new main window,
''' shown and loaded as at the program's start.
''' </summary>
Friend Module Ui
    Sub Run(ByVal test As Action(Of Properties.main))
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         Dim form As Properties.main = Properties.My.Forms.main
                                         form.Show()
                                         Pump(300)
                                         test(form)
                                         form.Hide()
                                         ' Mono's finalizer fails to take a tray icon down once the window system is gone.
                                         form.NotifyIcon1.Dispose()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub) With {.IsBackground = True}
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        ' A message box that nobody answers fails the test instead of hanging the run.
        If Not worker.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The test's window did not answer.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the window handle its messages and timers for the given time.</summary>
    Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Raises a control's event as the user's mouse would, through its protected On… method.</summary>
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Runs the action, answers the message box that it opens and returns the box's text.</summary>
    Function Answer(ByVal result As DialogResult, ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If field IsNot Nothing Then
                                           timer.Stop()
                                           text = CStr(field.GetValue(box))
                                           box.DialogResult = result
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function
End Module
