Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread with a message loop, as the program does. Each test
''' gets a working folder and settings folder of its own, fresh default forms and fresh shared
''' fields; modal windows that open meanwhile are answered and their captions kept in Seen.
''' </summary>
Friend Module Ui
    Private ReadOnly Host As Control = StartLoop()
    Private WithEvents Poll As New System.Windows.Forms.Timer With {.Interval = 50}
    Private Answer As Func(Of Form, DialogResult)
    Private ReadOnly Handled As New HashSet(Of Form)
    Friend ReadOnly Seen As New List(Of String)
    Friend Folder As String

    Private Function StartLoop() As Control
        Dim made As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                made = New Control()
                                made.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Return made
    End Function

    Friend ReadOnly Property Forms As ObdaTro.My.MyProject.MyForms
        Get
            Return ObdaTro.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs a test body on the UI thread, in a fresh working folder.</summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim done = Host.BeginInvoke(New MethodInvoker(Sub()
                                          Try
                                              Reset()
                                              body()
                                          Catch ex As Exception
                                              failure = ex
                                          Finally
                                              Poll.Stop()
                                          End Try
                                      End Sub))
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("a window was left open")
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
    End Sub

    Private Sub Reset()
        For Each p In GetType(ObdaTro.My.MyProject.MyForms).GetProperties().Where(Function(x) x.CanWrite)
            p.SetValue(Forms, Nothing)
        Next
        For Each f In GetType(Module1).GetFields()
            f.SetValue(Nothing, Nothing)
        Next
        If Folder IsNot Nothing Then Directory.Delete(Folder, True)
        Folder = Path.Combine(Path.GetTempPath(), "obdatro-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Folder, "appdata"))
        ObdaTro.My.MySettings.Default("UpdateUrl") = "http://127.0.0.1:9/BC_NEO/zip/main"
        Seen.Clear()
        Handled.Clear()
        Answers(Nothing)
    End Sub

    ''' <summary>
    ''' From now on each modal window that opens is handed to answer, which gives the result that
    ''' closes it, or None to leave it open. By default message boxes are closed with OK and the
    ''' program's own windows are left to close themselves. Captions are kept in Seen.
    ''' </summary>
    Sub Answers(answer As Func(Of Form, DialogResult))
        Ui.Answer = If(answer, Function(f) If(f.GetType().Assembly IsNot GetType(Form1).Assembly, DialogResult.OK, DialogResult.None))
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not Handled.Contains(x)).ToList()
            Handled.Add(f)
            Seen.Add(f.Text)
            f.BeginInvoke(New MethodInvoker(Sub()
                                                Dim result = Answer(f)
                                                If result <> DialogResult.None Then
                                                    f.DialogResult = result
                                                    Handled.Remove(f)
                                                End If
                                            End Sub))
        Next
    End Sub

    ''' <summary>
    ''' Runs open, which shows a T modally; work then acts in that window, which is closed after
    ''' it. Message boxes meanwhile are closed with OK.
    ''' </summary>
    Sub Inside(Of T As Form)(open As Action, work As Action(Of T))
        Dim ran = False
        Dim failure As Exception = Nothing
        Answers(Function(f)
                    If TypeOf f IsNot T Then Return DialogResult.OK
                    ran = True
                    Try
                        work(DirectCast(f, T))
                    Catch ex As Exception
                        failure = ex
                    End Try
                    Return DialogResult.Cancel
                End Function)
        open()
        Answers(Nothing)
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
        Assert.True(ran, GetType(T).Name & " did not open")
    End Sub

    ''' <summary>Starts the stand-in update server on a free 127.0.0.1 port, serving version.</summary>
    Function Serve(version As String) As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Dim server As New Thread(Sub() UpdateServer.UpdateServer.Main({address, version}))
        server.IsBackground = True
        server.Start()
        WaitFor(Function()
                    Try
                        Return New Net.WebClient().DownloadData(address).Length > 0
                    Catch
                        Return False
                    End Try
                End Function)
        Return address & "BC_NEO/zip/main"
    End Function

    ''' <summary>Where Form1_Load keeps the donation key for this test.</summary>
    Function KeyFile() As String
        Return Path.Combine(Folder, "appdata", "Zenlafen Software", "LanterioCalculator NEO", "Config.data")
    End Function

    ''' <summary>Pumps messages until done() holds, for the awaits of Form8.</summary>
    Sub WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not done()
            If DateTime.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Writes a product file as Form2 writes it: name, cost and price joined by CR.</summary>
    Sub Product(n As Integer, name As String, cost As String, price As String)
        Directory.CreateDirectory("Productos")
        File.WriteAllText("Productos/Producto" & n & ".txt", name & vbCr & cost & vbCr & price & vbCrLf)
    End Sub

    ''' <summary>Writes Textos/Textos.txt as Form4 writes it, the lines joined by CR.</summary>
    Sub Texts(ParamArray lines As String())
        Directory.CreateDirectory("Textos")
        File.WriteAllText("Textos/Textos.txt", String.Join(vbCr, lines) & vbCrLf)
    End Sub

    ''' <summary>
    ''' Starts the program as My.Application does, with the update check of Form8 switched off
    ''' through the designer's testmode label, and Licence.dat in place. Seen starts empty after.
    ''' </summary>
    Function Start(Optional licence As Boolean = True) As Form1
        If licence Then File.WriteAllText("Licence.dat", "")
        Dim main = Forms.Form1
        main.testmode.Enabled = False
        main.Show()
        Seen.Clear()
        Return main
    End Function

    ''' <summary>Hands Form1 a WM_HOTKEY message with the id, as Windows does for a hotkey.</summary>
    Sub Hotkey(id As Integer)
        Dim m = Message.Create(Forms.Form1.Handle, Form1.WM_HOTKEY, New IntPtr(id), IntPtr.Zero)
        GetType(Form1).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Form1, New Object() {m})
    End Sub
End Module
