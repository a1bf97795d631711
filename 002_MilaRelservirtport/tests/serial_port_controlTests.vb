Imports System.IO
Imports System.IO.Ports
Imports Xunit

Public Class serial_port_controlTests

    <Fact>
    Public Sub SavedSettingsComeBackAtTheNextStart()
        Dim port As New serial_port_control
        port.PortName = "/dev/ttyUSB7"
        port.BaudRate = 19200
        port.DataBits = 7
        port.StopBits = StopBits.Two
        port.Parity = Parity.Even
        Try
            port.SaveSettings()

            Dim again As New serial_port_control
            Assert.Equal("/dev/ttyUSB7", again.PortName)
            Assert.Equal(19200, again.BaudRate)
            Assert.Equal(7, again.DataBits)
            Assert.Equal(StopBits.Two, again.StopBits)
            Assert.Equal(Parity.Even, again.Parity)
        Finally
            File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "servirtport.ini"))
        End Try
    End Sub

    <Fact>
    Public Sub StartOnAMissingPortThrowsAndStaysDisconnected()
        Dim port As New serial_port_control
        port.PortName = "/dev/ttyMissing0"

        Assert.Throws(Of IOException)(Sub() port.StartStopConnection())
        Assert.Equal(serial_port_control.StatusCom.Disconnected, port.Status)
    End Sub
End Class
