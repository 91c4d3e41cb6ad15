Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The program's windows are shared state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test as the program's UI thread would. The My.Forms default instances belong to
''' their thread, so each test that runs on a new thread starts with new windows.
''' </summary>
Friend Module UI
    Private proxy As TcpListener

    Sub Run(ByVal body As Action)
        UseLoopbackProxy()
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the test's UI thread did not end")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Shows Form1 as the program does and waits for its home page.</summary>
    Function StartForm1() As TorroBex.Form1
        Dim f As TorroBex.Form1 = TorroBex.My.MyProject.Forms.Form1
        f.Show()
        Assert.True(WaitFor(Function() f.Text.EndsWith("- TorroBex")), "the home page did not complete")
        Return f
    End Function

    Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal milliseconds As Integer = 10000) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If done() Then Return True
            Thread.Sleep(10)
        Loop While clock.ElapsedMilliseconds < milliseconds
        Return False
    End Function

    ''' <summary>Navigates the selected tab the way a person does, and waits for the page.</summary>
    Sub Go(ByVal f As TorroBex.Form1, ByVal address As String, ByVal title As String)
        f.ComboBox1.Text = address
        f.Button1.PerformClick()
        Assert.True(WaitFor(Function() f.TabControl1.SelectedTab.Text = title), "expected the page " & title)
    End Sub

    ''' <summary>Runs an action later, from the message loop.</summary>
    Sub Later(ByVal action As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Runs an action, closing each modal window that it opens; returns their titles.</summary>
    Function AnswerDialogs(ByVal action As Action) As List(Of String)
        Dim titles As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal Then
                                           titles.Add(f.Text)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return titles
    End Function

    Sub PressEnter(ByVal box As ComboBox)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>Writes a page with this title and returns its file: address.</summary>
    Function Page(ByVal title As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "torrobex-" & Guid.NewGuid().ToString("N") & ".html")
        IO.File.WriteAllText(path, "<html><head><title>" & title & "</title></head><body></body></html>")
        Return New Uri(path).AbsoluteUri
    End Function

    ''' <summary>
    ''' Makes a loopback server the proxy for every http address, so that no request leaves this
    ''' machine. Each page it answers has the requested address as its title; an address that
    ''' holds "slow" is answered after 1.5 seconds.
    ''' </summary>
    Private Sub UseLoopbackProxy()
        If proxy IsNot Nothing Then Return
        proxy = New TcpListener(IPAddress.Loopback, 0)
        proxy.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(proxy.LocalEndpoint, IPEndPoint).Port)
        Dim listening As New Thread(Sub()
                                        Do
                                            Dim client As TcpClient = proxy.AcceptTcpClient()
                                            ThreadPool.QueueUserWorkItem(Sub(state) Answer(client))
                                        Loop
                                    End Sub)
        listening.IsBackground = True
        listening.Start()
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New IO.StreamReader(stream)
            Dim target As String = reader.ReadLine().Split(" "c)(1)
            Do While reader.ReadLine() <> ""
            Loop
            If target.Contains("slow") Then Thread.Sleep(1500)
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes("<html><head><title>" & WebUtility.HtmlEncode(target) & "</title></head></html>")
            Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub
End Module
