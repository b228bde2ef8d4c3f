Imports System.IO.Ports
Imports System.Reflection
Imports LogDisplayApp.Utils
Imports Xunit

Public Class UtilsTests
    <Fact>
    Sub MessageTextsKeepTheirJapaneseWording()
        ' The strings are compared exactly, so any change to the wording or punctuation of these
        ' messages fails this test.
        Assert.Equal("ECS5と接続しました。", Message.InfoConnected)
        Assert.Equal("取得済のデータは失われます。よろしいですか？", Message.WarnDataLost)
    End Sub

    <Fact>
    Sub SerialPortUtilSetsTheDeviceLineSettings()
        Dim util As New SerialPortUtil("COM3")
        ' SerialPort is a non-public instance property, so reflection is needed to inspect the
        ' configured port.
        Dim port As SerialPort = GetType(SerialPortUtil).GetProperty("SerialPort", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(util)
        Assert.Equal("COM3", port.PortName)
        ' The settings checked here are 115200 baud, no parity, 8 data bits, one stop bit and no
        ' handshake.
        Assert.Equal(115200, port.BaudRate)
        Assert.Equal(Parity.None, port.Parity)
        Assert.Equal(8, port.DataBits)
        Assert.Equal(StopBits.One, port.StopBits)
        Assert.Equal(Handshake.None, port.Handshake)
        ' SerialPort timeouts are in milliseconds, so reads wait up to 10 seconds and writes up to
        ' 5.
        Assert.Equal(10000, port.ReadTimeout)
        Assert.Equal(5000, port.WriteTimeout)
    End Sub
End Class
