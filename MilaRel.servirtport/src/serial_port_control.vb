Imports System.ComponentModel
Imports System.IO.Ports
Imports MilaRel.IniLib

''' <summary>
''' The serial port of the RF meter, as PropertyPage shows and drives it. Its settings are kept in
''' servirtport.ini in the program's folder.
''' </summary>
Public Class serial_port_control
    Inherits Component

    Public Enum StatusCom
        Disconnected
        Connected
    End Enum

    Private ReadOnly myPort As New SerialPort
    Private ReadOnly myIni As New Read_Write_INI("servirtport")

    Public Sub New()
        ' Each key is read with the property's current value as the third argument, and that value
        ' comes from the new SerialPort. The section and key names must match the ones
        ' SaveSettings writes, or saved settings never load; the round-trip test checks all five.
        PortName = myIni.Read("default_comport", "comport", PortName)
        BaudRate = myIni.Read("default_comport", "baudrate", BaudRate)
        DataBits = myIni.Read("default_comport", "databits", DataBits)
        StopBits = myIni.Read("default_comport", "stopbits", StopBits)
        Parity = myIni.Read("default_comport", "parity", Parity)
    End Sub

    <Category("RF_Meter_SerialPort")> _
    Public ReadOnly Property Status() As StatusCom
        Get
            ' Worked out from IsOpen on every read rather than stored. It therefore follows
            ' StartStopConnection at once, and it stays Disconnected when Open throws.
            Return If(myPort.IsOpen, StatusCom.Connected, StatusCom.Disconnected)
        End Get
    End Property

    <Category("Comports I/O Settings")> _
    Public Property PortName() As String
        Get
            Return myPort.PortName
        End Get
        Set(ByVal value As String)
            myPort.PortName = value
        End Set
    End Property

    <Category("Comports I/O Settings")> _
    Public Property BaudRate() As Integer
        Get
            Return myPort.BaudRate
        End Get
        Set(ByVal value As Integer)
            myPort.BaudRate = value
        End Set
    End Property

    <Category("Comports I/O Settings")> _
    Public Property DataBits() As Integer
        Get
            Return myPort.DataBits
        End Get
        Set(ByVal value As Integer)
            myPort.DataBits = value
        End Set
    End Property

    <Category("Comports I/O Settings")> _
    Public Property StopBits() As StopBits
        Get
            Return myPort.StopBits
        End Get
        Set(ByVal value As StopBits)
            myPort.StopBits = value
        End Set
    End Property

    <Category("Comports I/O Settings")> _
    Public Property Parity() As Parity
        Get
            Return myPort.Parity
        End Get
        Set(ByVal value As Parity)
            myPort.Parity = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the port when it is closed and closes it when it is open.
    ''' </summary>
    Public Sub StartStopConnection()
        ' A failed Open leaves IsOpen False, so the next call tries Open again instead of Close.
        If myPort.IsOpen Then
            myPort.Close()
        Else
            myPort.Open()
        End If
    End Sub

    ''' <summary>
    ''' The setters only change the port, so nothing reaches the ini file until this runs. It writes
    ''' the same section and keys that New reads, including the StopBits and Parity enum values,
    ''' which the round-trip test reads back.
    ''' </summary>
    Public Sub SaveSettings()
        myIni.Write("default_comport", "comport", PortName)
        myIni.Write("default_comport", "baudrate", BaudRate)
        myIni.Write("default_comport", "databits", DataBits)
        myIni.Write("default_comport", "stopbits", StopBits)
        myIni.Write("default_comport", "parity", Parity)
    End Sub
End Class
