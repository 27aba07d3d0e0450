Friend NotInheritable Class SerialPortMonitor

    ''' <summary>
    ''' Handlers take the SerialPort signature: sender plus SerialDataReceivedEventArgs.
    ''' </summary>
    Public Event DataReceived As System.IO.Ports.SerialDataReceivedEventHandler

    Private ReadOnly port As System.IO.Ports.SerialPort

    Public Sub New(ByVal port As System.IO.Ports.SerialPort)
        Me.port = port
        Dim watcher As New System.Threading.Thread(AddressOf Watch)
        watcher.IsBackground = True
        watcher.Start()
    End Sub

    ''' <summary>
    ''' Raises DataReceived with the port as sender while the port is open and has bytes to read,
    ''' and otherwise waits a short moment.
    ''' </summary>
    Private Sub Watch()
        Do
            If port.IsOpen AndAlso port.BytesToRead > 0 Then
                RaiseEvent DataReceived(port, Nothing)
            Else
                System.Threading.Thread.Sleep(20)
            End If
        Loop
    End Sub

End Class
