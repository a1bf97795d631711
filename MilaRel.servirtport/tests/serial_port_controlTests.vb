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
            ' The Finally deletes the file even when an assertion fails. Later instances read this
            ' ini in their constructor and would otherwise start with these values.
            port.SaveSettings()

            ' A second instance gets its values only from the file written above, so this proves
            ' the Write and Read round trip.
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

    ' The page's Stop/Start Com button on this machine's UART, /dev/ttyS0 (Mono's default port),
    ' with a later page open for another port.
    <Fact>
    Public Sub StopStartComConnectsAndDisconnects()
        Dim port As New serial_port_control
        port.PortName = "/dev/ttyS0"
        Dim other As New serial_port_control
        other.PortName = "/dev/ttyMissing0"
        ' otherPage is built for a different instance and is never clicked, yet port's status must
        ' still follow its own page's button.
        Using page As New PropertyPage(port), otherPage As New PropertyPage(other)
            page.Show()
            ' The first click must open the port and the second close it, so the test needs a real
            ' device that opens.
            FormsTests.Find(Of Button)(page, "BtnStopStart").PerformClick()
            Assert.Equal(serial_port_control.StatusCom.Connected, port.Status)
            FormsTests.Find(Of Button)(page, "BtnStopStart").PerformClick()
            Assert.Equal(serial_port_control.StatusCom.Disconnected, port.Status)
        End Using
    End Sub

    <Fact>
    Public Sub StopStartComOnAMissingPortThrowsAndStaysDisconnected()
        Dim port As New serial_port_control
        port.PortName = "/dev/ttyMissing0"
        Using page As New PropertyPage(port)
            page.Show()
            ' Open on a port that does not exist raises IOException through PerformClick. IsOpen
            ' never turns True, so Status stays Disconnected.
            Assert.Throws(Of IOException)(Sub() FormsTests.Find(Of Button)(page, "BtnStopStart").PerformClick())
            Assert.Equal(serial_port_control.StatusCom.Disconnected, port.Status)
        End Using
    End Sub
End Class
