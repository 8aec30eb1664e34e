Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<CollectionDefinition("Bench")>
Public Class BenchCollection
    Implements ICollectionFixture(Of Bench)
End Class

''' <summary>
''' The bench the tests run on: the socat pty pairs (the program's ends /dev/ttyUSB0 and
''' /dev/ttyUSB1), the bench stand-in for the controller and the meter, a UI thread that runs the
''' program's forms, and the host's PortPump raising DataReceived on Form1's ports.
''' </summary>
Public Class Bench
    Implements IDisposable

    Public Form As Global.TAS_NE.Form1
    Private ReadOnly processes As New List(Of Process)
    Private ReadOnly benchProcess As Process
    Private ReadOnly benchOutput As New List(Of String)
    Private invoker As Control
    Private ReadOnly pump As Global.TAS_NE.Host.PortPump

    Public Sub New()
        Dim here = Path.GetDirectoryName(GetType(Bench).Assembly.Location)
        Directory.SetCurrentDirectory(here)
        Dim root = here
        While Not Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root)
        End While
        For Each link In {"/tmp/tas-bench-ctl", "/tmp/tas-bench-meter"}
            If File.Exists(link) Then File.Delete(link)
        Next
        Launch("socat", "pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/tas-bench-ctl")
        Launch("socat", "pty,raw,echo=0,link=/dev/ttyUSB1 pty,raw,echo=0,link=/tmp/tas-bench-meter")
        WaitFor(Function() File.Exists("/tmp/tas-bench-ctl") AndAlso File.Exists("/tmp/tas-bench-meter"), "the ptys")
        benchProcess = Launch("mono", Path.Combine(root, "stubs/Bench/bin/Debug/net48/Bench.exe") & " /tmp/tas-bench-ctl /tmp/tas-bench-meter KTM-1000")
        WaitFor(Function() BenchSaid("bench ready"), "the bench")

        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 invoker = New Control()
                                 invoker.CreateControl()
                                 Dim handle = invoker.Handle
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.WaitOne()
        pump = New Global.TAS_NE.Host.PortPump(Function() If(Form Is Nothing, New Object() {}, New Object() {Form}))
        pump.Start()
    End Sub

    Private Function Launch(ByVal file As String, ByVal args As String) As Process
        Dim info As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        ' The immediate serial reads are the program's, not the bench's (stubs/shim/modemshim.c).
        info.EnvironmentVariables.Remove("SERIAL_READ_NOWAIT")
        Dim p = Process.Start(info)
        AddHandler p.OutputDataReceived, Sub(s, e)
                                             If e.Data IsNot Nothing Then SyncLock benchOutput : benchOutput.Add(e.Data) : End SyncLock
                                         End Sub
        p.BeginOutputReadLine()
        processes.Add(p)
        Return p
    End Function

    ''' <summary>Closes the last Form1 and its windows and opens a new one, as the program starts it.</summary>
    Public Sub NewForm()
        Ui(Sub()
               If Form IsNot Nothing Then
                   ' Form1 has no Dispose of its own for its components, so its timers and ports are
                   ' stopped here before the next test's form starts.
                   For Each c In CType(Member("components"), System.ComponentModel.IContainer).Components
                       If TypeOf c Is Windows.Forms.Timer Then CType(c, Windows.Forms.Timer).Enabled = False
                       If TypeOf c Is IO.Ports.SerialPort Then CType(c, IO.Ports.SerialPort).Close()
                   Next
                   Form.Close()
                   Global.TAS_NE.My.MyProject.Forms.Form1 = Nothing
                   Global.TAS_NE.My.MyProject.Forms.COM = Nothing
                   Global.TAS_NE.My.MyProject.Forms.Tool = Nothing
                   Global.TAS_NE.My.MyProject.Forms.EDIT = Nothing
               End If
               Form = Global.TAS_NE.My.MyProject.Forms.Form1
               Form.Show()
           End Sub)
        SyncLock benchOutput : benchOutput.Clear() : End SyncLock
    End Sub

    Public Function Ui(Of T)(ByVal f As Func(Of T)) As T
        Return CType(invoker.Invoke(f), T)
    End Function

    Public Sub Ui(ByVal a As Action)
        invoker.Invoke(a)
    End Sub

    ''' <summary>Runs on the UI thread without waiting, for a click that opens a modal box.</summary>
    Public Sub Post(ByVal a As Action)
        invoker.BeginInvoke(a)
    End Sub

    ''' <summary>Polls a condition on the UI thread until it holds; fails after the timeout.</summary>
    Public Sub Until(ByVal condition As Func(Of Boolean), ByVal what As String, Optional ByVal seconds As Integer = 10)
        Try
            WaitFor(Function() Ui(condition), what, seconds)
        Catch ex As TimeoutException
            SyncLock benchOutput
                Console.WriteLine(String.Join(vbLf, benchOutput))
            End SyncLock
            Console.WriteLine("COM in: " & Ui(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox1.Text))
            Console.WriteLine("COM out: " & Ui(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox2.Text))
            Throw
        End Try
    End Sub

    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal what As String, Optional ByVal seconds As Integer = 10)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > deadline Then Throw New TimeoutException("waited in vain for " & what)
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>
    ''' Runs a click that opens a modal box and answers the box; returns what answer returned. A
    ''' WinForms timer does the answering: it ticks inside the box's own modal loop.
    ''' </summary>
    Private Function AnswerModal(ByVal click As Action, ByVal answer As Func(Of Form, String), ByVal seconds As Integer) As String
        Dim result As String = Nothing
        Ui(Sub()
               Dim timer As New Windows.Forms.Timer With {.Interval = 100}
               AddHandler timer.Tick, Sub()
                                          For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                                              Dim r = answer(f)
                                              If r IsNot Nothing Then
                                                  timer.Stop()
                                                  result = r
                                                  Return
                                              End If
                                          Next
                                      End Sub
               timer.Start()
           End Sub)
        Post(click)
        WaitFor(Function() result IsNot Nothing, "a modal box", seconds)
        Return result
    End Function

    ''' <summary>Answers the message box that the click opens with OK; returns its text.</summary>
    Public Function AnswerMessageBox(ByVal click As Action, Optional ByVal seconds As Integer = 10) As String
        Return AnswerModal(click, Function(f)
                                      If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
                                      Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                      f.Close()
                                      Return text
                                  End Function, seconds)
    End Function

    ''' <summary>Types the text into the input box that the click opens and presses OK.</summary>
    Public Sub AnswerInputBox(ByVal click As Action, ByVal text As String)
        AnswerModal(click, Function(f)
                               Dim box = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                               If f.GetType() IsNot GetType(Form) OrElse box Is Nothing OrElse f.AcceptButton Is Nothing Then Return Nothing
                               box.Text = text
                               f.AcceptButton.PerformClick()
                               Return text
                           End Function, 10)
    End Sub

    ''' <summary>Sends a command line to the bench stand-in (fasten 12.34, raw ..., meterline ...).</summary>
    Public Sub Send(ByVal command As String)
        benchProcess.StandardInput.WriteLine(command)
        benchProcess.StandardInput.Flush()
    End Sub

    ''' <summary>The bench's last output line that contains the text, or Nothing.</summary>
    Public Function BenchLine(ByVal text As String) As String
        SyncLock benchOutput
            Return benchOutput.LastOrDefault(Function(l) l.Contains(text))
        End SyncLock
    End Function

    Public Function BenchSaid(ByVal text As String) As Boolean
        SyncLock benchOutput
            Return benchOutput.Any(Function(l) l.Contains(text))
        End SyncLock
    End Function

    ''' <summary>A Form1 member the tests cannot reach by name: a private control, field or method.</summary>
    Public Function Member(ByVal name As String) As Object
        Const flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim p = GetType(Global.TAS_NE.Form1).GetProperty(name, flags)
        If p IsNot Nothing Then Return p.GetValue(Form)
        Return GetType(Global.TAS_NE.Form1).GetField(name, flags).GetValue(Form)
    End Function

    Public Sub SetMember(ByVal name As String, ByVal value As Object)
        GetType(Global.TAS_NE.Form1).GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Form, value)
    End Sub

    ''' <summary>Opens the controller port (and the meter port with a meter model) as a user does.</summary>
    Public Sub OpenPorts(Optional ByVal meter As String = Nothing)
        Ui(Sub()
               Form.ComboBox1.SelectedIndex = 1
               Form.button2.PerformClick()
               Form.GetSerialPortNames1()
               Form.ComboBox_CommPort1.SelectedItem = "/dev/ttyUSB0"
               Form.buttonStart.PerformClick()
               If meter IsNot Nothing Then
                   CType(Member("MeterType"), ComboBox).SelectedItem = meter
                   Form.GetSerialPortNames2()
                   Form.ComboBox_CommPort2.SelectedItem = "/dev/ttyUSB1"
                   CType(Member("Button1"), Button).PerformClick()
               End If
           End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        pump.Stop()
        Try
            Ui(Sub()
                   If Form IsNot Nothing Then Form.Close()
                   Application.ExitThread()
               End Sub)
        Catch ex As Exception
        End Try
        For Each p In processes
            Try
                p.Kill()
            Catch ex As Exception
            End Try
        Next
    End Sub
End Class
