' Holds one SerialPort, which the constructor sets up for 115200 baud, 8 data bits, no parity, one
' stop bit and no handshaking, but does not open.
Imports System.IO.Ports

Public Class SerialPortUtil
    ''' <summary>
    ''' シリアルポート
    ''' </summary>
    Private WithEvents SerialPort As SerialPort

    Private ReadOnly dataBuffer As New List(Of Byte)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="PortName">指定ポート</param>
    Sub New(PortName)
        SerialPort = New SerialPort
        With SerialPort
            .PortName = PortName
            .BaudRate = 115200
            .Parity = Parity.None
            .DataBits = 8
            .StopBits = StopBits.One
            .Handshake = Handshake.None
            ' Timeouts are in milliseconds, so reads wait 10 seconds and writes 5 seconds.
            .ReadTimeout = 10000
            .WriteTimeout = 5000
        End With

    End Sub


End Class
