<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, the way the program runs on its UI thread: that thread
''' gets its own My.Forms, and whatever the test leaves open is disposed at the end.
''' </summary>
Module Ui

    Sub Run(body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Lets the open windows handle their events for the given time.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action, closing each message box that it opens, and returns their texts.</summary>
    Function Answer(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                        texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Points the program's UpdateServer at a server on 127.0.0.1 that answers the file's path with
    ''' the text and any other path with 404. Stopping it leaves the address with nothing behind it.
    ''' </summary>
    Function Serve(file As String, text As String) As Net.HttpListener
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim server As New Net.HttpListener
        server.Prefixes.Add(address & "/")
        server.Start()
        My.Settings("UpdateServer") = address
        Threading.Tasks.Task.Run(
            Sub()
                Do
                    Dim context = server.GetContext()
                    If context.Request.Url.AbsolutePath = "/" & file Then
                        Dim body = Global.System.Text.Encoding.UTF8.GetBytes(text)
                        context.Response.OutputStream.Write(body, 0, body.Length)
                    Else
                        context.Response.StatusCode = 404
                    End If
                    context.Response.Close()
                Loop
            End Sub)
        Return server
    End Function
End Module
