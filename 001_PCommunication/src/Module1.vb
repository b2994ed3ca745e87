' Shares one serial port and writes each command with a trailing carriage return.
Imports System.IO.Ports

Module Module1
    Public _port As SerialPort = New SerialPort()

    Public Sub SendTheText(ByVal TxtToSend)
        If _port.IsOpen Then
            _port.WriteLine(TxtToSend & vbCr)
        End If
    End Sub
End Module
