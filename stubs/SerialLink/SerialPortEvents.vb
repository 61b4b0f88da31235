' Stand-in for the SerialPort.DataReceived raising that Mono lacks: a background thread per port calls
' the port's own non-public OnDataReceived while bytes wait, so handlers run off the UI thread as on Windows.
Public Module SerialPortEvents

    ''' <summary>
    ''' Starts watching the port. Does nothing where the runtime raises DataReceived itself (not Mono).
    ''' The port may be opened and closed any number of times; it is read only while it is open. Mono raises no
    ''' Disposed for a SerialPort, so the watcher of a disposed port goes on: close a port that is done with.
    ''' </summary>
    Public Sub Watch(port As System.IO.Ports.SerialPort)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        Dim raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic,
                                                                 Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic,
                                                      Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim disposed As Boolean = False
        AddHandler port.Disposed, Sub() disposed = True
        Dim watcher As New Thread(
            Sub()
                Do Until disposed
                    Thread.Sleep(15)
                    Dim waiting As Boolean = False
                    Try
                        waiting = port.IsOpen AndAlso port.BytesToRead > 0
                    Catch ex As Exception
                        ' Closed between the two tests; look again next round.
                    End Try
                    ' The call returns when the handler has finished, so a handler is never raised twice at once.
                    If waiting Then
                        Try
                            raise.Invoke(port, New Object() {args})
                        Catch ex As TargetInvocationException
                            Console.Error.WriteLine("DataReceived " & port.PortName & ": " & ex.InnerException.ToString())
                        End Try
                    End If
                Loop
            End Sub)
        watcher.IsBackground = True
        watcher.Name = "DataReceived " & port.PortName
        watcher.Start()
    End Sub

End Module
