Imports System.Collections.Concurrent
Imports System.Net
Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one window thread, as the program runs its forms, in a folder of its own, and
''' answers the dialogs that the program opens on the way: a test's own answers first, then message
''' boxes (closed, their text kept in Messages) and the NoSSL warning ("Weiter").
''' </summary>
Friend Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New List(Of Func(Of Form, Boolean))
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private answering As System.Windows.Forms.Timer
    Private completed As Integer
    Private watched As XBrowser.Browser

    Sub New()
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "xbrowser-tests-" & Guid.NewGuid().ToString("N"))).FullName)
        Dim windowThread As New Thread(Sub()
                                           For Each item In work.GetConsumingEnumerable()
                                               item()
                                           Next
                                       End Sub) With {.IsBackground = True}
        windowThread.SetApartmentState(ApartmentState.STA)
        windowThread.Start()
    End Sub

    Public Sub Run(test As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Messages.Clear()
                             If answering Is Nothing Then
                                 answering = New System.Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler answering.Tick, AddressOf Answer
                                 answering.Start()
                             End If
                             test()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             Answers.Clear()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    ''' <summary>Runs the test with the main form showing page "/a" of a page server of its own.</summary>
    Public Sub RunOnPage(test As Action(Of XBrowser.Browser, PageServer))
        Using server As New PageServer()
            Run(Sub()
                    Dim form = Browser()
                    Navigate(Sub() Type(form, server.Address & "a"))
                    test(form, server)
                End Sub)
        End Using
    End Sub

    ''' <summary>Answers the next dialog of type T with the action.</summary>
    Public Sub Answer(Of T As Form)(action As Action(Of T))
        Dim done As Boolean = False
        Answers.Add(Function(f)
                        If done OrElse TypeOf f IsNot T Then Return False
                        done = True
                        action(CType(CObj(f), T))
                        Return True
                    End Function)
    End Sub

    ''' <summary>The main form as the program makes it (My.Forms.Browser), shown, its start page tried.</summary>
    Public Function Browser() As XBrowser.Browser
        Dim form As XBrowser.Browser = Global.XBrowser.My.MyProject.Forms.Browser
        If form IsNot watched Then
            watched = form
            AddHandler form.WebView2.NavigationCompleted, Sub() completed += 1
            Dim before As Integer = completed
            form.Show()
            WaitFor(Function() completed > before, "the start page")
            Pump()
        End If
        Return form
    End Function

    ''' <summary>Does what a person does and waits for the navigation it starts to end.</summary>
    Public Sub Navigate(action As Action)
        Dim before As Integer = completed
        action()
        WaitFor(Function() completed > before, "the navigation")
        Pump()
    End Sub

    ''' <summary>Types the address into URL2 and presses Enter.</summary>
    Public Sub Type(form As XBrowser.Browser, address As String)
        form.URL2.Text = address
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.URL2, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Public Sub WaitFor(condition As Func(Of Boolean), what As String, Optional seconds As Integer = 20)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException("Waited in vain for " & what)
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Lets the window thread handle what is posted to it for a moment.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim deadline As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Answers the topmost dialog, as a person would.</summary>
    Private Sub Answer(sender As Object, e As EventArgs)
        Dim form As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If form IsNot Nothing AndAlso Not Answers.ToArray().Any(Function(a) a(form)) Then AnswerDefault(form)
    End Sub

    Private Sub AnswerDefault(form As Form)
        If form.GetType().Name = "MessageBoxForm" Then
            Messages.Add(String.Join(" ", form.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                                          Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(form))))
            form.Close()
        ElseIf TypeOf form Is XBrowser.NoSSL Then
            Messages.Add(CType(form, XBrowser.NoSSL).Warning_Panel.Text)
            CType(form, XBrowser.NoSSL).Button_Next.PerformClick()
        End If
    End Sub
End Module

''' <summary>Pages served on 127.0.0.1: each path gives a small page naming it; Requests counts them.</summary>
Friend Class PageServer
    Implements IDisposable
    Private ReadOnly listener As New HttpListener
    Public ReadOnly Address As String
    Public Requests As Integer

    Public Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Address = $"http://127.0.0.1:{CType(probe.LocalEndpoint, IPEndPoint).Port}/"
        probe.Stop()
        listener.Prefixes.Add(Address)
        listener.Start()
        Task.Run(Sub()
                     Do While listener.IsListening
                         Dim context As HttpListenerContext
                         Try
                             context = listener.GetContext()
                         Catch ex As Exception
                             Return
                         End Try
                         Interlocked.Increment(Requests)
                         Dim page = Text.Encoding.UTF8.GetBytes($"<html><body><p lang=""de"">Seite {context.Request.Url.AbsolutePath}</p></body></html>")
                         context.Response.ContentType = "text/html"
                         context.Response.OutputStream.Write(page, 0, page.Length)
                         context.Response.Close()
                     Loop
                 End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
