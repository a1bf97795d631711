Imports MilaRel.custctrl
Imports Xunit

Public Class FormsTests

    ''' <summary>
    ''' Searches child controls at every depth and takes the first match. A name that matches
    ''' nothing gives an empty array, and indexing it throws IndexOutOfRangeException. A control of
    ''' another type makes DirectCast throw InvalidCastException.
    ''' </summary>
    Friend Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        Return DirectCast(frm.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub MaxwellCalculatesTheOneWayDistance()
        Using frm As New MaxwellFrm
            ' Show raises Load, which preselects µSec in ComboBox1 and nSec in ComboBox2; the
            ' expected values below depend on those units.
            frm.Show()
            Find(Of Button)(frm, "Button3").PerformClick()
            ' 300000 × x × 0.000001 / 2 = 7.5 holds only for x = 50, so this also pins NumBox1's
            ' starting text at 50.
            Assert.Equal(7.5D, CDec(Find(Of NumBox)(frm, "NumBox2").Text))

            Find(Of Button)(frm, "Button4").PerformClick()
            ' The light-speed side with nSec gives 300000000 × 50 × 0.000000001 / 2 = 7.5 for the
            ' same input.
            Assert.Equal(7.5D, CDec(Find(Of NumBox)(frm, "NumBox4").Text))

            ' The unit list picks the factor: 50 ms is a thousand times 50 µs.
            Find(Of ComboBox)(frm, "ComboBox1").SelectedIndex = MaxwellFrm.TypeTime.mSec
            Find(Of Button)(frm, "Button3").PerformClick()
            ' 300000 × 50 × 0.001 / 2 = 7500.
            Assert.Equal(7500D, CDec(Find(Of NumBox)(frm, "NumBox2").Text))
        End Using
    End Sub

    <Fact>
    Public Sub MeterCallRaisesChangesThenAFinalPair()
        Dim events As New List(Of EventArgsCom.MeterCallisChangingEventArgs)
        Using frm As New MeterCall
            AddHandler frm.MeterCallEvent, Sub(sender, e) events.Add(e)
            frm.Show()
            Find(Of NumericUpDown)(frm, "MinUpDown").Value = -5
            Find(Of NumericUpDown)(frm, "MaxUpDown").Value = -2
            Find(Of Button)(frm, "Button1").PerformClick()
        End Using

        ' Each spin box change raises one non-final event and Button1 raises the final one, so the
        ' three entries arrive in the order the values were set.
        Assert.Equal(3, events.Count)
        ' The max box still shows 0 when the min change fires, so the first event carries Max 0.
        Assert.Equal({-5, 0, False}, {events(0).MinValue, events(0).MaxValue, events(0).IsFinal})
        Assert.Equal({-5, -2, False}, {events(1).MinValue, events(1).MaxValue, events(1).IsFinal})
        Assert.Equal({-5, -2, True}, {events(2).MinValue, events(2).MaxValue, events(2).IsFinal})

        ' The shared defaults, 0 to 10, load and come back as they are.
        Using frm As New MeterCall(SerialPortStarterClass.myMeterCall_Min, SerialPortStarterClass.myMeterCall_Max)
            AddHandler frm.MeterCallEvent, Sub(sender, e) events.Add(e)
            frm.Show()
            Find(Of Button)(frm, "Button1").PerformClick()
        End Using
        ' The list still holds the first form's three events, so only the last entry belongs to
        ' this form.
        Assert.Equal({0, 10, True}, {events.Last.MinValue, events.Last.MaxValue, events.Last.IsFinal})
    End Sub

    <Fact>
    Public Sub GaugeSetSubmitsTheBoxesInOrder()
        ' If the event is never raised this stays Nothing, and got.IsFinal then throws
        ' NullReferenceException.
        Dim got As EventArgsCom.GaugeisChangingEventArgs = Nothing
        ' Volt is the third entry, so typing 30 into VoltMinBox should replace index 2 of the min
        ' array and leave the max array untouched.
        Using frm As New GaugeSet(New String() {"1", "2", "3", "4"}, New String() {"5", "6", "7", "8"})
            AddHandler frm.GaugeisChangingEvent, Sub(sender, e) got = e
            frm.Show()
            Find(Of NumBox)(frm, "VoltMinBox").Text = "30"
            Find(Of Button)(frm, "BtnSubmit_Volt").PerformClick()
        End Using

        Assert.True(got.IsFinal)
        Assert.Equal(New String() {"1", "2", "30", "4"}, got.dBmMinValues)
        Assert.Equal(New String() {"5", "6", "7", "8"}, got.dBmMaxValues)
    End Sub

    ''' <summary>
    ''' Exposes the protected OnKeyPress. A key counts as taken when the handler leaves Handled
    ''' False.
    ''' </summary>
    Private Class KeyBox
        Inherits NumBox
        Public Sub New()
            ' NumBox has only the container constructor, so a fresh Container is passed to it.
            MyBase.New(New System.ComponentModel.Container)
        End Sub
        Public Function Takes(ByVal c As Char) As Boolean
            Dim e As New KeyPressEventArgs(c)
            OnKeyPress(e)
            Return Not e.Handled
        End Function
    End Class

    <Fact>
    Public Sub NumBoxTakesDigitsAndOnlyEnabledSigns()
        Dim box As New KeyBox
        Assert.True(box.Takes("7"c))
        ' ChrW(8), backspace, is a control character and passes with both flags off.
        Assert.True(box.Takes(ChrW(8)))
        Assert.False(box.Takes("a"c))
        Assert.False(box.Takes("."c))
        Assert.False(box.Takes("-"c))

        box.EnableDecimals = True
        Assert.True(box.Takes("."c))
        ' The two flags are checked separately, so enabling decimals still refuses the minus sign.
        Assert.False(box.Takes("-"c))

        box.EnableNegative = True
        Assert.True(box.Takes("-"c))
    End Sub
End Class
