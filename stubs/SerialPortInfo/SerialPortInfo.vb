' Stand-in for the SerialPortInfo tool that PropertyPage's ComPortInfo button starts from the
' program's folder: it prints the serial port names that this machine has, one a line.
Module SerialPortInfo
    Sub Main()
        For Each name As String In System.IO.Ports.SerialPort.GetPortNames()
            Console.WriteLine(name)
        Next
    End Sub
End Module
