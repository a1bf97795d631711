' Chooses a Windows Forms dialog from the first command-line argument and runs it. The meter and
' gauge dialogs get their events wired to console output. Shared fields hold default gauge ranges
' and calibration values, plus lists of serial-port choices for data bits, stop bits, baud rate
' and parity. Only args(0) is read.
Imports System.IO.Ports
Imports MilaRel.custctrl
Public Class SerialPortStarterClass
    Public Shared status_register As Integer = &H40
    Public Shared myMeterCall_Max As Integer = 10
    Public Shared myMeterCall_Min As Integer = 0
    ''' <summary>
    ''' These arrays are declared as String but filled with numbers, so each number is converted to
    ''' text. For example, -10 becomes "-10", and 1.52486 is written with the current culture's
    ''' decimal separator. Each gauge array holds four entries.
    ''' </summary>
    Public Shared myGaugeSet_Max() As String = New String() {-10, 1, 1, 20}
    Public Shared myGaugeSet_Min() As String = New String() {-50, 0, 0, 0}
    Public Shared myGaugeSet_VrefHigh() As String = New String() {1.52486, 1.54132, 1.53451, 1.52486}
    Public Shared myGaugeSet_VrefLow() As String = New String() {0.73998, 0.77893, 0.83877, 0.73998}
    Public Shared myGaugeSet_HighDBM() As String = New String() {-10, -10, -10, -10}
    Public Shared myGaugeSet_LowDBM() As String = New String() {-50, -50, -50, -49.244}
    ''' <summary>
    ''' This field, like the others declared without an As clause, is typed Object, so callers get
    ''' the array only through late binding.
    ''' </summary>
    Public Shared m_DataBits = New Integer() {4, 5, 6, 7, 8}
    Public Shared m_StopBits = New Double() {1, 1.5, 2}
    Public Shared m_BaudRate = New Integer() {300, _
                                   600, _
                                   1200, _
                                   1800, _
                                   2400, _
                                   4000, _
                                   4800, _
                                   7200, _
                                   9600, _
                                   14400, _
                                   16000, _
                                   19200, _
                                   28800, _
                                   38400, _
                                   51200, _
                                   56000, _
                                   57600, _
                                   64000, _
                                   76800, _
                                   115200, _
                                   128000, _
                                   153600, _
                                   230400, _
                                   250000, _
                                   256000, _
                                   460800, _
                                   500000, _
                                   576000, _
                                   921600}
    Public Shared m_Parity = New Object() {"None", "Even", "Mark", "Odd", "Space"}
    ''' <summary>
    ''' With no As clause this auto-property is Object, and it stays Nothing until it is assigned.
    ''' </summary>
    Public Shared Property PortEncoding
    Public Shared send_clocktime As New ArrayList
    Public Shared zerocnt As Integer = 0

    ''' <summary>
    ''' Runs the form that the first argument names: none for the serial port's PropertyPage, or
    ''' maxwell, metercall or gaugeset. What the two dialogs hand on is written to the console.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim frm As Form
        ' The empty string covers a call with no arguments, and lowercasing makes the match
        ' case-insensitive, so "MeterCall" selects the meter dialog.
        Select Case If(args.Length > 0, args(0).ToLower(), "")
            Case "maxwell"
                frm = New MaxwellFrm
            Case "metercall"
                Dim meter As New MeterCall
                AddHandler meter.MeterCallEvent, Sub(sender, e) Console.WriteLine("MeterCallEvent Min={0} Max={1} IsFinal={2}", e.MinValue, e.MaxValue, e.IsFinal)
                frm = meter
            Case "gaugeset"
                ' The shared Min and Max arrays themselves are passed, not copies.
                Dim gauge As New GaugeSet(myGaugeSet_Min, myGaugeSet_Max)
                ' String.Join prints an array such as -50, 0, 0, 0 as "-50;0;0;0".
                AddHandler gauge.GaugeisChangingEvent, Sub(sender, e) Console.WriteLine("GaugeisChangingEvent Min={0} Max={1} IsFinal={2}", _
                    String.Join(";", e.dBmMinValues), String.Join(";", e.dBmMaxValues), e.IsFinal)
                frm = gauge
            Case Else
                frm = New PropertyPage(New serial_port_control)
        End Select
        ' Application.Run blocks until the chosen form closes, and then Main returns.
        Application.Run(frm)
    End Sub
End Class
