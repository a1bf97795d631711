''' <summary>
''' The event data that MeterCall and GaugeSet hand on to their callers.
''' </summary>
Public Class EventArgsCom

    Public Class MeterCallisChangingEventArgs
        Inherits EventArgs
        Public ReadOnly Property MinValue As Integer
        Public ReadOnly Property MaxValue As Integer
        ''' <summary>
        ''' True only for Save &amp; Exit; spin box changes are not final.
        ''' </summary>
        Public ReadOnly Property IsFinal As Boolean

        Public Sub New(ByVal min As Integer, ByVal max As Integer, ByVal final As Boolean)
            MinValue = min
            MaxValue = max
            IsFinal = final
        End Sub
    End Class

    Public Class GaugeisChangingEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' Both arrays hold four entries, in the order dBm, Watt, Volt, Rel dBm.
        ''' </summary>
        Public ReadOnly Property dBmMinValues As String()
        Public ReadOnly Property dBmMaxValues As String()
        Public ReadOnly Property IsFinal As Boolean

        Public Sub New(ByVal dBmMinValues() As String, ByVal dBmMaxValues() As String, ByVal final As Boolean)
            Me.dBmMinValues = dBmMinValues
            Me.dBmMaxValues = dBmMaxValues
            IsFinal = final
        End Sub
    End Class
End Class
