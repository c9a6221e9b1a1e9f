' Stand-in for the DataReceived event of System.IO.Ports.SerialPort, which Mono's SerialPort never
' raises (its OnDataReceived is never called). Watch(port) watches the port from a background
' thread and, whenever bytes are waiting and more have come since the last time, raises the event
' through the port's own OnDataReceived, on the forms' thread (a WindowsFormsSynchronizationContext
' hands it there, whatever context the caller has; a test runner sets its own): the
' handlers start and stop their form's timers, which .NET hands over to the timers' own thread
' when another thread does so, while Mono's X11 driver keeps them in a list that a second thread
' breaks (its timer check then throws in the program's DoEvents). Linked into each VB part whose
' forms handle DataReceived; the watch ends when the port is disposed.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Friend Module SerialPortEvents
    Private ReadOnly Raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)

    Public Sub Watch(ByVal port As SerialPort)
        Dim disposed As Boolean
        AddHandler port.Disposed, Sub() disposed = True
        Dim ui As SynchronizationContext = New Windows.Forms.WindowsFormsSynchronizationContext()
        Dim args = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim t As New Thread(Sub()
                                Dim last As Integer
                                Do Until disposed
                                    Dim n As Integer = 0
                                    Try
                                        If port.IsOpen Then n = port.BytesToRead
                                    Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IO.IOException OrElse TypeOf ex Is ObjectDisposedException
                                    End Try
                                    If n > 0 AndAlso n <> last Then
                                        Try
                                            ui.Send(Sub(o) Raise.Invoke(port, New Object() {args}), Nothing)
                                        Catch ex As Exception When TypeOf ex Is TargetInvocationException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ObjectDisposedException
                                        End Try
                                        Try
                                            n = If(port.IsOpen, port.BytesToRead, 0)
                                        Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IO.IOException OrElse TypeOf ex Is ObjectDisposedException
                                            n = 0
                                        End Try
                                    End If
                                    last = n
                                    Thread.Sleep(5)
                                Loop
                            End Sub) With {.IsBackground = True, .Name = "DataReceived " & port.PortName}
        t.Start()
    End Sub
End Module
