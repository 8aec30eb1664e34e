' Stand-in for what Windows does for a serial port: Mono never raises SerialPort.DataReceived,
' so this host starts the real program through its own entry point and, from a background
' thread, raises DataReceived on the program's open SerialPorts whenever bytes are waiting.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

Namespace TAS_NE.Host

    Public Module Program
        <STAThread>
        Public Sub Main(ByVal args As String())
            Dim pump As New PortPump(Function() Application.OpenForms.Cast(Of Object)().ToArray())
            pump.Start()
            GetType(Global.TAS_NE.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
            pump.Stop()
        End Sub
    End Module

    ''' <summary>
    ''' Watches every SerialPort field of the objects it is given. When an open port has bytes
    ''' waiting and no more arrive for one poll, it raises that port's DataReceived once, and raises
    ''' it again only after the handler has read them (or a second has passed).
    ''' </summary>
    Public Class PortPump
        Private ReadOnly owners As Func(Of Object())
        Private ReadOnly lastSeen As New Dictionary(Of SerialPort, Integer)
        Private ReadOnly raisedAt As New Dictionary(Of SerialPort, DateTime)
        Private worker As Thread
        Private running As Boolean

        Private Shared ReadOnly OnDataReceived As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Private Shared ReadOnly CharsArgs As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {SerialData.Chars}, Nothing)

        Public Sub New(ByVal owners As Func(Of Object()))
            Me.owners = owners
        End Sub

        Public Sub Start()
            running = True
            worker = New Thread(AddressOf Run) With {.IsBackground = True, .Name = "PortPump"}
            worker.Start()
        End Sub

        Public Sub [Stop]()
            running = False
        End Sub

        Private Sub Run()
            While running
                Try
                    For Each port In Ports()
                        Poll(port)
                    Next
                Catch ex As Exception
                    ' A form closing between two polls disposes its ports; the next poll starts over.
                End Try
                Thread.Sleep(20)
            End While
        End Sub

        Private Function Ports() As IEnumerable(Of SerialPort)
            Dim found As New List(Of SerialPort)
            For Each owner In owners()
                For Each field In owner.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                    If GetType(SerialPort).IsAssignableFrom(field.FieldType) Then
                        Dim port = TryCast(field.GetValue(owner), SerialPort)
                        If port IsNot Nothing AndAlso Not found.Contains(port) Then found.Add(port)
                    End If
                Next
            Next
            Return found
        End Function

        Private Sub Poll(ByVal port As SerialPort)
            Dim waiting = If(port.IsOpen, port.BytesToRead, 0)
            Dim before As Integer = 0
            lastSeen.TryGetValue(port, before)
            lastSeen(port) = waiting
            If waiting = 0 Then
                raisedAt.Remove(port)
            ElseIf waiting = before Then
                Dim raised As DateTime
                If Not raisedAt.TryGetValue(port, raised) OrElse (DateTime.Now - raised).TotalSeconds > 1 Then
                    raisedAt(port) = DateTime.Now
                    OnDataReceived.Invoke(port, New Object() {CharsArgs})
                End If
            Else
                raisedAt.Remove(port)
            End If
        End Sub
    End Class

End Namespace
