Friend NotInheritable Class SerialPortMonitor

    ''' <summary>
    ''' Handlers take the SerialPort signature: sender plus SerialDataReceivedEventArgs.
    ''' </summary>
    Public Event DataReceived As System.IO.Ports.SerialDataReceivedEventHandler

End Class
